' Opens the form maximized, frees the cursor once it is shown, and keeps Boolean flags for
' alternating zone flashes.
Imports System.IO.Ports
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Net.Sockets
Imports test.SerialManager

Partial Public Class Form10
    Public Sub New()
        InitializeComponent()
    End Sub

    ' ===== FLASH ALTERNÉ — Zone 1 + Zone 3 ====================
    Private flashState1 As Boolean = False
    Private flashState3 As Boolean = False
    Private flashOn As Boolean = False
    ' ============================================================

    Private Sub Form10_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub Form10_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Clearing the clip rectangle lifts any cursor confinement set earlier, so the mouse can
        ' reach the whole screen.
        Cursor.Clip = Nothing
    End Sub

End Class
