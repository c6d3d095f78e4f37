Public Class ModifierB
    Public crnt As Integer = -1
    Public crntType As String = ""
    Public crntT As String = ""
    Private Sub ModifierB_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Kumite.handleEnablance()
        Kumite.CheckForDiff()
        Me.Close()

        Kumite.Label42.Text = Val(Kumite.PointageRouge.Text) - Val(Kumite.PointageBleu.Text)
        If Val(Kumite.Label42.Text) > 0 Then
            Kumite.Label43.Text = Val(Kumite.PointageRouge.Text) - Val(Kumite.PointageBleu.Text)
        Else
            Kumite.Label43.Text = Val(Kumite.PointageBleu.Text) - Val(Kumite.PointageRouge.Text)
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Kumite.Label22.Text = Val(Kumite.Label22.Text) + 1
        Kumite.PointageBleu.Text = Val(Kumite.PointageBleu.Text) + 3
        Form2.PointageBleu.Text = Kumite.PointageBleu.Text
        Kumite.TextBox10.Text = "Ippon 3"

        Kumite.TextBox11.Text = Kumite.Label27.Text
        Kumite.TextBox10.Text = ""
        Kumite.TextBox11.Text = ""
        Kumite.handleEnablance()
        Kumite.CheckForDiff()


        Me.Close()
        Kumite.Label42.Text = Val(Kumite.PointageRouge.Text) - Val(Kumite.PointageBleu.Text)
        If Val(Kumite.Label42.Text) > 0 Then
            Kumite.Label43.Text = Val(Kumite.PointageRouge.Text) - Val(Kumite.PointageBleu.Text)
        Else
            Kumite.Label43.Text = Val(Kumite.PointageBleu.Text) - Val(Kumite.PointageRouge.Text)
        End If

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Kumite.Label20.Text = Val(Kumite.Label20.Text) + 1
        Kumite.PointageBleu.Text = Val(Kumite.PointageBleu.Text) + 2
        Form2.PointageBleu.Text = Kumite.PointageBleu.Text
        Kumite.TextBox10.Text = "Waza-ari 2"
        Kumite.TextBox11.Text = Kumite.Label27.Text
        Kumite.TextBox10.Text = ""
        Kumite.TextBox11.Text = ""

        Kumite.handleEnablance()
        Kumite.CheckForDiff()


        Me.Close()
        Kumite.Label42.Text = Val(Kumite.PointageRouge.Text) - Val(Kumite.PointageBleu.Text)
        If Val(Kumite.Label42.Text) > 0 Then
            Kumite.Label43.Text = Val(Kumite.PointageRouge.Text) - Val(Kumite.PointageBleu.Text)
        Else
            Kumite.Label43.Text = Val(Kumite.PointageBleu.Text) - Val(Kumite.PointageRouge.Text)
        End If

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        Kumite.Label18.Text = Val(Kumite.Label18.Text) + 1
        Kumite.PointageBleu.Text = Val(Kumite.PointageBleu.Text) + 1
        Form2.PointageBleu.Text = Kumite.PointageBleu.Text
        Kumite.TextBox10.Text = "Yuko 1"
        Kumite.TextBox11.Text = Kumite.Label27.Text
        Kumite.TextBox10.Text = ""
        Kumite.TextBox11.Text = ""

        Kumite.handleEnablance()
        Kumite.CheckForDiff()

        Me.Close()
        Kumite.Label42.Text = Val(Kumite.PointageRouge.Text) - Val(Kumite.PointageBleu.Text)
        If Val(Kumite.Label42.Text) > 0 Then
            Kumite.Label43.Text = Val(Kumite.PointageRouge.Text) - Val(Kumite.PointageBleu.Text)
        Else
            Kumite.Label43.Text = Val(Kumite.PointageBleu.Text) - Val(Kumite.PointageRouge.Text)
        End If

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Kumite.Label18.Text = Val(Kumite.Label18.Text) + crnt
        Kumite.PointageBleu.Text = Val(Kumite.PointageBleu.Text) + crnt
        Form2.PointageBleu.Text = Kumite.PointageBleu.Text
        Kumite.TextBox10.Text = crntType + " " + crnt.ToString()
        Kumite.TextBox11.Text = Kumite.Label27.Text
        Kumite.TextBox10.Text = ""
        Kumite.TextBox11.Text = ""

        Kumite.handleEnablance()
        Me.Close()
        Kumite.Label42.Text = Val(Kumite.PointageRouge.Text) - Val(Kumite.PointageBleu.Text)
        If Val(Kumite.Label42.Text) > 0 Then
            Kumite.Label43.Text = Val(Kumite.PointageRouge.Text) - Val(Kumite.PointageBleu.Text)
        Else
            Kumite.Label43.Text = Val(Kumite.PointageBleu.Text) - Val(Kumite.PointageRouge.Text)
        End If

    End Sub
End Class
