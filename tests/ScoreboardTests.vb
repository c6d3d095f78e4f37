Public Class ScoreboardTests

    <Fact>
    Public Sub RedPopUpScoresCancelsAndCopiesToForm2()
        Ui.Run(Sub()
                   Dim k = Ui.ShowKumite()
                   k.Button1.PerformClick()
                   Ui.Forms.Form1.Button1.PerformClick()
                   Assert.Equal({"3", "1", "3", "3", "3"}, {k.PointageRouge.Text, k.Label13.Text, k.Label42.Text, k.Label43.Text, Ui.Forms.Form2.PointageRouge.Text})

                   k.Button1.PerformClick()
                   Ui.Forms.Form1.Button5.PerformClick()
                   Assert.Equal({"2", "-1", "2"}, {k.PointageRouge.Text, k.Label17.Text, Ui.Forms.Form2.PointageRouge.Text})

                   k.Button1.PerformClick()
                   Ui.Forms.Form1.Button3.PerformClick()
                   Assert.Equal({"2", "1", "0", "-1"}, {k.PointageRouge.Text, k.Label13.Text, k.Label15.Text, k.Label17.Text})
                   Assert.False(Application.OpenForms.OfType(Of Form1)().Any())
               End Sub)
    End Sub

    <Fact>
    Public Sub BluePopUpScoresCancelsAndCopiesToForm2()
        Ui.Run(Sub()
                   Dim k = Ui.ShowKumite()
                   k.Button2.PerformClick()
                   Ui.Forms.ModifierB.Button2.PerformClick()
                   Assert.Equal({"2", "1", "-2", "2", "2"}, {k.PointageBleu.Text, k.Label20.Text, k.Label42.Text, k.Label43.Text, Ui.Forms.Form2.PointageBleu.Text})

                   k.Button2.PerformClick()
                   Ui.Forms.ModifierB.Button5.PerformClick()
                   Assert.Equal({"1", "-1", "1"}, {k.PointageBleu.Text, k.Label18.Text, Ui.Forms.Form2.PointageBleu.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub GapAtLimitFlashesLabel43AndSmallerGapStopsIt()
        Ui.Run(Sub()
                   Dim k = Ui.ShowKumite()
                   For i = 1 To 3
                       k.Button1.PerformClick()
                       Ui.Forms.Form1.Button1.PerformClick()
                   Next
                   Assert.True(k.Timerflash.Enabled)
                   Dim until = DateTime.Now.AddSeconds(3)
                   Do While k.Label43.Visible AndAlso DateTime.Now < until
                       Ui.Pump(50)
                   Loop
                   Assert.False(k.Label43.Visible)

                   k.Button2.PerformClick()
                   Ui.Forms.ModifierB.Button1.PerformClick()
                   Assert.False(k.Timerflash.Enabled)
                   Assert.True(k.Label43.Visible)
                   Assert.Equal("6", k.Label43.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ModifierButtonsAreDisabledWhileAPopUpIsOpen()
        Ui.Run(Sub()
                   Dim k = Ui.ShowKumite()
                   k.Button1.PerformClick()
                   Assert.False(k.Button1.Enabled Or k.Button2.Enabled)
                   Ui.Forms.Form1.Button3.PerformClick()
                   Assert.True(k.Button1.Enabled And k.Button2.Enabled)

                   k.Button2.PerformClick()
                   Assert.False(k.Button1.Enabled Or k.Button2.Enabled)
                   Ui.Forms.ModifierB.Button3.PerformClick()
                   Assert.True(k.Button1.Enabled And k.Button2.Enabled)
               End Sub)
    End Sub
End Class
