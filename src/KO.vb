Imports System.IO
Public Class KO
    Dim player2 As New Media.SoundPlayer(Path.Combine(Application.StartupPath, "REP\alarme 2.wav"))
    Dim tempsRestant As TimeSpan
    Dim alarmeJouee As Boolean = False
    Dim chrono As New Stopwatch()

    Private Sub KO_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.FormBorderStyle = FormBorderStyle.None
        Me.WindowState = FormWindowState.Maximized
        Label1.Text = "00:10"
        Label2.Text = "0"
    End Sub

    Public Sub DemarrerChrono()
        tempsRestant = TimeSpan.FromMinutes(0) ' Convertir la durée en TimeSpan
        tempsRestant = TimeSpan.FromSeconds(10) ' Convertir la durée en secondes en TimeSpan
        Timer1.Interval = 10
        chrono.Restart()

        Timer1.Start()
        alarmeJouee = False
    End Sub


    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If tempsRestant.TotalMilliseconds <= 0 Then
            Timer1.Stop()
            Label1.Text = "00:00"
            Label2.Text = "0"
            If Not alarmeJouee Then
                player2.Play()
                alarmeJouee = True

            End If
        Else
            tempsRestant = tempsRestant.Subtract(chrono.Elapsed)
            chrono.Restart()
            Label1.Text = tempsRestant.ToString("mm\:ss") ' Affiche le temps restant en format minutes:secondes

            Label2.Text = (tempsRestant.Milliseconds \ 100).ToString()
        End If
    End Sub



    Private Sub KO_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Timer1.Stop()
        tempsRestant = TimeSpan.FromMinutes(1)
        Label1.Text = "00:10"
        Label2.Text = "0"
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub
End Class
