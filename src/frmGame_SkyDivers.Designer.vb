<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGame_SkyDivers
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents lblLevel4Right As System.Windows.Forms.Label
    Friend WithEvents lblLevel2Right As System.Windows.Forms.Label
    Friend WithEvents lblLevel1Right As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblLevel4Wrong As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents picSky As System.Windows.Forms.PictureBox
    Friend WithEvents tmrFly As System.Windows.Forms.Timer
    Friend WithEvents picDiverParachute As System.Windows.Forms.PictureBox
    Friend WithEvents picDiver As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents tmrSpawnDiver As System.Windows.Forms.Timer
    Friend WithEvents cmdStartGame As System.Windows.Forms.Button
    Friend WithEvents lblLevel3Wrong As System.Windows.Forms.Label
    Friend WithEvents cmdStop As System.Windows.Forms.Button
    Friend WithEvents ElapsedTime As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblTotalDives As System.Windows.Forms.Label
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblTopScores_NoScores As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents picTopScoreHoriz3 As System.Windows.Forms.PictureBox
    Friend WithEvents lblSuccessfulDives As System.Windows.Forms.Label
    Friend WithEvents picTopScoreHoriz2 As System.Windows.Forms.PictureBox
    Friend WithEvents picTopScoreHoriz1 As System.Windows.Forms.PictureBox
    Friend WithEvents picTopScoreVert As System.Windows.Forms.PictureBox
    Friend WithEvents lblProfileTitle As System.Windows.Forms.Label
    Friend WithEvents lblPercentTitle As System.Windows.Forms.Label
    Friend WithEvents lblTopScore3_Profile As System.Windows.Forms.Label
    Friend WithEvents lblTopScore3_Percent As System.Windows.Forms.Label
    Friend WithEvents lblTopScore2_Profile As System.Windows.Forms.Label
    Friend WithEvents lblTopScore2_Percent As System.Windows.Forms.Label
    Friend WithEvents lblTopScore1_Percent As System.Windows.Forms.Label
    Friend WithEvents lblTopScore1_Profile As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblTotalRight As System.Windows.Forms.Label
    Friend WithEvents lblTotalWrong As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblTotalPercent As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents picLogo As System.Windows.Forms.PictureBox
    Friend WithEvents lblLevelBlink As System.Windows.Forms.Label
    Friend WithEvents tmrBlinkLevel As System.Windows.Forms.Timer
    Friend WithEvents tmrBetweenLevels As System.Windows.Forms.Timer
    Friend WithEvents rtfCurrentWord As System.Windows.Forms.RichTextBox
    Friend WithEvents txtEntry As System.Windows.Forms.TextBox
    Friend WithEvents picLevel1_Current As System.Windows.Forms.PictureBox
    Friend WithEvents picLevel2_Current As System.Windows.Forms.PictureBox
    Friend WithEvents picLevel3_Current As System.Windows.Forms.PictureBox
    Friend WithEvents picLevel4_Current As System.Windows.Forms.PictureBox
    Friend WithEvents picLevel1_Pending As System.Windows.Forms.PictureBox
    Friend WithEvents picLevel2_Pending As System.Windows.Forms.PictureBox
    Friend WithEvents picLevel3_Pending As System.Windows.Forms.PictureBox
    Friend WithEvents picLevel4_Pending As System.Windows.Forms.PictureBox
    Friend WithEvents picLevel4_Finished As System.Windows.Forms.PictureBox
    Friend WithEvents picLevel3_Finished As System.Windows.Forms.PictureBox
    Friend WithEvents picLevel2_Finished As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents picLevel1_Finished As System.Windows.Forms.PictureBox
    Friend WithEvents lblFailedDives As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents lblLevel2Wrong As System.Windows.Forms.Label
    Friend WithEvents lblLevel1Wrong As System.Windows.Forms.Label
    Friend WithEvents lblLevel4Percent As System.Windows.Forms.Label
    Friend WithEvents lblLevel3Percent As System.Windows.Forms.Label
    Friend WithEvents lblLevel2Percent As System.Windows.Forms.Label
    Friend WithEvents lblLevel1Percent As System.Windows.Forms.Label
    Friend WithEvents lblLevel3Right As System.Windows.Forms.Label
    Friend WithEvents picCorrect As System.Windows.Forms.PictureBox
    Friend WithEvents picIncorrect As System.Windows.Forms.PictureBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmGame_SkyDivers))
        Me.picSky = New System.Windows.Forms.PictureBox
        Me.tmrFly = New System.Windows.Forms.Timer(Me.components)
        Me.picDiverParachute = New System.Windows.Forms.PictureBox
        Me.picDiver = New System.Windows.Forms.PictureBox
        Me.tmrSpawnDiver = New System.Windows.Forms.Timer(Me.components)
        Me.cmdStartGame = New System.Windows.Forms.Button
        Me.cmdStop = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.picLevel1_Current = New System.Windows.Forms.PictureBox
        Me.picLevel2_Current = New System.Windows.Forms.PictureBox
        Me.picLevel4_Current = New System.Windows.Forms.PictureBox
        Me.picLevel3_Current = New System.Windows.Forms.PictureBox
        Me.picLevel2_Finished = New System.Windows.Forms.PictureBox
        Me.picLevel3_Finished = New System.Windows.Forms.PictureBox
        Me.picLevel1_Finished = New System.Windows.Forms.PictureBox
        Me.picLevel4_Finished = New System.Windows.Forms.PictureBox
        Me.picLevel4_Pending = New System.Windows.Forms.PictureBox
        Me.picLevel2_Pending = New System.Windows.Forms.PictureBox
        Me.picLevel1_Pending = New System.Windows.Forms.PictureBox
        Me.picLevel3_Pending = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.rtfCurrentWord = New System.Windows.Forms.RichTextBox
        Me.lblLevelBlink = New System.Windows.Forms.Label
        Me.ElapsedTime = New System.Windows.Forms.Timer(Me.components)
        Me.lblTotalDives = New System.Windows.Forms.Label
        Me.picCorrect = New System.Windows.Forms.PictureBox
        Me.lblSuccessfulDives = New System.Windows.Forms.Label
        Me.picIncorrect = New System.Windows.Forms.PictureBox
        Me.lblFailedDives = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblLevel4Percent = New System.Windows.Forms.Label
        Me.lblLevel3Percent = New System.Windows.Forms.Label
        Me.lblLevel2Percent = New System.Windows.Forms.Label
        Me.lblLevel1Percent = New System.Windows.Forms.Label
        Me.lblLevel4Wrong = New System.Windows.Forms.Label
        Me.lblLevel3Wrong = New System.Windows.Forms.Label
        Me.lblLevel2Wrong = New System.Windows.Forms.Label
        Me.lblLevel1Wrong = New System.Windows.Forms.Label
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblLevel4Right = New System.Windows.Forms.Label
        Me.lblLevel3Right = New System.Windows.Forms.Label
        Me.lblLevel2Right = New System.Windows.Forms.Label
        Me.lblLevel1Right = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblTotalPercent = New System.Windows.Forms.Label
        Me.lblTotalWrong = New System.Windows.Forms.Label
        Me.lblTotalRight = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtEntry = New System.Windows.Forms.TextBox
        Me.tmrBetweenLevels = New System.Windows.Forms.Timer(Me.components)
        Me.tmrBlinkLevel = New System.Windows.Forms.Timer(Me.components)
        Me.picLogo = New System.Windows.Forms.PictureBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.lblTopScores_NoScores = New System.Windows.Forms.Label
        Me.picTopScoreHoriz3 = New System.Windows.Forms.PictureBox
        Me.picTopScoreHoriz2 = New System.Windows.Forms.PictureBox
        Me.picTopScoreHoriz1 = New System.Windows.Forms.PictureBox
        Me.picTopScoreVert = New System.Windows.Forms.PictureBox
        Me.lblTopScore3_Percent = New System.Windows.Forms.Label
        Me.lblTopScore3_Profile = New System.Windows.Forms.Label
        Me.lblTopScore2_Percent = New System.Windows.Forms.Label
        Me.lblTopScore2_Profile = New System.Windows.Forms.Label
        Me.lblPercentTitle = New System.Windows.Forms.Label
        Me.lblProfileTitle = New System.Windows.Forms.Label
        Me.lblTopScore1_Percent = New System.Windows.Forms.Label
        Me.lblTopScore1_Profile = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'picSky
        '
        Me.picSky.BackgroundImage = CType(resources.GetObject("picSky.BackgroundImage"), System.Drawing.Image)
        Me.picSky.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picSky.Image = CType(resources.GetObject("picSky.Image"), System.Drawing.Image)
        Me.picSky.Location = New System.Drawing.Point(6, 23)
        Me.picSky.Name = "picSky"
        Me.picSky.Size = New System.Drawing.Size(500, 375)
        Me.picSky.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picSky.TabIndex = 0
        Me.picSky.TabStop = False
        '
        'tmrFly
        '
        Me.tmrFly.Interval = 10
        '
        'picDiverParachute
        '
        Me.picDiverParachute.BackgroundImage = CType(resources.GetObject("picDiverParachute.BackgroundImage"), System.Drawing.Image)
        Me.picDiverParachute.Image = CType(resources.GetObject("picDiverParachute.Image"), System.Drawing.Image)
        Me.picDiverParachute.Location = New System.Drawing.Point(490, 422)
        Me.picDiverParachute.Name = "picDiverParachute"
        Me.picDiverParachute.Size = New System.Drawing.Size(25, 49)
        Me.picDiverParachute.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picDiverParachute.TabIndex = 1
        Me.picDiverParachute.TabStop = False
        Me.picDiverParachute.Visible = False
        '
        'picDiver
        '
        Me.picDiver.BackgroundImage = CType(resources.GetObject("picDiver.BackgroundImage"), System.Drawing.Image)
        Me.picDiver.Image = CType(resources.GetObject("picDiver.Image"), System.Drawing.Image)
        Me.picDiver.Location = New System.Drawing.Point(456, 450)
        Me.picDiver.Name = "picDiver"
        Me.picDiver.Size = New System.Drawing.Size(36, 18)
        Me.picDiver.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picDiver.TabIndex = 2
        Me.picDiver.TabStop = False
        Me.picDiver.Visible = False
        '
        'tmrSpawnDiver
        '
        Me.tmrSpawnDiver.Interval = 3000
        '
        'cmdStartGame
        '
        Me.cmdStartGame.Image = CType(resources.GetObject("cmdStartGame.Image"), System.Drawing.Image)
        Me.cmdStartGame.Location = New System.Drawing.Point(517, 369)
        Me.cmdStartGame.Name = "cmdStartGame"
        Me.cmdStartGame.Size = New System.Drawing.Size(58, 37)
        Me.cmdStartGame.TabIndex = 113
        '
        'cmdStop
        '
        Me.cmdStop.Enabled = False
        Me.cmdStop.Image = CType(resources.GetObject("cmdStop.Image"), System.Drawing.Image)
        Me.cmdStop.Location = New System.Drawing.Point(583, 369)
        Me.cmdStop.Name = "cmdStop"
        Me.cmdStop.Size = New System.Drawing.Size(58, 37)
        Me.cmdStop.TabIndex = 114
        '
        'cmdClose
        '
        Me.cmdClose.Image = CType(resources.GetObject("cmdClose.Image"), System.Drawing.Image)
        Me.cmdClose.Location = New System.Drawing.Point(518, 432)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(122, 30)
        Me.cmdClose.TabIndex = 115
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.picLevel1_Current)
        Me.Panel1.Controls.Add(Me.picLevel2_Current)
        Me.Panel1.Controls.Add(Me.picLevel4_Current)
        Me.Panel1.Controls.Add(Me.picLevel3_Current)
        Me.Panel1.Controls.Add(Me.picLevel2_Finished)
        Me.Panel1.Controls.Add(Me.picLevel3_Finished)
        Me.Panel1.Controls.Add(Me.picLevel1_Finished)
        Me.Panel1.Controls.Add(Me.picLevel4_Finished)
        Me.Panel1.Controls.Add(Me.picLevel4_Pending)
        Me.Panel1.Controls.Add(Me.picLevel2_Pending)
        Me.Panel1.Controls.Add(Me.picLevel1_Pending)
        Me.Panel1.Controls.Add(Me.picLevel3_Pending)
        Me.Panel1.Location = New System.Drawing.Point(512, 86)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(134, 38)
        Me.Panel1.TabIndex = 117
        '
        'picLevel1_Current
        '
        Me.picLevel1_Current.Image = CType(resources.GetObject("picLevel1_Current.Image"), System.Drawing.Image)
        Me.picLevel1_Current.Location = New System.Drawing.Point(2, 7)
        Me.picLevel1_Current.Name = "picLevel1_Current"
        Me.picLevel1_Current.Size = New System.Drawing.Size(23, 23)
        Me.picLevel1_Current.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picLevel1_Current.TabIndex = 166
        Me.picLevel1_Current.TabStop = False
        '
        'picLevel2_Current
        '
        Me.picLevel2_Current.Image = CType(resources.GetObject("picLevel2_Current.Image"), System.Drawing.Image)
        Me.picLevel2_Current.Location = New System.Drawing.Point(35, 7)
        Me.picLevel2_Current.Name = "picLevel2_Current"
        Me.picLevel2_Current.Size = New System.Drawing.Size(23, 23)
        Me.picLevel2_Current.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picLevel2_Current.TabIndex = 167
        Me.picLevel2_Current.TabStop = False
        '
        'picLevel4_Current
        '
        Me.picLevel4_Current.Image = CType(resources.GetObject("picLevel4_Current.Image"), System.Drawing.Image)
        Me.picLevel4_Current.Location = New System.Drawing.Point(101, 7)
        Me.picLevel4_Current.Name = "picLevel4_Current"
        Me.picLevel4_Current.Size = New System.Drawing.Size(23, 23)
        Me.picLevel4_Current.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picLevel4_Current.TabIndex = 169
        Me.picLevel4_Current.TabStop = False
        '
        'picLevel3_Current
        '
        Me.picLevel3_Current.Image = CType(resources.GetObject("picLevel3_Current.Image"), System.Drawing.Image)
        Me.picLevel3_Current.Location = New System.Drawing.Point(68, 7)
        Me.picLevel3_Current.Name = "picLevel3_Current"
        Me.picLevel3_Current.Size = New System.Drawing.Size(23, 23)
        Me.picLevel3_Current.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picLevel3_Current.TabIndex = 168
        Me.picLevel3_Current.TabStop = False
        '
        'picLevel2_Finished
        '
        Me.picLevel2_Finished.Image = CType(resources.GetObject("picLevel2_Finished.Image"), System.Drawing.Image)
        Me.picLevel2_Finished.Location = New System.Drawing.Point(35, 7)
        Me.picLevel2_Finished.Name = "picLevel2_Finished"
        Me.picLevel2_Finished.Size = New System.Drawing.Size(23, 23)
        Me.picLevel2_Finished.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picLevel2_Finished.TabIndex = 159
        Me.picLevel2_Finished.TabStop = False
        '
        'picLevel3_Finished
        '
        Me.picLevel3_Finished.Image = CType(resources.GetObject("picLevel3_Finished.Image"), System.Drawing.Image)
        Me.picLevel3_Finished.Location = New System.Drawing.Point(68, 7)
        Me.picLevel3_Finished.Name = "picLevel3_Finished"
        Me.picLevel3_Finished.Size = New System.Drawing.Size(23, 23)
        Me.picLevel3_Finished.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picLevel3_Finished.TabIndex = 160
        Me.picLevel3_Finished.TabStop = False
        '
        'picLevel1_Finished
        '
        Me.picLevel1_Finished.Image = CType(resources.GetObject("picLevel1_Finished.Image"), System.Drawing.Image)
        Me.picLevel1_Finished.Location = New System.Drawing.Point(2, 7)
        Me.picLevel1_Finished.Name = "picLevel1_Finished"
        Me.picLevel1_Finished.Size = New System.Drawing.Size(23, 23)
        Me.picLevel1_Finished.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picLevel1_Finished.TabIndex = 158
        Me.picLevel1_Finished.TabStop = False
        '
        'picLevel4_Finished
        '
        Me.picLevel4_Finished.Image = CType(resources.GetObject("picLevel4_Finished.Image"), System.Drawing.Image)
        Me.picLevel4_Finished.Location = New System.Drawing.Point(101, 7)
        Me.picLevel4_Finished.Name = "picLevel4_Finished"
        Me.picLevel4_Finished.Size = New System.Drawing.Size(23, 23)
        Me.picLevel4_Finished.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picLevel4_Finished.TabIndex = 161
        Me.picLevel4_Finished.TabStop = False
        '
        'picLevel4_Pending
        '
        Me.picLevel4_Pending.Image = CType(resources.GetObject("picLevel4_Pending.Image"), System.Drawing.Image)
        Me.picLevel4_Pending.Location = New System.Drawing.Point(101, 7)
        Me.picLevel4_Pending.Name = "picLevel4_Pending"
        Me.picLevel4_Pending.Size = New System.Drawing.Size(23, 23)
        Me.picLevel4_Pending.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picLevel4_Pending.TabIndex = 165
        Me.picLevel4_Pending.TabStop = False
        '
        'picLevel2_Pending
        '
        Me.picLevel2_Pending.Image = CType(resources.GetObject("picLevel2_Pending.Image"), System.Drawing.Image)
        Me.picLevel2_Pending.Location = New System.Drawing.Point(35, 7)
        Me.picLevel2_Pending.Name = "picLevel2_Pending"
        Me.picLevel2_Pending.Size = New System.Drawing.Size(23, 23)
        Me.picLevel2_Pending.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picLevel2_Pending.TabIndex = 163
        Me.picLevel2_Pending.TabStop = False
        '
        'picLevel1_Pending
        '
        Me.picLevel1_Pending.Image = CType(resources.GetObject("picLevel1_Pending.Image"), System.Drawing.Image)
        Me.picLevel1_Pending.Location = New System.Drawing.Point(2, 7)
        Me.picLevel1_Pending.Name = "picLevel1_Pending"
        Me.picLevel1_Pending.Size = New System.Drawing.Size(23, 23)
        Me.picLevel1_Pending.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picLevel1_Pending.TabIndex = 162
        Me.picLevel1_Pending.TabStop = False
        '
        'picLevel3_Pending
        '
        Me.picLevel3_Pending.Image = CType(resources.GetObject("picLevel3_Pending.Image"), System.Drawing.Image)
        Me.picLevel3_Pending.Location = New System.Drawing.Point(68, 7)
        Me.picLevel3_Pending.Name = "picLevel3_Pending"
        Me.picLevel3_Pending.Size = New System.Drawing.Size(23, 23)
        Me.picLevel3_Pending.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picLevel3_Pending.TabIndex = 164
        Me.picLevel3_Pending.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(40, Byte), CType(40, Byte), CType(40, Byte))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(512, 68)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(134, 20)
        Me.Label1.TabIndex = 140
        Me.Label1.Text = "Level"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(40, Byte), CType(40, Byte), CType(40, Byte))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(230, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 399)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(500, 20)
        Me.Label2.TabIndex = 141
        Me.Label2.Text = "Type the word below to activate the sky divers parachute"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(130, Byte), CType(130, Byte), CType(130, Byte))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.rtfCurrentWord)
        Me.Panel2.Location = New System.Drawing.Point(6, 419)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(500, 44)
        Me.Panel2.TabIndex = 142
        '
        'rtfCurrentWord
        '
        Me.rtfCurrentWord.BackColor = System.Drawing.Color.FromArgb(CType(130, Byte), CType(130, Byte), CType(130, Byte))
        Me.rtfCurrentWord.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtfCurrentWord.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtfCurrentWord.ForeColor = System.Drawing.Color.Black
        Me.rtfCurrentWord.Location = New System.Drawing.Point(6, 3)
        Me.rtfCurrentWord.Multiline = False
        Me.rtfCurrentWord.Name = "rtfCurrentWord"
        Me.rtfCurrentWord.ReadOnly = True
        Me.rtfCurrentWord.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtfCurrentWord.Size = New System.Drawing.Size(488, 37)
        Me.rtfCurrentWord.TabIndex = 0
        Me.rtfCurrentWord.Text = ""
        Me.rtfCurrentWord.WordWrap = False
        '
        'lblLevelBlink
        '
        Me.lblLevelBlink.BackColor = System.Drawing.Color.AliceBlue
        Me.lblLevelBlink.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLevelBlink.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevelBlink.Location = New System.Drawing.Point(124, 136)
        Me.lblLevelBlink.Name = "lblLevelBlink"
        Me.lblLevelBlink.Size = New System.Drawing.Size(257, 30)
        Me.lblLevelBlink.TabIndex = 1
        Me.lblLevelBlink.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ElapsedTime
        '
        Me.ElapsedTime.Interval = 1000
        '
        'lblTotalDives
        '
        Me.lblTotalDives.BackColor = System.Drawing.Color.FromArgb(CType(98, Byte), CType(98, Byte), CType(98, Byte))
        Me.lblTotalDives.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalDives.ForeColor = System.Drawing.Color.White
        Me.lblTotalDives.Location = New System.Drawing.Point(7, 6)
        Me.lblTotalDives.Name = "lblTotalDives"
        Me.lblTotalDives.Size = New System.Drawing.Size(157, 17)
        Me.lblTotalDives.TabIndex = 147
        Me.lblTotalDives.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picCorrect
        '
        Me.picCorrect.Image = CType(resources.GetObject("picCorrect.Image"), System.Drawing.Image)
        Me.picCorrect.Location = New System.Drawing.Point(172, 6)
        Me.picCorrect.Name = "picCorrect"
        Me.picCorrect.Size = New System.Drawing.Size(30, 15)
        Me.picCorrect.TabIndex = 149
        Me.picCorrect.TabStop = False
        '
        'lblSuccessfulDives
        '
        Me.lblSuccessfulDives.BackColor = System.Drawing.Color.FromArgb(CType(65, Byte), CType(65, Byte), CType(65, Byte))
        Me.lblSuccessfulDives.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSuccessfulDives.ForeColor = System.Drawing.Color.White
        Me.lblSuccessfulDives.Image = CType(resources.GetObject("lblSuccessfulDives.Image"), System.Drawing.Image)
        Me.lblSuccessfulDives.Location = New System.Drawing.Point(192, 6)
        Me.lblSuccessfulDives.Name = "lblSuccessfulDives"
        Me.lblSuccessfulDives.Size = New System.Drawing.Size(33, 16)
        Me.lblSuccessfulDives.TabIndex = 150
        Me.lblSuccessfulDives.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picIncorrect
        '
        Me.picIncorrect.BackgroundImage = CType(resources.GetObject("picIncorrect.BackgroundImage"), System.Drawing.Image)
        Me.picIncorrect.Image = CType(resources.GetObject("picIncorrect.Image"), System.Drawing.Image)
        Me.picIncorrect.Location = New System.Drawing.Point(234, 6)
        Me.picIncorrect.Name = "picIncorrect"
        Me.picIncorrect.Size = New System.Drawing.Size(30, 16)
        Me.picIncorrect.TabIndex = 151
        Me.picIncorrect.TabStop = False
        '
        'lblFailedDives
        '
        Me.lblFailedDives.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFailedDives.ForeColor = System.Drawing.Color.White
        Me.lblFailedDives.Image = CType(resources.GetObject("lblFailedDives.Image"), System.Drawing.Image)
        Me.lblFailedDives.Location = New System.Drawing.Point(256, 6)
        Me.lblFailedDives.Name = "lblFailedDives"
        Me.lblFailedDives.Size = New System.Drawing.Size(34, 16)
        Me.lblFailedDives.TabIndex = 152
        Me.lblFailedDives.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(98, Byte), CType(98, Byte), CType(98, Byte))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Image = CType(resources.GetObject("Label7.Image"), System.Drawing.Image)
        Me.Label7.Location = New System.Drawing.Point(6, 4)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(500, 20)
        Me.Label7.TabIndex = 153
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.PictureBox1)
        Me.Panel3.Controls.Add(Me.lblLevel4Percent)
        Me.Panel3.Controls.Add(Me.lblLevel3Percent)
        Me.Panel3.Controls.Add(Me.lblLevel2Percent)
        Me.Panel3.Controls.Add(Me.lblLevel1Percent)
        Me.Panel3.Controls.Add(Me.lblLevel4Wrong)
        Me.Panel3.Controls.Add(Me.lblLevel3Wrong)
        Me.Panel3.Controls.Add(Me.lblLevel2Wrong)
        Me.Panel3.Controls.Add(Me.lblLevel1Wrong)
        Me.Panel3.Controls.Add(Me.PictureBox10)
        Me.Panel3.Controls.Add(Me.PictureBox9)
        Me.Panel3.Controls.Add(Me.PictureBox11)
        Me.Panel3.Controls.Add(Me.PictureBox8)
        Me.Panel3.Controls.Add(Me.PictureBox7)
        Me.Panel3.Controls.Add(Me.PictureBox6)
        Me.Panel3.Controls.Add(Me.PictureBox5)
        Me.Panel3.Controls.Add(Me.PictureBox4)
        Me.Panel3.Controls.Add(Me.PictureBox3)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.lblLevel4Right)
        Me.Panel3.Controls.Add(Me.lblLevel3Right)
        Me.Panel3.Controls.Add(Me.lblLevel2Right)
        Me.Panel3.Controls.Add(Me.lblLevel1Right)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.lblTotalPercent)
        Me.Panel3.Controls.Add(Me.lblTotalWrong)
        Me.Panel3.Controls.Add(Me.lblTotalRight)
        Me.Panel3.Location = New System.Drawing.Point(512, 147)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(134, 118)
        Me.Panel3.TabIndex = 154
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(2, 97)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 1)
        Me.PictureBox1.TabIndex = 181
        Me.PictureBox1.TabStop = False
        '
        'lblLevel4Percent
        '
        Me.lblLevel4Percent.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel4Percent.Location = New System.Drawing.Point(104, 80)
        Me.lblLevel4Percent.Name = "lblLevel4Percent"
        Me.lblLevel4Percent.Size = New System.Drawing.Size(24, 16)
        Me.lblLevel4Percent.TabIndex = 176
        Me.lblLevel4Percent.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLevel3Percent
        '
        Me.lblLevel3Percent.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel3Percent.Location = New System.Drawing.Point(104, 60)
        Me.lblLevel3Percent.Name = "lblLevel3Percent"
        Me.lblLevel3Percent.Size = New System.Drawing.Size(24, 16)
        Me.lblLevel3Percent.TabIndex = 175
        Me.lblLevel3Percent.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLevel2Percent
        '
        Me.lblLevel2Percent.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel2Percent.Location = New System.Drawing.Point(104, 40)
        Me.lblLevel2Percent.Name = "lblLevel2Percent"
        Me.lblLevel2Percent.Size = New System.Drawing.Size(24, 16)
        Me.lblLevel2Percent.TabIndex = 174
        Me.lblLevel2Percent.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLevel1Percent
        '
        Me.lblLevel1Percent.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel1Percent.Location = New System.Drawing.Point(104, 20)
        Me.lblLevel1Percent.Name = "lblLevel1Percent"
        Me.lblLevel1Percent.Size = New System.Drawing.Size(24, 16)
        Me.lblLevel1Percent.TabIndex = 173
        Me.lblLevel1Percent.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLevel4Wrong
        '
        Me.lblLevel4Wrong.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel4Wrong.Location = New System.Drawing.Point(76, 80)
        Me.lblLevel4Wrong.Name = "lblLevel4Wrong"
        Me.lblLevel4Wrong.Size = New System.Drawing.Size(24, 16)
        Me.lblLevel4Wrong.TabIndex = 172
        Me.lblLevel4Wrong.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLevel3Wrong
        '
        Me.lblLevel3Wrong.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel3Wrong.Location = New System.Drawing.Point(76, 60)
        Me.lblLevel3Wrong.Name = "lblLevel3Wrong"
        Me.lblLevel3Wrong.Size = New System.Drawing.Size(24, 16)
        Me.lblLevel3Wrong.TabIndex = 171
        Me.lblLevel3Wrong.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLevel2Wrong
        '
        Me.lblLevel2Wrong.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel2Wrong.Location = New System.Drawing.Point(76, 40)
        Me.lblLevel2Wrong.Name = "lblLevel2Wrong"
        Me.lblLevel2Wrong.Size = New System.Drawing.Size(24, 16)
        Me.lblLevel2Wrong.TabIndex = 170
        Me.lblLevel2Wrong.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLevel1Wrong
        '
        Me.lblLevel1Wrong.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel1Wrong.Location = New System.Drawing.Point(76, 20)
        Me.lblLevel1Wrong.Name = "lblLevel1Wrong"
        Me.lblLevel1Wrong.Size = New System.Drawing.Size(24, 16)
        Me.lblLevel1Wrong.TabIndex = 169
        Me.lblLevel1Wrong.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox10
        '
        Me.PictureBox10.BackgroundImage = CType(resources.GetObject("PictureBox10.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(2, 37)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(128, 1)
        Me.PictureBox10.TabIndex = 165
        Me.PictureBox10.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackgroundImage = CType(resources.GetObject("PictureBox9.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(2, 57)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(128, 1)
        Me.PictureBox9.TabIndex = 164
        Me.PictureBox9.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackgroundImage = CType(resources.GetObject("PictureBox11.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(2, 77)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(128, 1)
        Me.PictureBox11.TabIndex = 163
        Me.PictureBox11.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImage = CType(resources.GetObject("PictureBox8.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(2, 19)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(128, 1)
        Me.PictureBox8.TabIndex = 160
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImage = CType(resources.GetObject("PictureBox7.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(101, 2)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(1, 110)
        Me.PictureBox7.TabIndex = 156
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = CType(resources.GetObject("PictureBox6.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(47, 2)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(1, 110)
        Me.PictureBox6.TabIndex = 154
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = CType(resources.GetObject("PictureBox5.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(73, 2)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(1, 110)
        Me.PictureBox5.TabIndex = 153
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(77, 2)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(18, 15)
        Me.PictureBox4.TabIndex = 152
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(51, 1)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(18, 17)
        Me.PictureBox3.TabIndex = 150
        Me.PictureBox3.TabStop = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(104, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 16)
        Me.Label5.TabIndex = 155
        Me.Label5.Text = "%"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLevel4Right
        '
        Me.lblLevel4Right.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel4Right.Location = New System.Drawing.Point(50, 80)
        Me.lblLevel4Right.Name = "lblLevel4Right"
        Me.lblLevel4Right.Size = New System.Drawing.Size(21, 16)
        Me.lblLevel4Right.TabIndex = 168
        Me.lblLevel4Right.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLevel3Right
        '
        Me.lblLevel3Right.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel3Right.Location = New System.Drawing.Point(50, 60)
        Me.lblLevel3Right.Name = "lblLevel3Right"
        Me.lblLevel3Right.Size = New System.Drawing.Size(21, 16)
        Me.lblLevel3Right.TabIndex = 167
        Me.lblLevel3Right.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLevel2Right
        '
        Me.lblLevel2Right.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel2Right.Location = New System.Drawing.Point(50, 40)
        Me.lblLevel2Right.Name = "lblLevel2Right"
        Me.lblLevel2Right.Size = New System.Drawing.Size(21, 16)
        Me.lblLevel2Right.TabIndex = 166
        Me.lblLevel2Right.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLevel1Right
        '
        Me.lblLevel1Right.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel1Right.Location = New System.Drawing.Point(50, 20)
        Me.lblLevel1Right.Name = "lblLevel1Right"
        Me.lblLevel1Right.Size = New System.Drawing.Size(21, 16)
        Me.lblLevel1Right.TabIndex = 157
        Me.lblLevel1Right.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Maroon
        Me.Label13.Location = New System.Drawing.Point(2, 99)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(44, 16)
        Me.Label13.TabIndex = 177
        Me.Label13.Text = "Total"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(2, 80)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(44, 16)
        Me.Label9.TabIndex = 159
        Me.Label9.Text = "Level 4"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(2, 60)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(44, 16)
        Me.Label8.TabIndex = 158
        Me.Label8.Text = "Level 3"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(2, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(44, 16)
        Me.Label6.TabIndex = 157
        Me.Label6.Text = "Level 2"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(2, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 16)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Level 1"
        '
        'lblTotalPercent
        '
        Me.lblTotalPercent.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalPercent.ForeColor = System.Drawing.Color.Maroon
        Me.lblTotalPercent.Location = New System.Drawing.Point(104, 99)
        Me.lblTotalPercent.Name = "lblTotalPercent"
        Me.lblTotalPercent.Size = New System.Drawing.Size(24, 16)
        Me.lblTotalPercent.TabIndex = 180
        Me.lblTotalPercent.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotalWrong
        '
        Me.lblTotalWrong.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalWrong.ForeColor = System.Drawing.Color.Maroon
        Me.lblTotalWrong.Location = New System.Drawing.Point(76, 99)
        Me.lblTotalWrong.Name = "lblTotalWrong"
        Me.lblTotalWrong.Size = New System.Drawing.Size(24, 16)
        Me.lblTotalWrong.TabIndex = 179
        Me.lblTotalWrong.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotalRight
        '
        Me.lblTotalRight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalRight.ForeColor = System.Drawing.Color.Maroon
        Me.lblTotalRight.Location = New System.Drawing.Point(50, 99)
        Me.lblTotalRight.Name = "lblTotalRight"
        Me.lblTotalRight.Size = New System.Drawing.Size(24, 16)
        Me.lblTotalRight.TabIndex = 178
        Me.lblTotalRight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(40, Byte), CType(40, Byte), CType(40, Byte))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(512, 129)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(134, 20)
        Me.Label3.TabIndex = 155
        Me.Label3.Text = "Statistics"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtEntry
        '
        Me.txtEntry.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEntry.Location = New System.Drawing.Point(380, 422)
        Me.txtEntry.Name = "txtEntry"
        Me.txtEntry.Size = New System.Drawing.Size(120, 20)
        Me.txtEntry.TabIndex = 159
        Me.txtEntry.Text = ""
        '
        'tmrBetweenLevels
        '
        Me.tmrBetweenLevels.Interval = 1000
        '
        'picLogo
        '
        Me.picLogo.BackColor = System.Drawing.Color.White
        Me.picLogo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picLogo.Image = CType(resources.GetObject("picLogo.Image"), System.Drawing.Image)
        Me.picLogo.Location = New System.Drawing.Point(512, 4)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(134, 57)
        Me.picLogo.TabIndex = 160
        Me.picLogo.TabStop = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(40, Byte), CType(40, Byte), CType(40, Byte))
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(512, 270)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(134, 20)
        Me.Label10.TabIndex = 161
        Me.Label10.Text = "Top Scores"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.lblTopScores_NoScores)
        Me.Panel4.Controls.Add(Me.picTopScoreHoriz3)
        Me.Panel4.Controls.Add(Me.picTopScoreHoriz2)
        Me.Panel4.Controls.Add(Me.picTopScoreHoriz1)
        Me.Panel4.Controls.Add(Me.picTopScoreVert)
        Me.Panel4.Controls.Add(Me.lblTopScore3_Percent)
        Me.Panel4.Controls.Add(Me.lblTopScore3_Profile)
        Me.Panel4.Controls.Add(Me.lblTopScore2_Percent)
        Me.Panel4.Controls.Add(Me.lblTopScore2_Profile)
        Me.Panel4.Controls.Add(Me.lblPercentTitle)
        Me.Panel4.Controls.Add(Me.lblProfileTitle)
        Me.Panel4.Controls.Add(Me.lblTopScore1_Percent)
        Me.Panel4.Controls.Add(Me.lblTopScore1_Profile)
        Me.Panel4.Location = New System.Drawing.Point(512, 289)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(134, 69)
        Me.Panel4.TabIndex = 162
        '
        'lblTopScores_NoScores
        '
        Me.lblTopScores_NoScores.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopScores_NoScores.Location = New System.Drawing.Point(30, 26)
        Me.lblTopScores_NoScores.Name = "lblTopScores_NoScores"
        Me.lblTopScores_NoScores.Size = New System.Drawing.Size(76, 16)
        Me.lblTopScores_NoScores.TabIndex = 163
        Me.lblTopScores_NoScores.Text = "No Scores"
        '
        'picTopScoreHoriz3
        '
        Me.picTopScoreHoriz3.BackgroundImage = CType(resources.GetObject("picTopScoreHoriz3.BackgroundImage"), System.Drawing.Image)
        Me.picTopScoreHoriz3.Image = CType(resources.GetObject("picTopScoreHoriz3.Image"), System.Drawing.Image)
        Me.picTopScoreHoriz3.Location = New System.Drawing.Point(6, 48)
        Me.picTopScoreHoriz3.Name = "picTopScoreHoriz3"
        Me.picTopScoreHoriz3.Size = New System.Drawing.Size(120, 1)
        Me.picTopScoreHoriz3.TabIndex = 184
        Me.picTopScoreHoriz3.TabStop = False
        '
        'picTopScoreHoriz2
        '
        Me.picTopScoreHoriz2.BackgroundImage = CType(resources.GetObject("picTopScoreHoriz2.BackgroundImage"), System.Drawing.Image)
        Me.picTopScoreHoriz2.Image = CType(resources.GetObject("picTopScoreHoriz2.Image"), System.Drawing.Image)
        Me.picTopScoreHoriz2.Location = New System.Drawing.Point(6, 34)
        Me.picTopScoreHoriz2.Name = "picTopScoreHoriz2"
        Me.picTopScoreHoriz2.Size = New System.Drawing.Size(120, 1)
        Me.picTopScoreHoriz2.TabIndex = 183
        Me.picTopScoreHoriz2.TabStop = False
        '
        'picTopScoreHoriz1
        '
        Me.picTopScoreHoriz1.BackgroundImage = CType(resources.GetObject("picTopScoreHoriz1.BackgroundImage"), System.Drawing.Image)
        Me.picTopScoreHoriz1.Image = CType(resources.GetObject("picTopScoreHoriz1.Image"), System.Drawing.Image)
        Me.picTopScoreHoriz1.Location = New System.Drawing.Point(6, 18)
        Me.picTopScoreHoriz1.Name = "picTopScoreHoriz1"
        Me.picTopScoreHoriz1.Size = New System.Drawing.Size(120, 1)
        Me.picTopScoreHoriz1.TabIndex = 182
        Me.picTopScoreHoriz1.TabStop = False
        '
        'picTopScoreVert
        '
        Me.picTopScoreVert.BackgroundImage = CType(resources.GetObject("picTopScoreVert.BackgroundImage"), System.Drawing.Image)
        Me.picTopScoreVert.Image = CType(resources.GetObject("picTopScoreVert.Image"), System.Drawing.Image)
        Me.picTopScoreVert.Location = New System.Drawing.Point(88, 4)
        Me.picTopScoreVert.Name = "picTopScoreVert"
        Me.picTopScoreVert.Size = New System.Drawing.Size(1, 59)
        Me.picTopScoreVert.TabIndex = 163
        Me.picTopScoreVert.TabStop = False
        '
        'lblTopScore3_Percent
        '
        Me.lblTopScore3_Percent.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopScore3_Percent.Location = New System.Drawing.Point(96, 50)
        Me.lblTopScore3_Percent.Name = "lblTopScore3_Percent"
        Me.lblTopScore3_Percent.Size = New System.Drawing.Size(24, 13)
        Me.lblTopScore3_Percent.TabIndex = 162
        Me.lblTopScore3_Percent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTopScore3_Profile
        '
        Me.lblTopScore3_Profile.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopScore3_Profile.Location = New System.Drawing.Point(9, 50)
        Me.lblTopScore3_Profile.Name = "lblTopScore3_Profile"
        Me.lblTopScore3_Profile.Size = New System.Drawing.Size(71, 13)
        Me.lblTopScore3_Profile.TabIndex = 161
        '
        'lblTopScore2_Percent
        '
        Me.lblTopScore2_Percent.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopScore2_Percent.Location = New System.Drawing.Point(96, 35)
        Me.lblTopScore2_Percent.Name = "lblTopScore2_Percent"
        Me.lblTopScore2_Percent.Size = New System.Drawing.Size(24, 13)
        Me.lblTopScore2_Percent.TabIndex = 160
        Me.lblTopScore2_Percent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTopScore2_Profile
        '
        Me.lblTopScore2_Profile.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopScore2_Profile.Location = New System.Drawing.Point(9, 35)
        Me.lblTopScore2_Profile.Name = "lblTopScore2_Profile"
        Me.lblTopScore2_Profile.Size = New System.Drawing.Size(71, 13)
        Me.lblTopScore2_Profile.TabIndex = 159
        '
        'lblPercentTitle
        '
        Me.lblPercentTitle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentTitle.ForeColor = System.Drawing.Color.Maroon
        Me.lblPercentTitle.Location = New System.Drawing.Point(96, 3)
        Me.lblPercentTitle.Name = "lblPercentTitle"
        Me.lblPercentTitle.Size = New System.Drawing.Size(24, 15)
        Me.lblPercentTitle.TabIndex = 158
        Me.lblPercentTitle.Text = "%"
        Me.lblPercentTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProfileTitle
        '
        Me.lblProfileTitle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfileTitle.ForeColor = System.Drawing.Color.Maroon
        Me.lblProfileTitle.Location = New System.Drawing.Point(9, 3)
        Me.lblProfileTitle.Name = "lblProfileTitle"
        Me.lblProfileTitle.Size = New System.Drawing.Size(71, 15)
        Me.lblProfileTitle.TabIndex = 157
        Me.lblProfileTitle.Text = "Profile"
        '
        'lblTopScore1_Percent
        '
        Me.lblTopScore1_Percent.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopScore1_Percent.Location = New System.Drawing.Point(96, 20)
        Me.lblTopScore1_Percent.Name = "lblTopScore1_Percent"
        Me.lblTopScore1_Percent.Size = New System.Drawing.Size(24, 13)
        Me.lblTopScore1_Percent.TabIndex = 156
        Me.lblTopScore1_Percent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTopScore1_Profile
        '
        Me.lblTopScore1_Profile.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopScore1_Profile.Location = New System.Drawing.Point(9, 20)
        Me.lblTopScore1_Profile.Name = "lblTopScore1_Profile"
        Me.lblTopScore1_Profile.Size = New System.Drawing.Size(71, 13)
        Me.lblTopScore1_Profile.TabIndex = 1
        '
        'frmGame_SkyDivers
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(652, 468)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.picLogo)
        Me.Controls.Add(Me.lblTotalDives)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.lblFailedDives)
        Me.Controls.Add(Me.picIncorrect)
        Me.Controls.Add(Me.lblSuccessfulDives)
        Me.Controls.Add(Me.picCorrect)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdStop)
        Me.Controls.Add(Me.cmdStartGame)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtEntry)
        Me.Controls.Add(Me.picSky)
        Me.Controls.Add(Me.lblLevelBlink)
        Me.Controls.Add(Me.picDiverParachute)
        Me.Controls.Add(Me.picDiver)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmGame_SkyDivers"
        Me.Text = "Sky Diver"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
