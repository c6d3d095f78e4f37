Partial Class Form10
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        Panel1 = New Panel()
        Label9 = New OutlineLabel()
        UC_Form121 = New UC_Form12()
        Panel6 = New Panel()
        Label40 = New Label()
        Label39 = New Label()
        Label38 = New Label()
        Label31 = New Label()
        Label32 = New Label()
        Label33 = New Label()
        Label34 = New Label()
        Label35 = New Label()
        Label36 = New Label()
        Label37 = New Label()
        Label30 = New Label()
        Label29 = New Label()
        Label27 = New Label()
        Label26 = New Label()
        Label25 = New Label()
        Label24 = New Label()
        Label21 = New Label()
        Label19 = New Label()
        Label18 = New Label()
        Label17 = New Label()
        Label16 = New Label()
        Label15 = New Label()
        Label14 = New Label()
        Label13 = New Label()
        Label12 = New Label()
        Label11 = New Label()
        OutlineLabel1 = New OutlineLabel()
        Label3 = New Label()
        Label20 = New Label()
        PictureBox2 = New PictureBox()
        Label2 = New Label()
        Panel2 = New Panel()
        Panel7 = New Panel()
        Label41 = New Label()
        Label42 = New Label()
        Label43 = New Label()
        Label44 = New Label()
        Label45 = New Label()
        Label46 = New Label()
        Label47 = New Label()
        Label48 = New Label()
        Label49 = New Label()
        Label50 = New Label()
        Label51 = New Label()
        Label52 = New Label()
        Label53 = New Label()
        Label54 = New Label()
        Label55 = New Label()
        Label56 = New Label()
        Label57 = New Label()
        Label58 = New Label()
        Label59 = New Label()
        Label60 = New Label()
        Label61 = New Label()
        Label62 = New Label()
        Label63 = New Label()
        Label64 = New Label()
        Label65 = New Label()
        Label66 = New Label()
        OutlineLabel2 = New OutlineLabel()
        Label67 = New OutlineLabel()
        Label10 = New Label()
        Label4 = New Label()
        Label5 = New Label()
        PictureBox1 = New PictureBox()
        Label6 = New Label()
        Panel3 = New Panel()
        Label28 = New Label()
        Label23 = New Label()
        Label22 = New Label()
        PictureBox3 = New PictureBox()
        Label8 = New Label()
        Label7 = New Label()
        Panel4 = New Panel()
        Label1 = New Label()
        Panel5 = New Panel()
        TimerFlash10 = New Timer(components)
        Timer1 = New Timer(components)
        Panel1.SuspendLayout()
        Panel6.SuspendLayout()
        CType(PictureBox2, ComponentModel.ISupportInitialize).BeginInit()
        Panel2.SuspendLayout()
        Panel7.SuspendLayout()
        CType(PictureBox1, ComponentModel.ISupportInitialize).BeginInit()
        Panel3.SuspendLayout()
        CType(PictureBox3, ComponentModel.ISupportInitialize).BeginInit()
        Panel4.SuspendLayout()
        Panel5.SuspendLayout()
        SuspendLayout()
        ' 
        ' Panel1
        ' 
        Panel1.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Panel1.BackColor = Color.FromArgb(CByte(80), CByte(0), CByte(0))
        Panel1.Controls.Add(Label9)
        Panel1.Controls.Add(UC_Form121)
        Panel1.Controls.Add(Panel6)
        Panel1.Controls.Add(Label3)
        Panel1.Controls.Add(Label20)
        Panel1.Controls.Add(PictureBox2)
        Panel1.Controls.Add(Label2)
        Panel1.Location = New Point(5, 54)
        Panel1.Name = "Panel1"
        Panel1.Size = New Size(1460, 302)
        Panel1.TabIndex = 0
        ' 
        ' Label9
        ' 
        Label9.AutoSize = True
        Label9.Font = New Font("Segoe UI Light", 72F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label9.ForeColor = Color.Red
        Label9.Location = New Point(1079, 19)
        Label9.Name = "Label9"
        Label9.OutlineColor = Color.White
        Label9.OutlineThickness = 4
        Label9.Size = New Size(280, 159)
        Label9.TabIndex = 39
        Label9.Text = "0,00"
        ' 
        ' UC_Form121
        ' 
        UC_Form121.Location = New Point(918, 37)
        UC_Form121.Name = "UC_Form121"
        UC_Form121.Size = New Size(65, 60)
        UC_Form121.TabIndex = 38
        ' 
        ' Panel6
        ' 
        Panel6.Anchor = AnchorStyles.Right
        Panel6.Controls.Add(Label40)
        Panel6.Controls.Add(Label39)
        Panel6.Controls.Add(Label38)
        Panel6.Controls.Add(Label31)
        Panel6.Controls.Add(Label32)
        Panel6.Controls.Add(Label33)
        Panel6.Controls.Add(Label34)
        Panel6.Controls.Add(Label35)
        Panel6.Controls.Add(Label36)
        Panel6.Controls.Add(Label37)
        Panel6.Controls.Add(Label30)
        Panel6.Controls.Add(Label29)
        Panel6.Controls.Add(Label27)
        Panel6.Controls.Add(Label26)
        Panel6.Controls.Add(Label25)
        Panel6.Controls.Add(Label24)
        Panel6.Controls.Add(Label21)
        Panel6.Controls.Add(Label19)
        Panel6.Controls.Add(Label18)
        Panel6.Controls.Add(Label17)
        Panel6.Controls.Add(Label16)
        Panel6.Controls.Add(Label15)
        Panel6.Controls.Add(Label14)
        Panel6.Controls.Add(Label13)
        Panel6.Controls.Add(Label12)
        Panel6.Controls.Add(Label11)
        Panel6.Controls.Add(OutlineLabel1)
        Panel6.Location = New Point(561, 134)
        Panel6.Name = "Panel6"
        Panel6.Size = New Size(788, 175)
        Panel6.TabIndex = 37
        ' 
        ' Label40
        ' 
        Label40.AutoSize = True
        Label40.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label40.ForeColor = Color.GhostWhite
        Label40.Location = New Point(660, 118)
        Label40.Name = "Label40"
        Label40.Size = New Size(75, 46)
        Label40.TabIndex = 25
        Label40.Text = "0,7"
        ' 
        ' Label39
        ' 
        Label39.AutoSize = True
        Label39.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label39.ForeColor = Color.GhostWhite
        Label39.Location = New Point(660, 61)
        Label39.Name = "Label39"
        Label39.Size = New Size(75, 46)
        Label39.TabIndex = 24
        Label39.Text = "0,3"
        ' 
        ' Label38
        ' 
        Label38.AutoSize = True
        Label38.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label38.ForeColor = Color.Yellow
        Label38.Location = New Point(613, 14)
        Label38.Name = "Label38"
        Label38.Size = New Size(155, 46)
        Label38.TabIndex = 23
        Label38.Text = "Facteur"
        ' 
        ' Label31
        ' 
        Label31.AutoSize = True
        Label31.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label31.ForeColor = Color.GhostWhite
        Label31.Location = New Point(553, 118)
        Label31.Name = "Label31"
        Label31.Size = New Size(75, 46)
        Label31.TabIndex = 22
        Label31.Text = "0,0"
        ' 
        ' Label32
        ' 
        Label32.AutoSize = True
        Label32.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label32.ForeColor = Color.GhostWhite
        Label32.Location = New Point(470, 118)
        Label32.Name = "Label32"
        Label32.Size = New Size(75, 46)
        Label32.TabIndex = 21
        Label32.Text = "0,0"
        ' 
        ' Label33
        ' 
        Label33.AutoSize = True
        Label33.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label33.ForeColor = Color.GhostWhite
        Label33.Location = New Point(389, 118)
        Label33.Name = "Label33"
        Label33.Size = New Size(75, 46)
        Label33.TabIndex = 20
        Label33.Text = "0,0"
        ' 
        ' Label34
        ' 
        Label34.AutoSize = True
        Label34.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label34.ForeColor = Color.GhostWhite
        Label34.Location = New Point(310, 118)
        Label34.Name = "Label34"
        Label34.Size = New Size(75, 46)
        Label34.TabIndex = 19
        Label34.Text = "0,0"
        ' 
        ' Label35
        ' 
        Label35.AutoSize = True
        Label35.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label35.ForeColor = Color.GhostWhite
        Label35.Location = New Point(229, 118)
        Label35.Name = "Label35"
        Label35.Size = New Size(75, 46)
        Label35.TabIndex = 18
        Label35.Text = "0,0"
        ' 
        ' Label36
        ' 
        Label36.AutoSize = True
        Label36.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label36.ForeColor = Color.GhostWhite
        Label36.Location = New Point(148, 118)
        Label36.Name = "Label36"
        Label36.Size = New Size(75, 46)
        Label36.TabIndex = 17
        Label36.Text = "0,0"
        ' 
        ' Label37
        ' 
        Label37.AutoSize = True
        Label37.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label37.ForeColor = Color.GhostWhite
        Label37.Location = New Point(67, 118)
        Label37.Name = "Label37"
        Label37.Size = New Size(75, 46)
        Label37.TabIndex = 16
        Label37.Text = "0,0"
        ' 
        ' Label30
        ' 
        Label30.AutoSize = True
        Label30.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label30.ForeColor = Color.Yellow
        Label30.Location = New Point(17, 118)
        Label30.Name = "Label30"
        Label30.Size = New Size(44, 46)
        Label30.TabIndex = 15
        Label30.Text = "T"
        ' 
        ' Label29
        ' 
        Label29.AutoSize = True
        Label29.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label29.ForeColor = Color.Yellow
        Label29.Location = New Point(-8, 61)
        Label29.Name = "Label29"
        Label29.Size = New Size(71, 46)
        Label29.TabIndex = 14
        Label29.Text = "AT"
        ' 
        ' Label27
        ' 
        Label27.AutoSize = True
        Label27.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label27.ForeColor = Color.GhostWhite
        Label27.Location = New Point(553, 61)
        Label27.Name = "Label27"
        Label27.Size = New Size(75, 46)
        Label27.TabIndex = 13
        Label27.Text = "0,0"
        ' 
        ' Label26
        ' 
        Label26.AutoSize = True
        Label26.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label26.ForeColor = Color.GhostWhite
        Label26.Location = New Point(470, 61)
        Label26.Name = "Label26"
        Label26.Size = New Size(75, 46)
        Label26.TabIndex = 12
        Label26.Text = "0,0"
        ' 
        ' Label25
        ' 
        Label25.AutoSize = True
        Label25.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label25.ForeColor = Color.GhostWhite
        Label25.Location = New Point(389, 61)
        Label25.Name = "Label25"
        Label25.Size = New Size(75, 46)
        Label25.TabIndex = 11
        Label25.Text = "0,0"
        ' 
        ' Label24
        ' 
        Label24.AutoSize = True
        Label24.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label24.ForeColor = Color.GhostWhite
        Label24.Location = New Point(310, 61)
        Label24.Name = "Label24"
        Label24.Size = New Size(75, 46)
        Label24.TabIndex = 10
        Label24.Text = "0,0"
        ' 
        ' Label21
        ' 
        Label21.AutoSize = True
        Label21.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label21.ForeColor = Color.GhostWhite
        Label21.Location = New Point(229, 61)
        Label21.Name = "Label21"
        Label21.Size = New Size(75, 46)
        Label21.TabIndex = 9
        Label21.Text = "0,0"
        ' 
        ' Label19
        ' 
        Label19.AutoSize = True
        Label19.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label19.ForeColor = Color.GhostWhite
        Label19.Location = New Point(148, 61)
        Label19.Name = "Label19"
        Label19.Size = New Size(75, 46)
        Label19.TabIndex = 8
        Label19.Text = "0,0"
        ' 
        ' Label18
        ' 
        Label18.AutoSize = True
        Label18.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label18.ForeColor = Color.GhostWhite
        Label18.Location = New Point(67, 61)
        Label18.Name = "Label18"
        Label18.Size = New Size(75, 46)
        Label18.TabIndex = 7
        Label18.Text = "0,0"
        ' 
        ' Label17
        ' 
        Label17.AutoSize = True
        Label17.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label17.ForeColor = Color.Yellow
        Label17.Location = New Point(553, 15)
        Label17.Name = "Label17"
        Label17.Size = New Size(62, 46)
        Label17.TabIndex = 6
        Label17.Text = "J7"
        ' 
        ' Label16
        ' 
        Label16.AutoSize = True
        Label16.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label16.ForeColor = Color.Yellow
        Label16.Location = New Point(470, 14)
        Label16.Name = "Label16"
        Label16.Size = New Size(62, 46)
        Label16.TabIndex = 5
        Label16.Text = "J6"
        ' 
        ' Label15
        ' 
        Label15.AutoSize = True
        Label15.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label15.ForeColor = Color.Yellow
        Label15.Location = New Point(389, 14)
        Label15.Name = "Label15"
        Label15.Size = New Size(62, 46)
        Label15.TabIndex = 4
        Label15.Text = "J5"
        ' 
        ' Label14
        ' 
        Label14.AutoSize = True
        Label14.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label14.ForeColor = Color.Yellow
        Label14.Location = New Point(310, 14)
        Label14.Name = "Label14"
        Label14.Size = New Size(62, 46)
        Label14.TabIndex = 3
        Label14.Text = "J4"
        ' 
        ' Label13
        ' 
        Label13.AutoSize = True
        Label13.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label13.ForeColor = Color.Yellow
        Label13.Location = New Point(229, 14)
        Label13.Name = "Label13"
        Label13.Size = New Size(62, 46)
        Label13.TabIndex = 2
        Label13.Text = "J3"
        ' 
        ' Label12
        ' 
        Label12.AutoSize = True
        Label12.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label12.ForeColor = Color.Yellow
        Label12.Location = New Point(148, 15)
        Label12.Name = "Label12"
        Label12.Size = New Size(62, 46)
        Label12.TabIndex = 1
        Label12.Text = "J2"
        ' 
        ' Label11
        ' 
        Label11.AutoSize = True
        Label11.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label11.ForeColor = Color.Yellow
        Label11.Location = New Point(67, 15)
        Label11.Name = "Label11"
        Label11.Size = New Size(62, 46)
        Label11.TabIndex = 0
        Label11.Text = "J1"
        ' 
        ' OutlineLabel1
        ' 
        OutlineLabel1.AutoSize = True
        OutlineLabel1.Font = New Font("Segoe UI Light", 72F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        OutlineLabel1.ForeColor = Color.Red
        OutlineLabel1.Location = New Point(67, -14)
        OutlineLabel1.Name = "OutlineLabel1"
        OutlineLabel1.OutlineColor = Color.White
        OutlineLabel1.OutlineThickness = 4
        OutlineLabel1.Size = New Size(625, 159)
        OutlineLabel1.TabIndex = 39
        OutlineLabel1.Text = "Gagnant(e)"
        ' 
        ' Label3
        ' 
        Label3.BackColor = Color.FromArgb(CByte(80), CByte(0), CByte(0))
        Label3.Font = New Font("Yu Gothic UI Semilight", 25.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label3.ForeColor = Color.White
        Label3.ImageAlign = ContentAlignment.TopRight
        Label3.Location = New Point(13, 235)
        Label3.Name = "Label3"
        Label3.Size = New Size(678, 58)
        Label3.TabIndex = 35
        ' 
        ' Label20
        ' 
        Label20.BackColor = Color.Transparent
        Label20.Font = New Font("Comic Sans MS", 25.8F, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CByte(0))
        Label20.ForeColor = Color.White
        Label20.Location = New Point(13, 167)
        Label20.Name = "Label20"
        Label20.Size = New Size(678, 68)
        Label20.TabIndex = 34
        ' 
        ' PictureBox2
        ' 
        PictureBox2.BackColor = Color.Transparent
        PictureBox2.Location = New Point(20, 37)
        PictureBox2.Margin = New Padding(3, 2, 3, 2)
        PictureBox2.Name = "PictureBox2"
        PictureBox2.Size = New Size(133, 85)
        PictureBox2.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox2.TabIndex = 33
        PictureBox2.TabStop = False
        ' 
        ' Label2
        ' 
        Label2.BackColor = Color.Transparent
        Label2.Font = New Font("Comic Sans MS", 54F, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CByte(0))
        Label2.ForeColor = Color.White
        Label2.ImageAlign = ContentAlignment.MiddleLeft
        Label2.Location = New Point(201, 16)
        Label2.Name = "Label2"
        Label2.Size = New Size(1158, 132)
        Label2.TabIndex = 3
        Label2.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' Panel2
        ' 
        Panel2.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Panel2.BackColor = Color.FromArgb(CByte(0), CByte(0), CByte(30))
        Panel2.Controls.Add(Panel7)
        Panel2.Controls.Add(Label67)
        Panel2.Controls.Add(Label10)
        Panel2.Controls.Add(Label4)
        Panel2.Controls.Add(Label5)
        Panel2.Controls.Add(PictureBox1)
        Panel2.Controls.Add(Label6)
        Panel2.Location = New Point(3, 348)
        Panel2.Name = "Panel2"
        Panel2.Size = New Size(1460, 321)
        Panel2.TabIndex = 1
        ' 
        ' Panel7
        ' 
        Panel7.Anchor = AnchorStyles.Right
        Panel7.Controls.Add(Label41)
        Panel7.Controls.Add(Label42)
        Panel7.Controls.Add(Label43)
        Panel7.Controls.Add(Label44)
        Panel7.Controls.Add(Label45)
        Panel7.Controls.Add(Label46)
        Panel7.Controls.Add(Label47)
        Panel7.Controls.Add(Label48)
        Panel7.Controls.Add(Label49)
        Panel7.Controls.Add(Label50)
        Panel7.Controls.Add(Label51)
        Panel7.Controls.Add(Label52)
        Panel7.Controls.Add(Label53)
        Panel7.Controls.Add(Label54)
        Panel7.Controls.Add(Label55)
        Panel7.Controls.Add(Label56)
        Panel7.Controls.Add(Label57)
        Panel7.Controls.Add(Label58)
        Panel7.Controls.Add(Label59)
        Panel7.Controls.Add(Label60)
        Panel7.Controls.Add(Label61)
        Panel7.Controls.Add(Label62)
        Panel7.Controls.Add(Label63)
        Panel7.Controls.Add(Label64)
        Panel7.Controls.Add(Label65)
        Panel7.Controls.Add(Label66)
        Panel7.Controls.Add(OutlineLabel2)
        Panel7.Location = New Point(574, 138)
        Panel7.Name = "Panel7"
        Panel7.Size = New Size(788, 175)
        Panel7.TabIndex = 40
        ' 
        ' Label41
        ' 
        Label41.AutoSize = True
        Label41.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label41.ForeColor = Color.GhostWhite
        Label41.Location = New Point(649, 121)
        Label41.Name = "Label41"
        Label41.Size = New Size(75, 46)
        Label41.TabIndex = 25
        Label41.Text = "0,7"
        ' 
        ' Label42
        ' 
        Label42.AutoSize = True
        Label42.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label42.ForeColor = Color.GhostWhite
        Label42.Location = New Point(649, 61)
        Label42.Name = "Label42"
        Label42.Size = New Size(75, 46)
        Label42.TabIndex = 24
        Label42.Text = "0,3"
        ' 
        ' Label43
        ' 
        Label43.AutoSize = True
        Label43.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label43.ForeColor = Color.Yellow
        Label43.Location = New Point(613, 9)
        Label43.Name = "Label43"
        Label43.Size = New Size(155, 46)
        Label43.TabIndex = 23
        Label43.Text = "Facteur"
        ' 
        ' Label44
        ' 
        Label44.AutoSize = True
        Label44.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label44.ForeColor = Color.GhostWhite
        Label44.Location = New Point(553, 121)
        Label44.Name = "Label44"
        Label44.Size = New Size(75, 46)
        Label44.TabIndex = 22
        Label44.Text = "0,0"
        ' 
        ' Label45
        ' 
        Label45.AutoSize = True
        Label45.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label45.ForeColor = Color.GhostWhite
        Label45.Location = New Point(472, 121)
        Label45.Name = "Label45"
        Label45.Size = New Size(75, 46)
        Label45.TabIndex = 21
        Label45.Text = "0,0"
        ' 
        ' Label46
        ' 
        Label46.AutoSize = True
        Label46.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label46.ForeColor = Color.GhostWhite
        Label46.Location = New Point(391, 121)
        Label46.Name = "Label46"
        Label46.Size = New Size(75, 46)
        Label46.TabIndex = 20
        Label46.Text = "0,0"
        ' 
        ' Label47
        ' 
        Label47.AutoSize = True
        Label47.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label47.ForeColor = Color.GhostWhite
        Label47.Location = New Point(310, 121)
        Label47.Name = "Label47"
        Label47.Size = New Size(75, 46)
        Label47.TabIndex = 19
        Label47.Text = "0,0"
        ' 
        ' Label48
        ' 
        Label48.AutoSize = True
        Label48.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label48.ForeColor = Color.GhostWhite
        Label48.Location = New Point(229, 121)
        Label48.Name = "Label48"
        Label48.Size = New Size(75, 46)
        Label48.TabIndex = 18
        Label48.Text = "0,0"
        ' 
        ' Label49
        ' 
        Label49.AutoSize = True
        Label49.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label49.ForeColor = Color.GhostWhite
        Label49.Location = New Point(148, 121)
        Label49.Name = "Label49"
        Label49.Size = New Size(75, 46)
        Label49.TabIndex = 17
        Label49.Text = "0,0"
        ' 
        ' Label50
        ' 
        Label50.AutoSize = True
        Label50.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label50.ForeColor = Color.GhostWhite
        Label50.Location = New Point(67, 121)
        Label50.Name = "Label50"
        Label50.Size = New Size(75, 46)
        Label50.TabIndex = 16
        Label50.Text = "0,0"
        ' 
        ' Label51
        ' 
        Label51.AutoSize = True
        Label51.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label51.ForeColor = Color.Yellow
        Label51.Location = New Point(17, 121)
        Label51.Name = "Label51"
        Label51.Size = New Size(44, 46)
        Label51.TabIndex = 15
        Label51.Text = "T"
        ' 
        ' Label52
        ' 
        Label52.AutoSize = True
        Label52.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label52.ForeColor = Color.Yellow
        Label52.Location = New Point(-8, 61)
        Label52.Name = "Label52"
        Label52.Size = New Size(71, 46)
        Label52.TabIndex = 14
        Label52.Text = "AT"
        ' 
        ' Label53
        ' 
        Label53.AutoSize = True
        Label53.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label53.ForeColor = Color.GhostWhite
        Label53.Location = New Point(553, 61)
        Label53.Name = "Label53"
        Label53.Size = New Size(75, 46)
        Label53.TabIndex = 13
        Label53.Text = "0,0"
        ' 
        ' Label54
        ' 
        Label54.AutoSize = True
        Label54.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label54.ForeColor = Color.GhostWhite
        Label54.Location = New Point(472, 61)
        Label54.Name = "Label54"
        Label54.Size = New Size(75, 46)
        Label54.TabIndex = 12
        Label54.Text = "0,0"
        ' 
        ' Label55
        ' 
        Label55.AutoSize = True
        Label55.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label55.ForeColor = Color.GhostWhite
        Label55.Location = New Point(391, 61)
        Label55.Name = "Label55"
        Label55.Size = New Size(75, 46)
        Label55.TabIndex = 11
        Label55.Text = "0,0"
        ' 
        ' Label56
        ' 
        Label56.AutoSize = True
        Label56.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label56.ForeColor = Color.GhostWhite
        Label56.Location = New Point(310, 61)
        Label56.Name = "Label56"
        Label56.Size = New Size(75, 46)
        Label56.TabIndex = 10
        Label56.Text = "0,0"
        ' 
        ' Label57
        ' 
        Label57.AutoSize = True
        Label57.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label57.ForeColor = Color.GhostWhite
        Label57.Location = New Point(229, 61)
        Label57.Name = "Label57"
        Label57.Size = New Size(75, 46)
        Label57.TabIndex = 9
        Label57.Text = "0,0"
        ' 
        ' Label58
        ' 
        Label58.AutoSize = True
        Label58.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label58.ForeColor = Color.GhostWhite
        Label58.Location = New Point(148, 61)
        Label58.Name = "Label58"
        Label58.Size = New Size(75, 46)
        Label58.TabIndex = 8
        Label58.Text = "0,0"
        ' 
        ' Label59
        ' 
        Label59.AutoSize = True
        Label59.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label59.ForeColor = Color.GhostWhite
        Label59.Location = New Point(67, 61)
        Label59.Name = "Label59"
        Label59.Size = New Size(75, 46)
        Label59.TabIndex = 7
        Label59.Text = "0,0"
        ' 
        ' Label60
        ' 
        Label60.AutoSize = True
        Label60.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label60.ForeColor = Color.Yellow
        Label60.Location = New Point(553, 9)
        Label60.Name = "Label60"
        Label60.Size = New Size(62, 46)
        Label60.TabIndex = 6
        Label60.Text = "J7"
        ' 
        ' Label61
        ' 
        Label61.AutoSize = True
        Label61.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label61.ForeColor = Color.Yellow
        Label61.Location = New Point(472, 9)
        Label61.Name = "Label61"
        Label61.Size = New Size(62, 46)
        Label61.TabIndex = 5
        Label61.Text = "J6"
        ' 
        ' Label62
        ' 
        Label62.AutoSize = True
        Label62.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label62.ForeColor = Color.Yellow
        Label62.Location = New Point(391, 9)
        Label62.Name = "Label62"
        Label62.Size = New Size(62, 46)
        Label62.TabIndex = 4
        Label62.Text = "J5"
        ' 
        ' Label63
        ' 
        Label63.AutoSize = True
        Label63.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label63.ForeColor = Color.Yellow
        Label63.Location = New Point(310, 9)
        Label63.Name = "Label63"
        Label63.Size = New Size(62, 46)
        Label63.TabIndex = 3
        Label63.Text = "J4"
        ' 
        ' Label64
        ' 
        Label64.AutoSize = True
        Label64.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label64.ForeColor = Color.Yellow
        Label64.Location = New Point(229, 9)
        Label64.Name = "Label64"
        Label64.Size = New Size(62, 46)
        Label64.TabIndex = 2
        Label64.Text = "J3"
        ' 
        ' Label65
        ' 
        Label65.AutoSize = True
        Label65.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label65.ForeColor = Color.Yellow
        Label65.Location = New Point(148, 9)
        Label65.Name = "Label65"
        Label65.Size = New Size(62, 46)
        Label65.TabIndex = 1
        Label65.Text = "J2"
        ' 
        ' Label66
        ' 
        Label66.AutoSize = True
        Label66.Font = New Font("Microsoft Sans Serif", 24F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label66.ForeColor = Color.Yellow
        Label66.Location = New Point(69, 9)
        Label66.Name = "Label66"
        Label66.Size = New Size(62, 46)
        Label66.TabIndex = 0
        Label66.Text = "J1"
        ' 
        ' OutlineLabel2
        ' 
        OutlineLabel2.AutoSize = True
        OutlineLabel2.Font = New Font("Segoe UI Light", 72F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        OutlineLabel2.ForeColor = Color.Blue
        OutlineLabel2.Location = New Point(67, 0)
        OutlineLabel2.Name = "OutlineLabel2"
        OutlineLabel2.OutlineColor = Color.White
        OutlineLabel2.OutlineThickness = 4
        OutlineLabel2.Size = New Size(625, 159)
        OutlineLabel2.TabIndex = 42
        OutlineLabel2.Text = "Gagnant(e)"
        ' 
        ' Label67
        ' 
        Label67.AutoSize = True
        Label67.Font = New Font("Segoe UI Light", 72F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label67.ForeColor = Color.Blue
        Label67.Location = New Point(1062, 34)
        Label67.Name = "Label67"
        Label67.OutlineColor = Color.White
        Label67.OutlineThickness = 4
        Label67.Size = New Size(280, 159)
        Label67.TabIndex = 42
        Label67.Text = "0,00"
        ' 
        ' Label10
        ' 
        Label10.AutoSize = True
        Label10.Font = New Font("Microsoft Sans Serif", 72F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label10.ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(30))
        Label10.Location = New Point(920, 106)
        Label10.Name = "Label10"
        Label10.Size = New Size(486, 135)
        Label10.TabIndex = 37
        Label10.Text = "Label10"
        ' 
        ' Label4
        ' 
        Label4.BackColor = Color.Transparent
        Label4.Font = New Font("Yu Gothic UI Semilight", 25.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label4.ForeColor = Color.White
        Label4.Location = New Point(15, 222)
        Label4.Name = "Label4"
        Label4.Size = New Size(678, 60)
        Label4.TabIndex = 39
        ' 
        ' Label5
        ' 
        Label5.BackColor = Color.Transparent
        Label5.Font = New Font("Comic Sans MS", 25.8F, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CByte(0))
        Label5.ForeColor = Color.White
        Label5.Location = New Point(11, 153)
        Label5.Name = "Label5"
        Label5.Size = New Size(682, 69)
        Label5.TabIndex = 38
        ' 
        ' PictureBox1
        ' 
        PictureBox1.BackColor = Color.Transparent
        PictureBox1.Location = New Point(20, 34)
        PictureBox1.Margin = New Padding(3, 2, 3, 2)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Size(133, 85)
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox1.TabIndex = 37
        PictureBox1.TabStop = False
        ' 
        ' Label6
        ' 
        Label6.BackColor = Color.Transparent
        Label6.Font = New Font("Comic Sans MS", 54F, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CByte(0))
        Label6.ForeColor = Color.White
        Label6.ImageAlign = ContentAlignment.MiddleLeft
        Label6.Location = New Point(201, 13)
        Label6.Name = "Label6"
        Label6.Size = New Size(1158, 132)
        Label6.TabIndex = 36
        Label6.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' Panel3
        ' 
        Panel3.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Panel3.BackColor = Color.Black
        Panel3.Controls.Add(Label28)
        Panel3.Controls.Add(Label23)
        Panel3.Controls.Add(Label22)
        Panel3.Controls.Add(PictureBox3)
        Panel3.Controls.Add(Label8)
        Panel3.Controls.Add(Label7)
        Panel3.Location = New Point(2, 656)
        Panel3.Name = "Panel3"
        Panel3.Size = New Size(1463, 244)
        Panel3.TabIndex = 3
        ' 
        ' Label28
        ' 
        Label28.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom
        Label28.BackColor = Color.Black
        Label28.Font = New Font("Microsoft Sans Serif", 28.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label28.ForeColor = Color.White
        Label28.Location = New Point(1044, 18)
        Label28.Name = "Label28"
        Label28.Size = New Size(395, 204)
        Label28.TabIndex = 35
        Label28.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label23
        ' 
        Label23.Anchor = AnchorStyles.None
        Label23.AutoSize = True
        Label23.BackColor = Color.Black
        Label23.Font = New Font("Segoe UI Light", 36F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label23.ForeColor = Color.Yellow
        Label23.Location = New Point(912, 87)
        Label23.Name = "Label23"
        Label23.Size = New Size(66, 81)
        Label23.TabIndex = 34
        Label23.Text = "0"
        ' 
        ' Label22
        ' 
        Label22.Anchor = AnchorStyles.None
        Label22.AutoSize = True
        Label22.BackColor = Color.Black
        Label22.Font = New Font("Segoe UI", 100.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label22.ForeColor = Color.Yellow
        Label22.Location = New Point(448, 7)
        Label22.Name = "Label22"
        Label22.Size = New Size(493, 222)
        Label22.TabIndex = 33
        Label22.Text = "00:00"
        Label22.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' PictureBox3
        ' 
        PictureBox3.BackColor = Color.Black
        PictureBox3.BackgroundImageLayout = ImageLayout.None
        PictureBox3.Location = New Point(276, 58)
        PictureBox3.Margin = New Padding(3, 2, 3, 2)
        PictureBox3.Name = "PictureBox3"
        PictureBox3.Size = New Size(177, 156)
        PictureBox3.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox3.TabIndex = 32
        PictureBox3.TabStop = False
        ' 
        ' Label8
        ' 
        Label8.BackColor = Color.Black
        Label8.Font = New Font("Segoe UI Light", 36F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label8.ForeColor = Color.Yellow
        Label8.Location = New Point(15, 109)
        Label8.Name = "Label8"
        Label8.Size = New Size(233, 105)
        Label8.TabIndex = 7
        Label8.Text = "1"
        Label8.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label7
        ' 
        Label7.AutoSize = True
        Label7.BackColor = Color.Black
        Label7.Font = New Font("Segoe UI", 36F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label7.ForeColor = Color.Yellow
        Label7.Location = New Point(16, 36)
        Label7.Name = "Label7"
        Label7.Size = New Size(233, 81)
        Label7.TabIndex = 6
        Label7.Text = "TATAMI"
        ' 
        ' Panel4
        ' 
        Panel4.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Panel4.BackColor = Color.FromArgb(CByte(30), CByte(30), CByte(30))
        Panel4.Controls.Add(Label1)
        Panel4.Location = New Point(3, 3)
        Panel4.Name = "Panel4"
        Panel4.Size = New Size(2379, 48)
        Panel4.TabIndex = 2
        ' 
        ' Label1
        ' 
        Label1.Font = New Font("Yu Gothic UI Semibold", 24F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label1.ForeColor = SystemColors.Control
        Label1.Location = New Point(19, 0)
        Label1.Name = "Label1"
        Label1.Size = New Size(1332, 48)
        Label1.TabIndex = 0
        Label1.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Panel5
        ' 
        Panel5.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Panel5.BackColor = Color.Black
        Panel5.Controls.Add(Panel4)
        Panel5.Controls.Add(Panel1)
        Panel5.Controls.Add(Panel2)
        Panel5.Controls.Add(Panel3)
        Panel5.Location = New Point(-6, -4)
        Panel5.Name = "Panel5"
        Panel5.Size = New Size(1465, 916)
        Panel5.TabIndex = 4
        ' 
        ' TimerFlash10
        ' 
        TimerFlash10.Interval = 500
        ' 
        ' Form10
        ' 
        AutoScaleDimensions = New SizeF(8F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(1447, 911)
        Controls.Add(Panel5)
        FormBorderStyle = FormBorderStyle.None
        Name = "Form10"
        Text = "Form10"
        Panel1.ResumeLayout(False)
        Panel1.PerformLayout()
        Panel6.ResumeLayout(False)
        Panel6.PerformLayout()
        CType(PictureBox2, ComponentModel.ISupportInitialize).EndInit()
        Panel2.ResumeLayout(False)
        Panel2.PerformLayout()
        Panel7.ResumeLayout(False)
        Panel7.PerformLayout()
        CType(PictureBox1, ComponentModel.ISupportInitialize).EndInit()
        Panel3.ResumeLayout(False)
        Panel3.PerformLayout()
        CType(PictureBox3, ComponentModel.ISupportInitialize).EndInit()
        Panel4.ResumeLayout(False)
        Panel5.ResumeLayout(False)
        ResumeLayout(False)
    End Sub

End Class
