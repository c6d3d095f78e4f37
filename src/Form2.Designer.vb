<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PointageRouge = New System.Windows.Forms.Label()
        Me.PointageBleu = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'PointageRouge
        '
        Me.PointageRouge.BackColor = System.Drawing.Color.Red
        Me.PointageRouge.Dock = System.Windows.Forms.DockStyle.Left
        Me.PointageRouge.Font = New System.Drawing.Font("Microsoft Sans Serif", 150.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PointageRouge.ForeColor = System.Drawing.Color.White
        Me.PointageRouge.Name = "PointageRouge"
        Me.PointageRouge.Size = New System.Drawing.Size(500, 450)
        Me.PointageRouge.TabIndex = 0
        Me.PointageRouge.Text = "0"
        Me.PointageRouge.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PointageBleu
        '
        Me.PointageBleu.BackColor = System.Drawing.Color.Blue
        Me.PointageBleu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PointageBleu.Font = New System.Drawing.Font("Microsoft Sans Serif", 150.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PointageBleu.ForeColor = System.Drawing.Color.White
        Me.PointageBleu.Name = "PointageBleu"
        Me.PointageBleu.TabIndex = 1
        Me.PointageBleu.Text = "0"
        Me.PointageBleu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 450)
        Me.Controls.Add(Me.PointageBleu)
        Me.Controls.Add(Me.PointageRouge)
        Me.Name = "Form2"
        Me.Text = "Affichage"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PointageRouge As Label
    Friend WithEvents PointageBleu As Label
End Class
