''' <summary>
''' Adds points to the red score on the Kumite form and keeps its derived labels in step. Each
''' scoring button raises a per-type counter and PointageRouge, sets Timerflash from how Label33
''' compares to the score gap, calls Kumite's handleEnablance (and CheckForDiff in most handlers),
''' and closes this form. It then rewrites Label42 as red minus blue and Label43 as the absolute
''' gap, and copies both scores to the default Form2 instance. Val reads blank or non-numeric text
''' as 0, so an empty score counts as zero.
''' </summary>
Public Class Form1
    Public crntType As String = ""
    ''' <summary>
    ''' Amount Button5 adds, shown with crntType in TextBox8; at its initial -1 that button lowers
    ''' the red score by one.
    ''' </summary>
    Public crnt As Integer = -1
    Public crntT As String = ""
    Dim for2 As Form2
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        for2 = Form2
        With Kumite
            .handleEnablance()
            .CheckForDiff()
            ' Close does not leave this handler, so the lines below still run against Kumite after
            ' the form is asked to close.
            Me.Close()
            ' Label43 still holds the gap from the last update here, since it is recomputed only
            ' below; the flash stops when Label33 is below that older gap. This button adds no
            ' points, it only re-syncs the derived labels and Form2.
            If Val(.Label33.Text) < Val(.Label43.Text) Then .Timerflash.Stop()
            ' Label42 keeps the sign of the lead and Label43 its size: red 5, blue 8 gives Label42
            ' = -3, takes the Else branch, and sets Label43 = 3; a tie gives 0 in both.
            .Label42.Text = Val(.PointageRouge.Text) - Val(.PointageBleu.Text)
            If Val(.Label42.Text) > 0 Then
                .Label43.Text = Val(.PointageRouge.Text) - Val(.PointageBleu.Text)
            Else
                .Label43.Text = Val(.PointageBleu.Text) - Val(.PointageRouge.Text)
            End If
            for2.PointageRouge.Text = Val(.PointageRouge.Text)
            for2.PointageBleu.Text = Val(.PointageBleu.Text)
        End With
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        for2 = Form2
        With Kumite
            ' This compares Label33 with the gap that the new points give. The flash starts
            ' unless Label33 is greater.
            If Val(.Label33.Text) > Math.Abs(Val(.PointageRouge.Text) + 2 - Val(.PointageBleu.Text)) Then
                ' With red 4, blue 5 and Label33 at 3, the gap after scoring is |4+2-5| = 1, so 3
                ' > 1 and the flash stops.
                .Timerflash.Stop()
            Else
                .Timerflash.Start()
            End If
            ' Label15 counts this score type, as Label17 does for Button4 and Label13 for Button1.
            .Label15.Text = Val(.Label15.Text) + 1
            .PointageRouge.Text = Val(.PointageRouge.Text) + 2
            Form2.PointageRouge.Text = Val(.PointageRouge.Text) + 2
            .TextBox8.Text = "Waza-ari 2"
            .TextBox9.Text = .Label27.Text
            .TextBox8.Text = ""
            .TextBox9.Text = ""
            .handleEnablance()
            .CheckForDiff()
            Me.Close()
            .Label42.Text = Val(.PointageRouge.Text) - Val(.PointageBleu.Text)
            If Val(.Label42.Text) > 0 Then
                .Label43.Text = Val(.PointageRouge.Text) - Val(.PointageBleu.Text)
            Else
                .Label43.Text = Val(.PointageBleu.Text) - Val(.PointageRouge.Text)
            End If
            ' The Form2 copies are written last, so they replace any earlier write to
            ' Form2.PointageRouge in the handler.
            for2.PointageRouge.Text = Val(.PointageRouge.Text)
            for2.PointageBleu.Text = Val(.PointageBleu.Text)
        End With
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        for2 = Form2
        With Kumite
            ' As with Waza-ari, the check uses the gap that this score gives.
            If Val(.Label33.Text) > Math.Abs(Val(.PointageRouge.Text) + 1 - Val(.PointageBleu.Text)) Then
                .Timerflash.Stop()
            Else
                .Timerflash.Start()
            End If
            .Label17.Text = Val(.Label17.Text) + 1
            .PointageRouge.Text = Val(.PointageRouge.Text) + 1
            .TextBox8.Text = "Yuko 1"
            .TextBox9.Text = .Label27.Text
            .TextBox8.Text = ""
            .TextBox9.Text = ""
            .handleEnablance()
            .CheckForDiff()
            Me.Close()
            Form2.PointageRouge.Text = Val(.PointageRouge.Text)
            .Label42.Text = Val(.PointageRouge.Text) - Val(.PointageBleu.Text)
            If Val(.Label42.Text) > 0 Then
                .Label43.Text = Val(.PointageRouge.Text) - Val(.PointageBleu.Text)
            Else
                .Label43.Text = Val(.PointageBleu.Text) - Val(.PointageRouge.Text)
            End If
            for2.PointageRouge.Text = Val(.PointageRouge.Text)
            for2.PointageBleu.Text = Val(.PointageBleu.Text)
        End With
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        for2 = Form2
        With Kumite
            ' This handler sets no flash state and skips CheckForDiff; both the Label17 counter
            ' and the score move by crnt, which may be negative.
            .Label17.Text = Val(.Label17.Text) + crnt
            .PointageRouge.Text = Val(.PointageRouge.Text) + crnt
            .TextBox8.Text = crntType + " " + crnt.ToString
            .TextBox8.Text = ""
            .TextBox9.Text = ""
            .handleEnablance()
            Me.Close()
            .Label42.Text = Val(.PointageRouge.Text) - Val(.PointageBleu.Text)
            If Val(.Label42.Text) > 0 Then
                .Label43.Text = Val(.PointageRouge.Text) - Val(.PointageBleu.Text)
            Else
                .Label43.Text = Val(.PointageBleu.Text) - Val(.PointageRouge.Text)
            End If
            for2.PointageRouge.Text = Val(.PointageRouge.Text)
            for2.PointageBleu.Text = Val(.PointageBleu.Text)
        End With
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        for2 = Form2
        With Kumite
            .Label13.Text = Val(.Label13.Text) + 1
            .PointageRouge.Text = Val(.PointageRouge.Text) + 3
            ' The second assignment wins, so the red score becomes Form2's copy plus 3 rather than
            ' Kumite's own value plus 3.
            .PointageRouge.Text = Val(Form2.PointageRouge.Text) + 3
            .TextBox8.Text = "Ippon 3"
            .TextBox9.Text = .Label27.Text
            .TextBox8.Text = ""
            .TextBox9.Text = ""
            .handleEnablance()
            .CheckForDiff()
            Me.Close()
            .Label42.Text = Val(.PointageRouge.Text) - Val(.PointageBleu.Text)
            If Val(.Label42.Text) > 0 Then
                .Label43.Text = Val(.PointageRouge.Text) - Val(.PointageBleu.Text)
            Else
                .Label43.Text = Val(.PointageBleu.Text) - Val(.PointageRouge.Text)
            End If
            for2.PointageRouge.Text = Val(.PointageRouge.Text)
            for2.PointageBleu.Text = Val(.PointageBleu.Text)
        End With
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

End Class
