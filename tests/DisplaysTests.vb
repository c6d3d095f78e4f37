Public Class DisplaysTests
    <Fact>
    Public Sub KoCountsDownToZeroOnceAndStops()
        Dim alarm = Path.Combine(Application.StartupPath, "REP", "alarme 2.wav")
        Directory.CreateDirectory(Path.GetDirectoryName(alarm))
        If Not File.Exists(alarm) Then File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "REP", "alarme 2.wav"), alarm)
        Ui.Run(Sub()
                   Dim k = Ui.ShowKumite()
                   k.Button4.PerformClick()
                   Dim ko = Ui.Forms.KO
                   Assert.True(ko.Visible)
                   ' The forms timer ticks more coarsely than the 10 ms it is set to: ten seconds
                   ' must still take ten seconds.
                   ko.Timer1.Interval = 50
                   Dim start = DateTime.Now
                   Do While ko.Timer1.Enabled AndAlso DateTime.Now < start.AddSeconds(20)
                       Ui.Pump(50)
                   Loop
                   Assert.InRange((DateTime.Now - start).TotalSeconds, 9.5, 11)
                   Assert.Equal("00:00", ko.Label1.Text)
                   Assert.False(ko.Timer1.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub KoResetsWhenClosed()
        Ui.Run(Sub()
                   Dim k = Ui.ShowKumite()
                   k.Button4.PerformClick()
                   Dim ko = Ui.Forms.KO
                   Ui.Pump(300)
                   Assert.NotEqual("00:10", ko.Label1.Text)
                   ko.Close()
                   Assert.Equal("00:10", ko.Label1.Text)
                   Assert.False(ko.Timer1.Enabled)
               End Sub)
    End Sub

    ''' <summary>
    ''' Red: Label14 (seat 1), Label38 (technical judge), Label16 (seat 6). Blue: Label59 (seat 1),
    ''' Label43 (technical judge), Label56 (seat 5), Label54 (seat 6). Y yellow, W white, D dark,
    ''' H hidden.
    ''' </summary>
    <Theory>
    <InlineData("3", False, "HHH", "WDDD")>
    <InlineData("3", True, "HHH", "WYDD")>
    <InlineData("5", False, "YDD", "WDWD")>
    <InlineData("5", True, "YYD", "WYWD")>
    <InlineData("7", False, "YDY", "HHHH")>
    <InlineData("7", True, "YYY", "WYWW")>
    Public Sub JudgeChoiceLaysOutForm10(judges As String, technical As Boolean, red As String, blue As String)
        Ui.Run(Sub()
                   Dim k = Ui.ShowKumite()
                   k.Button5.PerformClick()
                   Dim f = Ui.Forms.Form10
                   k.ComboBox1.SelectedItem = judges
                   k.CheckBox1.Checked = technical
                   Dim look = Function(l As Label, dark As Color) If(Not l.Visible, "H", If(l.ForeColor = Color.Yellow, "Y", If(l.ForeColor = Color.White, "W", If(l.ForeColor = dark, "D", "?"))))
                   Dim darkRed = Color.FromArgb(80, 0, 0), darkBlue = Color.FromArgb(0, 0, 30)
                   Assert.Equal(red, look(f.Label14, darkRed) & look(f.Label38, darkRed) & look(f.Label16, darkRed))
                   Assert.Equal(blue, look(f.Label59, darkBlue) & look(f.Label43, darkBlue) & look(f.Label56, darkBlue) & look(f.Label54, darkBlue))
               End Sub)
    End Sub

    <Fact>
    Public Sub OutlineLabelDrawsItsOutlineColour()
        Ui.Run(Sub()
                   Dim k = Ui.ShowKumite()
                   k.Button5.PerformClick()
                   Dim label = Ui.Forms.Form10.Label9
                   label.OutlineColor = Color.Lime
                   Using picture As New Bitmap(label.Width, label.Height)
                       label.DrawToBitmap(picture, New Rectangle(Point.Empty, picture.Size))
                       Dim colours = From x In Enumerable.Range(0, picture.Width), y In Enumerable.Range(0, picture.Height)
                                     Select picture.GetPixel(x, y).ToArgb()
                       Assert.Contains(Color.Lime.ToArgb(), colours)
                       Assert.Contains(Color.Red.ToArgb(), colours)
                   End Using
               End Sub)
    End Sub
End Class
