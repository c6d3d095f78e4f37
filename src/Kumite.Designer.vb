<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Kumite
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
        Me.components = New System.ComponentModel.Container()
        Me.PointageRouge = New System.Windows.Forms.Label()
        Me.PointageBleu = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Button126 = New System.Windows.Forms.Button()
        Me.Button127 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Button128 = New System.Windows.Forms.Button()
        Me.Button129 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.Button130 = New System.Windows.Forms.Button()
        Me.Button131 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Timerflash = New System.Windows.Forms.Timer(Me.components)
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewButtonColumn1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PointageRouge
        '
        Me.PointageRouge.BackColor = System.Drawing.Color.Red
        Me.PointageRouge.Font = New System.Drawing.Font("Microsoft Sans Serif", 60.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PointageRouge.ForeColor = System.Drawing.Color.White
        Me.PointageRouge.Location = New System.Drawing.Point(10, 10)
        Me.PointageRouge.Name = "PointageRouge"
        Me.PointageRouge.Size = New System.Drawing.Size(200, 120)
        Me.PointageRouge.Text = "0"
        Me.PointageRouge.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PointageBleu
        '
        Me.PointageBleu.BackColor = System.Drawing.Color.Blue
        Me.PointageBleu.Font = New System.Drawing.Font("Microsoft Sans Serif", 60.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PointageBleu.ForeColor = System.Drawing.Color.White
        Me.PointageBleu.Location = New System.Drawing.Point(620, 10)
        Me.PointageBleu.Name = "PointageBleu"
        Me.PointageBleu.Size = New System.Drawing.Size(200, 120)
        Me.PointageBleu.Text = "0"
        Me.PointageBleu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(220, 10)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 30)
        Me.Label12.Text = "Ippon"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(310, 10)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(50, 30)
        Me.Label13.Text = "0"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(220, 45)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(90, 30)
        Me.Label14.Text = "Waza-ari"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(310, 45)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(50, 30)
        Me.Label15.Text = "0"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(220, 80)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(90, 30)
        Me.Label16.Text = "Yuko"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(310, 80)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(50, 30)
        Me.Label17.Text = "0"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(830, 10)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(90, 30)
        Me.Label23.Text = "Ippon"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(920, 10)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(50, 30)
        Me.Label22.Text = "0"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(830, 45)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(90, 30)
        Me.Label21.Text = "Waza-ari"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(920, 45)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(50, 30)
        Me.Label20.Text = "0"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(830, 80)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(90, 30)
        Me.Label19.Text = "Yuko"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(920, 80)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(50, 30)
        Me.Label18.Text = "0"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 28.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(370, 10)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(240, 60)
        Me.Label27.Text = "00:00"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(370, 80)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(90, 30)
        Me.Label34.Text = "Écart max"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(460, 80)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(50, 30)
        Me.Label33.Text = "8"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(370, 110)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(90, 30)
        Me.Label40.Text = "Écart"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(460, 110)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(50, 30)
        Me.Label42.Text = "0"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(520, 110)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(50, 30)
        Me.Label43.Text = "0"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(10, 140)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(120, 22)
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(140, 140)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(70, 22)
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(620, 140)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(120, 22)
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(750, 140)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(70, 22)
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(10, 170)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(200, 30)
        Me.Button1.Text = "Modifier"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Blue
        Me.Button2.Location = New System.Drawing.Point(620, 170)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(200, 30)
        Me.Button2.Text = "Modifier"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(10, 210)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 30)
        Me.Button3.Text = "Affichage"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(120, 210)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(100, 30)
        Me.Button4.Text = "KO"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(230, 210)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(120, 30)
        Me.Button5.Text = "Kata avancé"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"3", "5", "7"})
        Me.ComboBox1.Location = New System.Drawing.Point(360, 212)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(60, 24)
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(430, 212)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(150, 24)
        Me.CheckBox1.Text = "Juge technique"
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column25, Me.Column26, Me.Column27, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column28, Me.Column29, Me.Column30, Me.Column8, Me.Column9, Me.Column10, Me.Column24})
        Me.DataGridView1.Location = New System.Drawing.Point(10, 250)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(1000, 170)
        '
        'Column1
        '
        Me.Column1.HeaderText = "Supprimer"
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        Me.Column2.HeaderText = "Tatami"
        Me.Column2.Name = "Column2"
        '
        'Column3
        '
        Me.Column3.HeaderText = "Nom Gagnant(e)"
        Me.Column3.Name = "Column3"
        '
        'Column25
        '
        Me.Column25.HeaderText = "Ippon"
        Me.Column25.Name = "Column25"
        '
        'Column26
        '
        Me.Column26.HeaderText = "Waza-ari"
        Me.Column26.Name = "Column26"
        '
        'Column27
        '
        Me.Column27.HeaderText = "Yoko"
        Me.Column27.Name = "Column27"
        '
        'Column4
        '
        Me.Column4.HeaderText = "Pointage Gagnant(e)"
        Me.Column4.Name = "Column4"
        '
        'Column5
        '
        Me.Column5.HeaderText = "Senshu Ganant(e)"
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        Me.Column6.HeaderText = "Pénalité Gagnant(e) "
        Me.Column6.Name = "Column6"
        '
        'Column7
        '
        Me.Column7.HeaderText = "Nom Adversaire"
        Me.Column7.Name = "Column7"
        '
        'Column28
        '
        Me.Column28.HeaderText = "Ippon"
        Me.Column28.Name = "Column28"
        '
        'Column29
        '
        Me.Column29.HeaderText = "Waza-ari"
        Me.Column29.Name = "Column29"
        '
        'Column30
        '
        Me.Column30.HeaderText = "Yoko"
        Me.Column30.Name = "Column30"
        '
        'Column8
        '
        Me.Column8.HeaderText = "Pointage Adversaire"
        Me.Column8.Name = "Column8"
        '
        'Column9
        '
        Me.Column9.HeaderText = "Senshu Adversaire"
        Me.Column9.Name = "Column9"
        '
        'Column10
        '
        Me.Column10.HeaderText = "Pénalité Adversaire"
        Me.Column10.Name = "Column10"
        '
        'Column24
        '
        Me.Column24.HeaderText = "Catégorie"
        Me.Column24.Name = "Column24"
        '
        'Button126
        '
        Me.Button126.Location = New System.Drawing.Point(1020, 250)
        Me.Button126.Name = "Button126"
        Me.Button126.Size = New System.Drawing.Size(170, 34)
        Me.Button126.Text = "Enregistrer fichier"
        Me.Button126.UseVisualStyleBackColor = True
        '
        'Button127
        '
        Me.Button127.Location = New System.Drawing.Point(1020, 290)
        Me.Button127.Name = "Button127"
        Me.Button127.Size = New System.Drawing.Size(170, 34)
        Me.Button127.Text = "Charger le fichier"
        Me.Button127.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(1020, 330)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(170, 34)
        Me.Button6.Text = "Tableau Kumite"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column19, Me.Column11, Me.Column12, Me.Column13, Me.Column14, Me.Column15, Me.Column16, Me.Column17, Me.Column18})
        Me.DataGridView2.Location = New System.Drawing.Point(10, 430)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(1000, 170)
        '
        'Column19
        '
        Me.Column19.HeaderText = "Supprimer"
        Me.Column19.Name = "Column19"
        '
        'Column11
        '
        Me.Column11.HeaderText = "Tatami"
        Me.Column11.Name = "Column11"
        '
        'Column12
        '
        Me.Column12.HeaderText = "Nom Gagnant(e)"
        Me.Column12.Name = "Column12"
        '
        'Column13
        '
        Me.Column13.HeaderText = "Nombre de drapeau Gagnant(e)"
        Me.Column13.Name = "Column13"
        '
        'Column14
        '
        Me.Column14.HeaderText = "Nom du Kata Gganant(e)"
        Me.Column14.Name = "Column14"
        '
        'Column15
        '
        Me.Column15.HeaderText = "Nom Adversaire"
        Me.Column15.Name = "Column15"
        '
        'Column16
        '
        Me.Column16.HeaderText = "Nombre de drapeau Adversaire"
        Me.Column16.Name = "Column16"
        '
        'Column17
        '
        Me.Column17.HeaderText = "Nom du kata Adversaire"
        Me.Column17.Name = "Column17"
        '
        'Column18
        '
        Me.Column18.HeaderText = "Catégorie"
        Me.Column18.Name = "Column18"
        '
        'Button128
        '
        Me.Button128.Location = New System.Drawing.Point(1020, 430)
        Me.Button128.Name = "Button128"
        Me.Button128.Size = New System.Drawing.Size(170, 34)
        Me.Button128.Text = "Enregistrer fichier"
        Me.Button128.UseVisualStyleBackColor = True
        '
        'Button129
        '
        Me.Button129.Location = New System.Drawing.Point(1020, 470)
        Me.Button129.Name = "Button129"
        Me.Button129.Size = New System.Drawing.Size(170, 34)
        Me.Button129.Text = "Charger le fichier"
        Me.Button129.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(1020, 510)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(170, 34)
        Me.Button7.Text = "Tableau Kata"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewButtonColumn1, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn7, Me.Column20, Me.Column21, Me.Column22, Me.Column23, Me.DataGridViewTextBoxColumn8})
        Me.DataGridView3.Location = New System.Drawing.Point(10, 610)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(1000, 170)
        '
        'DataGridViewButtonColumn1
        '
        Me.DataGridViewButtonColumn1.HeaderText = "Supprimer"
        Me.DataGridViewButtonColumn1.Name = "DataGridViewButtonColumn1"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Tatami"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Nom Gagnant(e)"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Point Athlétique Gagnant(e)"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Point Technique Gganant(e)"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Total des Points Gagnant(e)"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Nom du Kata Gagnant(e)"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Nom Adversaire"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'Column20
        '
        Me.Column20.HeaderText = "Point Athlétique Adversaire"
        Me.Column20.Name = "Column20"
        '
        'Column21
        '
        Me.Column21.HeaderText = "Point Technique Adversaire"
        Me.Column21.Name = "Column21"
        '
        'Column22
        '
        Me.Column22.HeaderText = "Total des Points Adversaire"
        Me.Column22.Name = "Column22"
        '
        'Column23
        '
        Me.Column23.HeaderText = "Nom du Kata Adversaire"
        Me.Column23.Name = "Column23"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Catégorie"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'Button130
        '
        Me.Button130.Location = New System.Drawing.Point(1020, 610)
        Me.Button130.Name = "Button130"
        Me.Button130.Size = New System.Drawing.Size(170, 34)
        Me.Button130.Text = "Enregistrer fichier"
        Me.Button130.UseVisualStyleBackColor = True
        '
        'Button131
        '
        Me.Button131.Location = New System.Drawing.Point(1020, 650)
        Me.Button131.Name = "Button131"
        Me.Button131.Size = New System.Drawing.Size(170, 34)
        Me.Button131.Text = "Charger le fichier"
        Me.Button131.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(1020, 690)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(170, 34)
        Me.Button8.Text = "Tableau Kata avancé"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Timerflash
        '
        Me.Timerflash.Interval = 500
        '
        'Kumite
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1200, 790)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button131)
        Me.Controls.Add(Me.Button130)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button129)
        Me.Controls.Add(Me.Button128)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button127)
        Me.Controls.Add(Me.Button126)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.PointageBleu)
        Me.Controls.Add(Me.PointageRouge)
        Me.Name = "Kumite"
        Me.Text = "Kumite"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PointageRouge As Label
    Friend WithEvents PointageBleu As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Button126 As Button
    Friend WithEvents Button127 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents DataGridView2 As DataGridView
    Friend WithEvents Button128 As Button
    Friend WithEvents Button129 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents DataGridView3 As DataGridView
    Friend WithEvents Button130 As Button
    Friend WithEvents Button131 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Timerflash As Timer
    Friend WithEvents Column1 As DataGridViewButtonColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column25 As DataGridViewTextBoxColumn
    Friend WithEvents Column26 As DataGridViewTextBoxColumn
    Friend WithEvents Column27 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents Column7 As DataGridViewTextBoxColumn
    Friend WithEvents Column28 As DataGridViewTextBoxColumn
    Friend WithEvents Column29 As DataGridViewTextBoxColumn
    Friend WithEvents Column30 As DataGridViewTextBoxColumn
    Friend WithEvents Column8 As DataGridViewTextBoxColumn
    Friend WithEvents Column9 As DataGridViewTextBoxColumn
    Friend WithEvents Column10 As DataGridViewTextBoxColumn
    Friend WithEvents Column24 As DataGridViewTextBoxColumn
    Friend WithEvents Column19 As DataGridViewButtonColumn
    Friend WithEvents Column11 As DataGridViewTextBoxColumn
    Friend WithEvents Column12 As DataGridViewTextBoxColumn
    Friend WithEvents Column13 As DataGridViewTextBoxColumn
    Friend WithEvents Column14 As DataGridViewTextBoxColumn
    Friend WithEvents Column15 As DataGridViewTextBoxColumn
    Friend WithEvents Column16 As DataGridViewTextBoxColumn
    Friend WithEvents Column17 As DataGridViewTextBoxColumn
    Friend WithEvents Column18 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewButtonColumn1 As DataGridViewButtonColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents Column20 As DataGridViewTextBoxColumn
    Friend WithEvents Column21 As DataGridViewTextBoxColumn
    Friend WithEvents Column22 As DataGridViewTextBoxColumn
    Friend WithEvents Column23 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
End Class
