Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmGame))
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblYellow = New System.Windows.Forms.Label
        Me.lblDark = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtBestOfSets = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtBestOfLegs = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtScoreToThrow = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblPlayerThrown = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuQuit = New System.Windows.Forms.MenuItem
        Me.mnuAbout = New System.Windows.Forms.MenuItem
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtPlayer1 = New System.Windows.Forms.TextBox
        Me.txtPlayer2 = New System.Windows.Forms.TextBox
        Me.txtRemainPlayer1 = New System.Windows.Forms.TextBox
        Me.txtRemainPlayer2 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtLegsWonPlayer1 = New System.Windows.Forms.TextBox
        Me.txtLegsWonPlayer2 = New System.Windows.Forms.TextBox
        Me.txtSetsWonPlayer1 = New System.Windows.Forms.TextBox
        Me.txtSetsWonPlayer2 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtAveragePlayer1 = New System.Windows.Forms.TextBox
        Me.lstPlayer1 = New System.Windows.Forms.ListBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtAveragePlayer2 = New System.Windows.Forms.TextBox
        Me.lstPlayer2 = New System.Windows.Forms.ListBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.cmdAddScore = New System.Windows.Forms.Button
        Me.txtCurScore = New System.Windows.Forms.TextBox
        Me.lblHelp = New System.Windows.Forms.Label
        Me.picDartBoard = New System.Windows.Forms.PictureBox
        Me.img = New System.Windows.Forms.PictureBox
        Me.lblDart1Score = New System.Windows.Forms.Label
        Me.lblDart2Score = New System.Windows.Forms.Label
        Me.lblDart3Score = New System.Windows.Forms.Label
        Me.cmdMissedDart = New System.Windows.Forms.Button
        Me.lblUndoDart1 = New System.Windows.Forms.Label
        Me.lblUndoDart2 = New System.Windows.Forms.Label
        Me.lblUndoDart3 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.picDart1 = New System.Windows.Forms.PictureBox
        Me.picDart2 = New System.Windows.Forms.PictureBox
        Me.picDart3 = New System.Windows.Forms.PictureBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.cmdResetGame = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(440, 200)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(184, 24)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Score for"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblYellow
        '
        Me.lblYellow.BackColor = System.Drawing.Color.Gray
        Me.lblYellow.Location = New System.Drawing.Point(520, 488)
        Me.lblYellow.Name = "lblYellow"
        Me.lblYellow.Size = New System.Drawing.Size(48, 32)
        Me.lblYellow.TabIndex = 15
        Me.lblYellow.Text = "Label5"
        Me.lblYellow.Visible = False
        '
        'lblDark
        '
        Me.lblDark.BackColor = System.Drawing.Color.Gray
        Me.lblDark.Location = New System.Drawing.Point(576, 488)
        Me.lblDark.Name = "lblDark"
        Me.lblDark.Size = New System.Drawing.Size(48, 32)
        Me.lblDark.TabIndex = 16
        Me.lblDark.Text = "Label6"
        Me.lblDark.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtBestOfSets)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtBestOfLegs)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtScoreToThrow)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(440, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(184, 136)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Gamesettings"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(128, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 24)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Sets"
        '
        'txtBestOfSets
        '
        Me.txtBestOfSets.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBestOfSets.Location = New System.Drawing.Point(88, 96)
        Me.txtBestOfSets.Name = "txtBestOfSets"
        Me.txtBestOfSets.Size = New System.Drawing.Size(32, 26)
        Me.txtBestOfSets.TabIndex = 5
        Me.txtBestOfSets.Text = "3"
        Me.txtBestOfSets.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(24, 96)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 24)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "Best of"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(128, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 24)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "legs"
        '
        'txtBestOfLegs
        '
        Me.txtBestOfLegs.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBestOfLegs.Location = New System.Drawing.Point(88, 64)
        Me.txtBestOfLegs.Name = "txtBestOfLegs"
        Me.txtBestOfLegs.Size = New System.Drawing.Size(32, 26)
        Me.txtBestOfLegs.TabIndex = 4
        Me.txtBestOfLegs.Text = "3"
        Me.txtBestOfLegs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 24)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Best of"
        '
        'txtScoreToThrow
        '
        Me.txtScoreToThrow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScoreToThrow.Location = New System.Drawing.Point(88, 27)
        Me.txtScoreToThrow.Name = "txtScoreToThrow"
        Me.txtScoreToThrow.Size = New System.Drawing.Size(64, 27)
        Me.txtScoreToThrow.TabIndex = 3
        Me.txtScoreToThrow.Text = "501"
        Me.txtScoreToThrow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Game"
        '
        'lblPlayerThrown
        '
        Me.lblPlayerThrown.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.lblPlayerThrown.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlayerThrown.ForeColor = System.Drawing.Color.Red
        Me.lblPlayerThrown.Location = New System.Drawing.Point(440, 224)
        Me.lblPlayerThrown.Name = "lblPlayerThrown"
        Me.lblPlayerThrown.Size = New System.Drawing.Size(184, 24)
        Me.lblPlayerThrown.TabIndex = 21
        Me.lblPlayerThrown.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuQuit, Me.mnuAbout})
        '
        'mnuQuit
        '
        Me.mnuQuit.Index = 0
        Me.mnuQuit.Text = "Quit"
        '
        'mnuAbout
        '
        Me.mnuAbout.Index = 1
        Me.mnuAbout.Text = "About"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(176, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(88, 24)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "SCORE"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtPlayer1
        '
        Me.txtPlayer1.BackColor = System.Drawing.Color.Gray
        Me.txtPlayer1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlayer1.ForeColor = System.Drawing.Color.Black
        Me.txtPlayer1.Location = New System.Drawing.Point(16, 16)
        Me.txtPlayer1.Name = "txtPlayer1"
        Me.txtPlayer1.Size = New System.Drawing.Size(152, 30)
        Me.txtPlayer1.TabIndex = 0
        Me.txtPlayer1.Text = "Name player 1"
        Me.txtPlayer1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPlayer2
        '
        Me.txtPlayer2.BackColor = System.Drawing.Color.Gray
        Me.txtPlayer2.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlayer2.ForeColor = System.Drawing.Color.Black
        Me.txtPlayer2.Location = New System.Drawing.Point(264, 16)
        Me.txtPlayer2.Name = "txtPlayer2"
        Me.txtPlayer2.Size = New System.Drawing.Size(152, 30)
        Me.txtPlayer2.TabIndex = 1
        Me.txtPlayer2.Text = "Name player 2"
        Me.txtPlayer2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRemainPlayer1
        '
        Me.txtRemainPlayer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRemainPlayer1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRemainPlayer1.ForeColor = System.Drawing.Color.Red
        Me.txtRemainPlayer1.Location = New System.Drawing.Point(56, 64)
        Me.txtRemainPlayer1.Name = "txtRemainPlayer1"
        Me.txtRemainPlayer1.ReadOnly = True
        Me.txtRemainPlayer1.Size = New System.Drawing.Size(72, 33)
        Me.txtRemainPlayer1.TabIndex = 28
        Me.txtRemainPlayer1.TabStop = False
        Me.txtRemainPlayer1.Text = "0"
        Me.txtRemainPlayer1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRemainPlayer2
        '
        Me.txtRemainPlayer2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRemainPlayer2.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRemainPlayer2.ForeColor = System.Drawing.Color.Red
        Me.txtRemainPlayer2.Location = New System.Drawing.Point(304, 64)
        Me.txtRemainPlayer2.Name = "txtRemainPlayer2"
        Me.txtRemainPlayer2.ReadOnly = True
        Me.txtRemainPlayer2.Size = New System.Drawing.Size(72, 33)
        Me.txtRemainPlayer2.TabIndex = 29
        Me.txtRemainPlayer2.TabStop = False
        Me.txtRemainPlayer2.Text = "0"
        Me.txtRemainPlayer2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(184, 120)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 24)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "LEGS"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtLegsWonPlayer1
        '
        Me.txtLegsWonPlayer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLegsWonPlayer1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLegsWonPlayer1.ForeColor = System.Drawing.Color.Red
        Me.txtLegsWonPlayer1.Location = New System.Drawing.Point(56, 120)
        Me.txtLegsWonPlayer1.Name = "txtLegsWonPlayer1"
        Me.txtLegsWonPlayer1.ReadOnly = True
        Me.txtLegsWonPlayer1.Size = New System.Drawing.Size(72, 27)
        Me.txtLegsWonPlayer1.TabIndex = 31
        Me.txtLegsWonPlayer1.TabStop = False
        Me.txtLegsWonPlayer1.Text = "0"
        Me.txtLegsWonPlayer1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLegsWonPlayer2
        '
        Me.txtLegsWonPlayer2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLegsWonPlayer2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLegsWonPlayer2.ForeColor = System.Drawing.Color.Red
        Me.txtLegsWonPlayer2.Location = New System.Drawing.Point(304, 120)
        Me.txtLegsWonPlayer2.Name = "txtLegsWonPlayer2"
        Me.txtLegsWonPlayer2.ReadOnly = True
        Me.txtLegsWonPlayer2.Size = New System.Drawing.Size(72, 27)
        Me.txtLegsWonPlayer2.TabIndex = 32
        Me.txtLegsWonPlayer2.TabStop = False
        Me.txtLegsWonPlayer2.Text = "0"
        Me.txtLegsWonPlayer2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSetsWonPlayer1
        '
        Me.txtSetsWonPlayer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSetsWonPlayer1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSetsWonPlayer1.ForeColor = System.Drawing.Color.Red
        Me.txtSetsWonPlayer1.Location = New System.Drawing.Point(56, 176)
        Me.txtSetsWonPlayer1.Name = "txtSetsWonPlayer1"
        Me.txtSetsWonPlayer1.ReadOnly = True
        Me.txtSetsWonPlayer1.Size = New System.Drawing.Size(72, 27)
        Me.txtSetsWonPlayer1.TabIndex = 34
        Me.txtSetsWonPlayer1.TabStop = False
        Me.txtSetsWonPlayer1.Text = "0"
        Me.txtSetsWonPlayer1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSetsWonPlayer2
        '
        Me.txtSetsWonPlayer2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSetsWonPlayer2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSetsWonPlayer2.ForeColor = System.Drawing.Color.Red
        Me.txtSetsWonPlayer2.Location = New System.Drawing.Point(304, 176)
        Me.txtSetsWonPlayer2.Name = "txtSetsWonPlayer2"
        Me.txtSetsWonPlayer2.ReadOnly = True
        Me.txtSetsWonPlayer2.Size = New System.Drawing.Size(72, 27)
        Me.txtSetsWonPlayer2.TabIndex = 35
        Me.txtSetsWonPlayer2.TabStop = False
        Me.txtSetsWonPlayer2.Text = "0"
        Me.txtSetsWonPlayer2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(184, 176)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 24)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "SETS"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Red
        Me.Label14.Location = New System.Drawing.Point(16, 216)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(408, 1)
        Me.Label14.TabIndex = 36
        Me.Label14.Text = "Label14"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(0, 544)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 40)
        Me.Label7.TabIndex = 39
        Me.Label7.Text = "Average 3 darts"
        '
        'txtAveragePlayer1
        '
        Me.txtAveragePlayer1.BackColor = System.Drawing.Color.Gray
        Me.txtAveragePlayer1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAveragePlayer1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAveragePlayer1.ForeColor = System.Drawing.Color.Black
        Me.txtAveragePlayer1.Location = New System.Drawing.Point(56, 552)
        Me.txtAveragePlayer1.Name = "txtAveragePlayer1"
        Me.txtAveragePlayer1.ReadOnly = True
        Me.txtAveragePlayer1.Size = New System.Drawing.Size(72, 16)
        Me.txtAveragePlayer1.TabIndex = 37
        Me.txtAveragePlayer1.TabStop = False
        Me.txtAveragePlayer1.Text = "0"
        Me.txtAveragePlayer1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lstPlayer1
        '
        Me.lstPlayer1.BackColor = System.Drawing.Color.Gray
        Me.lstPlayer1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstPlayer1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPlayer1.ForeColor = System.Drawing.Color.Black
        Me.lstPlayer1.ItemHeight = 16
        Me.lstPlayer1.Location = New System.Drawing.Point(72, 248)
        Me.lstPlayer1.Name = "lstPlayer1"
        Me.lstPlayer1.Size = New System.Drawing.Size(48, 272)
        Me.lstPlayer1.TabIndex = 38
        Me.lstPlayer1.TabStop = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(240, 544)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 40)
        Me.Label8.TabIndex = 42
        Me.Label8.Text = "Average 3 darts"
        '
        'txtAveragePlayer2
        '
        Me.txtAveragePlayer2.BackColor = System.Drawing.Color.Gray
        Me.txtAveragePlayer2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAveragePlayer2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAveragePlayer2.ForeColor = System.Drawing.Color.Black
        Me.txtAveragePlayer2.Location = New System.Drawing.Point(304, 552)
        Me.txtAveragePlayer2.Name = "txtAveragePlayer2"
        Me.txtAveragePlayer2.ReadOnly = True
        Me.txtAveragePlayer2.Size = New System.Drawing.Size(72, 16)
        Me.txtAveragePlayer2.TabIndex = 40
        Me.txtAveragePlayer2.TabStop = False
        Me.txtAveragePlayer2.Text = "0"
        Me.txtAveragePlayer2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lstPlayer2
        '
        Me.lstPlayer2.BackColor = System.Drawing.Color.Gray
        Me.lstPlayer2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstPlayer2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPlayer2.ForeColor = System.Drawing.Color.Black
        Me.lstPlayer2.ItemHeight = 16
        Me.lstPlayer2.Location = New System.Drawing.Point(320, 248)
        Me.lstPlayer2.Name = "lstPlayer2"
        Me.lstPlayer2.Size = New System.Drawing.Size(48, 272)
        Me.lstPlayer2.TabIndex = 41
        Me.lstPlayer2.TabStop = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(424, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(1, 576)
        Me.Label5.TabIndex = 43
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
        Me.Panel1.Controls.Add(Me.cmdAddScore)
        Me.Panel1.Controls.Add(Me.txtCurScore)
        Me.Panel1.Location = New System.Drawing.Point(440, 248)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(184, 88)
        Me.Panel1.TabIndex = 5
        '
        'cmdAddScore
        '
        Me.cmdAddScore.BackColor = System.Drawing.Color.Yellow
        Me.cmdAddScore.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAddScore.Location = New System.Drawing.Point(56, 56)
        Me.cmdAddScore.Name = "cmdAddScore"
        Me.cmdAddScore.Size = New System.Drawing.Size(72, 24)
        Me.cmdAddScore.TabIndex = 8
        Me.cmdAddScore.Text = "OK"
        '
        'txtCurScore
        '
        Me.txtCurScore.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCurScore.ForeColor = System.Drawing.Color.Red
        Me.txtCurScore.Location = New System.Drawing.Point(56, 16)
        Me.txtCurScore.MaxLength = 3
        Me.txtCurScore.Name = "txtCurScore"
        Me.txtCurScore.ReadOnly = True
        Me.txtCurScore.Size = New System.Drawing.Size(72, 27)
        Me.txtCurScore.TabIndex = 7
        Me.txtCurScore.Text = "0"
        Me.txtCurScore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblHelp
        '
        Me.lblHelp.ForeColor = System.Drawing.Color.White
        Me.lblHelp.Location = New System.Drawing.Point(448, 352)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(176, 184)
        Me.lblHelp.TabIndex = 44
        '
        'picDartBoard
        '
        Me.picDartBoard.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picDartBoard.Image = CType(resources.GetObject("picDartBoard.Image"), System.Drawing.Image)
        Me.picDartBoard.Location = New System.Drawing.Point(632, 0)
        Me.picDartBoard.Name = "picDartBoard"
        Me.picDartBoard.Size = New System.Drawing.Size(600, 600)
        Me.picDartBoard.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picDartBoard.TabIndex = 45
        Me.picDartBoard.TabStop = False
        '
        'img
        '
        Me.img.Image = CType(resources.GetObject("img.Image"), System.Drawing.Image)
        Me.img.Location = New System.Drawing.Point(184, 224)
        Me.img.Name = "img"
        Me.img.Size = New System.Drawing.Size(72, 72)
        Me.img.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img.TabIndex = 46
        Me.img.TabStop = False
        '
        'lblDart1Score
        '
        Me.lblDart1Score.BackColor = System.Drawing.Color.White
        Me.lblDart1Score.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDart1Score.ForeColor = System.Drawing.Color.Blue
        Me.lblDart1Score.Location = New System.Drawing.Point(664, 8)
        Me.lblDart1Score.Name = "lblDart1Score"
        Me.lblDart1Score.Size = New System.Drawing.Size(24, 16)
        Me.lblDart1Score.TabIndex = 50
        Me.lblDart1Score.Text = "0"
        Me.lblDart1Score.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDart1Score.Visible = False
        '
        'lblDart2Score
        '
        Me.lblDart2Score.BackColor = System.Drawing.Color.White
        Me.lblDart2Score.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDart2Score.ForeColor = System.Drawing.Color.Blue
        Me.lblDart2Score.Location = New System.Drawing.Point(664, 40)
        Me.lblDart2Score.Name = "lblDart2Score"
        Me.lblDart2Score.Size = New System.Drawing.Size(24, 16)
        Me.lblDart2Score.TabIndex = 51
        Me.lblDart2Score.Text = "0"
        Me.lblDart2Score.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDart2Score.Visible = False
        '
        'lblDart3Score
        '
        Me.lblDart3Score.BackColor = System.Drawing.Color.White
        Me.lblDart3Score.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDart3Score.ForeColor = System.Drawing.Color.Blue
        Me.lblDart3Score.Location = New System.Drawing.Point(664, 72)
        Me.lblDart3Score.Name = "lblDart3Score"
        Me.lblDart3Score.Size = New System.Drawing.Size(24, 16)
        Me.lblDart3Score.TabIndex = 52
        Me.lblDart3Score.Text = "0"
        Me.lblDart3Score.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDart3Score.Visible = False
        '
        'cmdMissedDart
        '
        Me.cmdMissedDart.BackColor = System.Drawing.Color.Red
        Me.cmdMissedDart.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMissedDart.Location = New System.Drawing.Point(640, 544)
        Me.cmdMissedDart.Name = "cmdMissedDart"
        Me.cmdMissedDart.Size = New System.Drawing.Size(128, 48)
        Me.cmdMissedDart.TabIndex = 9
        Me.cmdMissedDart.Text = "Click here for missed dart"
        '
        'lblUndoDart1
        '
        Me.lblUndoDart1.BackColor = System.Drawing.Color.White
        Me.lblUndoDart1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUndoDart1.ForeColor = System.Drawing.Color.DarkGray
        Me.lblUndoDart1.Location = New System.Drawing.Point(688, 8)
        Me.lblUndoDart1.Name = "lblUndoDart1"
        Me.lblUndoDart1.Size = New System.Drawing.Size(40, 16)
        Me.lblUndoDart1.TabIndex = 54
        Me.lblUndoDart1.Text = "Undo"
        Me.lblUndoDart1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblUndoDart1.Visible = False
        '
        'lblUndoDart2
        '
        Me.lblUndoDart2.BackColor = System.Drawing.Color.White
        Me.lblUndoDart2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUndoDart2.ForeColor = System.Drawing.Color.DarkGray
        Me.lblUndoDart2.Location = New System.Drawing.Point(688, 40)
        Me.lblUndoDart2.Name = "lblUndoDart2"
        Me.lblUndoDart2.Size = New System.Drawing.Size(40, 16)
        Me.lblUndoDart2.TabIndex = 55
        Me.lblUndoDart2.Text = "Undo"
        Me.lblUndoDart2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblUndoDart2.Visible = False
        '
        'lblUndoDart3
        '
        Me.lblUndoDart3.BackColor = System.Drawing.Color.White
        Me.lblUndoDart3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUndoDart3.ForeColor = System.Drawing.Color.DarkGray
        Me.lblUndoDart3.Location = New System.Drawing.Point(688, 72)
        Me.lblUndoDart3.Name = "lblUndoDart3"
        Me.lblUndoDart3.Size = New System.Drawing.Size(40, 16)
        Me.lblUndoDart3.TabIndex = 56
        Me.lblUndoDart3.Text = "Undo"
        Me.lblUndoDart3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblUndoDart3.Visible = False
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(64, 224)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 16)
        Me.Label15.TabIndex = 60
        Me.Label15.Text = "History"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(312, 224)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 16)
        Me.Label16.TabIndex = 61
        Me.Label16.Text = "History"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picDart1
        '
        Me.picDart1.Image = CType(resources.GetObject("picDart1.Image"), System.Drawing.Image)
        Me.picDart1.Location = New System.Drawing.Point(632, 0)
        Me.picDart1.Name = "picDart1"
        Me.picDart1.Size = New System.Drawing.Size(32, 32)
        Me.picDart1.TabIndex = 62
        Me.picDart1.TabStop = False
        Me.picDart1.Visible = False
        '
        'picDart2
        '
        Me.picDart2.Image = CType(resources.GetObject("picDart2.Image"), System.Drawing.Image)
        Me.picDart2.Location = New System.Drawing.Point(632, 32)
        Me.picDart2.Name = "picDart2"
        Me.picDart2.Size = New System.Drawing.Size(32, 32)
        Me.picDart2.TabIndex = 63
        Me.picDart2.TabStop = False
        Me.picDart2.Visible = False
        '
        'picDart3
        '
        Me.picDart3.Image = CType(resources.GetObject("picDart3.Image"), System.Drawing.Image)
        Me.picDart3.Location = New System.Drawing.Point(632, 64)
        Me.picDart3.Name = "picDart3"
        Me.picDart3.Size = New System.Drawing.Size(32, 32)
        Me.picDart3.TabIndex = 64
        Me.picDart3.TabStop = False
        Me.picDart3.Visible = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(1096, 552)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(128, 16)
        Me.Label10.TabIndex = 66
        Me.Label10.Text = "Created by Alex Sample"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LinkLabel1
        '
        Me.LinkLabel1.BackColor = System.Drawing.Color.White
        Me.LinkLabel1.Location = New System.Drawing.Point(1056, 576)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(168, 16)
        Me.LinkLabel1.TabIndex = 67
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://www.dartsapp.example"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdResetGame
        '
        Me.cmdResetGame.BackColor = System.Drawing.Color.DimGray
        Me.cmdResetGame.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdResetGame.Location = New System.Drawing.Point(440, 152)
        Me.cmdResetGame.Name = "cmdResetGame"
        Me.cmdResetGame.Size = New System.Drawing.Size(184, 24)
        Me.cmdResetGame.TabIndex = 6
        Me.cmdResetGame.Text = "Start new game"
        '
        'frmGame
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(1229, 597)
        Me.Controls.Add(Me.cmdResetGame)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.picDart3)
        Me.Controls.Add(Me.picDart2)
        Me.Controls.Add(Me.picDart1)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.lblUndoDart3)
        Me.Controls.Add(Me.lblUndoDart2)
        Me.Controls.Add(Me.lblUndoDart1)
        Me.Controls.Add(Me.cmdMissedDart)
        Me.Controls.Add(Me.lblDart3Score)
        Me.Controls.Add(Me.lblDart2Score)
        Me.Controls.Add(Me.lblDart1Score)
        Me.Controls.Add(Me.img)
        Me.Controls.Add(Me.picDartBoard)
        Me.Controls.Add(Me.lblHelp)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtAveragePlayer2)
        Me.Controls.Add(Me.lstPlayer2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtAveragePlayer1)
        Me.Controls.Add(Me.lstPlayer1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtSetsWonPlayer1)
        Me.Controls.Add(Me.txtSetsWonPlayer2)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtLegsWonPlayer1)
        Me.Controls.Add(Me.txtLegsWonPlayer2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtRemainPlayer2)
        Me.Controls.Add(Me.txtRemainPlayer1)
        Me.Controls.Add(Me.txtPlayer2)
        Me.Controls.Add(Me.txtPlayer1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lblPlayerThrown)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lblDark)
        Me.Controls.Add(Me.lblYellow)
        Me.Controls.Add(Me.Label4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "frmGame"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Game On"
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
