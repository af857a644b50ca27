Partial Public Class frmRandomKeyLesson
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents gbKeyboard As System.Windows.Forms.GroupBox
    Friend WithEvents l220 As System.Windows.Forms.Label
    Friend WithEvents l17a As System.Windows.Forms.Label
    Friend WithEvents l18a As System.Windows.Forms.Label
    Friend WithEvents l17 As System.Windows.Forms.Label
    Friend WithEvents l32 As System.Windows.Forms.Label
    Friend WithEvents l18 As System.Windows.Forms.Label
    Friend WithEvents l16a As System.Windows.Forms.Label
    Friend WithEvents l191 As System.Windows.Forms.Label
    Friend WithEvents l16 As System.Windows.Forms.Label
    Friend WithEvents l190 As System.Windows.Forms.Label
    Friend WithEvents l188 As System.Windows.Forms.Label
    Friend WithEvents l77 As System.Windows.Forms.Label
    Friend WithEvents l78 As System.Windows.Forms.Label
    Friend WithEvents l66 As System.Windows.Forms.Label
    Friend WithEvents l86 As System.Windows.Forms.Label
    Friend WithEvents l67 As System.Windows.Forms.Label
    Friend WithEvents l88 As System.Windows.Forms.Label
    Friend WithEvents l90 As System.Windows.Forms.Label
    Friend WithEvents l187 As System.Windows.Forms.Label
    Friend WithEvents l189 As System.Windows.Forms.Label
    Friend WithEvents l48 As System.Windows.Forms.Label
    Friend WithEvents l192 As System.Windows.Forms.Label
    Friend WithEvents l57 As System.Windows.Forms.Label
    Friend WithEvents l56 As System.Windows.Forms.Label
    Friend WithEvents l55 As System.Windows.Forms.Label
    Friend WithEvents l54 As System.Windows.Forms.Label
    Friend WithEvents l53 As System.Windows.Forms.Label
    Friend WithEvents l52 As System.Windows.Forms.Label
    Friend WithEvents l51 As System.Windows.Forms.Label
    Friend WithEvents l50 As System.Windows.Forms.Label
    Friend WithEvents l49 As System.Windows.Forms.Label
    Friend WithEvents l13 As System.Windows.Forms.Label
    Friend WithEvents l222 As System.Windows.Forms.Label
    Friend WithEvents l186 As System.Windows.Forms.Label
    Friend WithEvents l20 As System.Windows.Forms.Label
    Friend WithEvents l76 As System.Windows.Forms.Label
    Friend WithEvents l75 As System.Windows.Forms.Label
    Friend WithEvents l74 As System.Windows.Forms.Label
    Friend WithEvents l72 As System.Windows.Forms.Label
    Friend WithEvents l71 As System.Windows.Forms.Label
    Friend WithEvents l70 As System.Windows.Forms.Label
    Friend WithEvents l68 As System.Windows.Forms.Label
    Friend WithEvents l83 As System.Windows.Forms.Label
    Friend WithEvents l65 As System.Windows.Forms.Label
    Friend WithEvents l221 As System.Windows.Forms.Label
    Friend WithEvents l219 As System.Windows.Forms.Label
    Friend WithEvents l80 As System.Windows.Forms.Label
    Friend WithEvents l9 As System.Windows.Forms.Label
    Friend WithEvents l79 As System.Windows.Forms.Label
    Friend WithEvents l73 As System.Windows.Forms.Label
    Friend WithEvents l85 As System.Windows.Forms.Label
    Friend WithEvents l89 As System.Windows.Forms.Label
    Friend WithEvents l84 As System.Windows.Forms.Label
    Friend WithEvents l82 As System.Windows.Forms.Label
    Friend WithEvents l69 As System.Windows.Forms.Label
    Friend WithEvents l87 As System.Windows.Forms.Label
    Friend WithEvents l81 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents picCorrect As System.Windows.Forms.PictureBox
    Friend WithEvents picIncorrect As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents lblTotalTime As System.Windows.Forms.Label
    Friend WithEvents lblPercentageIncorrect As System.Windows.Forms.Label
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblPercentageCorrect As System.Windows.Forms.Label
    Friend WithEvents lblIncorrect As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblCorrect As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label

	
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmRandomKeyLesson))
        Me.tbRandomKey = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.picIncorrect = New System.Windows.Forms.PictureBox
        Me.picCorrect = New System.Windows.Forms.PictureBox
        Me.lblStatus = New System.Windows.Forms.Label
        Me.gbKeyboard = New System.Windows.Forms.GroupBox
        Me.l220 = New System.Windows.Forms.Label
        Me.l17a = New System.Windows.Forms.Label
        Me.l18a = New System.Windows.Forms.Label
        Me.l17 = New System.Windows.Forms.Label
        Me.l32 = New System.Windows.Forms.Label
        Me.l18 = New System.Windows.Forms.Label
        Me.l16a = New System.Windows.Forms.Label
        Me.l191 = New System.Windows.Forms.Label
        Me.l16 = New System.Windows.Forms.Label
        Me.l190 = New System.Windows.Forms.Label
        Me.l188 = New System.Windows.Forms.Label
        Me.l77 = New System.Windows.Forms.Label
        Me.l78 = New System.Windows.Forms.Label
        Me.l66 = New System.Windows.Forms.Label
        Me.l86 = New System.Windows.Forms.Label
        Me.l67 = New System.Windows.Forms.Label
        Me.l88 = New System.Windows.Forms.Label
        Me.l90 = New System.Windows.Forms.Label
        Me.l187 = New System.Windows.Forms.Label
        Me.l189 = New System.Windows.Forms.Label
        Me.l48 = New System.Windows.Forms.Label
        Me.l192 = New System.Windows.Forms.Label
        Me.l57 = New System.Windows.Forms.Label
        Me.l56 = New System.Windows.Forms.Label
        Me.l55 = New System.Windows.Forms.Label
        Me.l54 = New System.Windows.Forms.Label
        Me.l53 = New System.Windows.Forms.Label
        Me.l52 = New System.Windows.Forms.Label
        Me.l51 = New System.Windows.Forms.Label
        Me.l50 = New System.Windows.Forms.Label
        Me.l49 = New System.Windows.Forms.Label
        Me.l13 = New System.Windows.Forms.Label
        Me.l222 = New System.Windows.Forms.Label
        Me.l186 = New System.Windows.Forms.Label
        Me.l20 = New System.Windows.Forms.Label
        Me.l76 = New System.Windows.Forms.Label
        Me.l75 = New System.Windows.Forms.Label
        Me.l74 = New System.Windows.Forms.Label
        Me.l72 = New System.Windows.Forms.Label
        Me.l71 = New System.Windows.Forms.Label
        Me.l70 = New System.Windows.Forms.Label
        Me.l68 = New System.Windows.Forms.Label
        Me.l83 = New System.Windows.Forms.Label
        Me.l65 = New System.Windows.Forms.Label
        Me.l221 = New System.Windows.Forms.Label
        Me.l219 = New System.Windows.Forms.Label
        Me.l80 = New System.Windows.Forms.Label
        Me.l9 = New System.Windows.Forms.Label
        Me.l79 = New System.Windows.Forms.Label
        Me.l73 = New System.Windows.Forms.Label
        Me.l85 = New System.Windows.Forms.Label
        Me.l89 = New System.Windows.Forms.Label
        Me.l84 = New System.Windows.Forms.Label
        Me.l82 = New System.Windows.Forms.Label
        Me.l69 = New System.Windows.Forms.Label
        Me.l87 = New System.Windows.Forms.Label
        Me.l81 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.rtfInstructions = New System.Windows.Forms.RichTextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.pFingerPlacement = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblPracticeMessage3 = New System.Windows.Forms.Label
        Me.lblPracticeMessage2 = New System.Windows.Forms.Label
        Me.lblPracticeMessage1 = New System.Windows.Forms.Label
        Me.lblInitDescription3 = New System.Windows.Forms.Label
        Me.lblInitDescription2 = New System.Windows.Forms.Label
        Me.lblInitDescription1 = New System.Windows.Forms.Label
        Me.cmdStop = New System.Windows.Forms.Button
        Me.lblElapsed = New System.Windows.Forms.Label
        Me.cmdStart = New System.Windows.Forms.Button
        Me.lblTimeElapsed = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.cboFocus = New System.Windows.Forms.ComboBox
        Me.cboPracticeTime = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label25 = New System.Windows.Forms.Label
        Me.lblTotalTime = New System.Windows.Forms.Label
        Me.lblPercentageIncorrect = New System.Windows.Forms.Label
        Me.lblTotal = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblPercentageCorrect = New System.Windows.Forms.Label
        Me.lblIncorrect = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblCorrect = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.dgCharacterResults = New System.Windows.Forms.DataGrid
        Me.ucKeyStatisticDisplay = New TypingTutor.KeyStatisticDisplay
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblPracticeSaved = New System.Windows.Forms.Label
        Me.ElapsedTime = New System.Windows.Forms.Timer(Me.components)
        Me.TimeElapsed = New System.Windows.Forms.Timer(Me.components)
        Me.cmdClose = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.ilFingerPositioning = New System.Windows.Forms.ImageList(Me.components)
        Me.CountToStart = New System.Windows.Forms.Timer(Me.components)
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.tbRandomKey.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.gbKeyboard.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.dgCharacterResults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'tbRandomKey
        '
        Me.tbRandomKey.Controls.Add(Me.TabPage1)
        Me.tbRandomKey.Controls.Add(Me.TabPage2)
        Me.tbRandomKey.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbRandomKey.Location = New System.Drawing.Point(5, 4)
        Me.tbRandomKey.Name = "tbRandomKey"
        Me.tbRandomKey.SelectedIndex = 0
        Me.tbRandomKey.Size = New System.Drawing.Size(650, 362)
        Me.tbRandomKey.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.picIncorrect)
        Me.TabPage1.Controls.Add(Me.picCorrect)
        Me.TabPage1.Controls.Add(Me.lblStatus)
        Me.TabPage1.Controls.Add(Me.gbKeyboard)
        Me.TabPage1.Controls.Add(Me.Label64)
        Me.TabPage1.Controls.Add(Me.rtfInstructions)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.pFingerPlacement)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.cmdStop)
        Me.TabPage1.Controls.Add(Me.lblElapsed)
        Me.TabPage1.Controls.Add(Me.cmdStart)
        Me.TabPage1.Controls.Add(Me.lblTimeElapsed)
        Me.TabPage1.Controls.Add(Me.Panel3)
        Me.TabPage1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(642, 333)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Practice"
        '
        'picIncorrect
        '
        Me.picIncorrect.Image = CType(resources.GetObject("picIncorrect.Image"), System.Drawing.Image)
        Me.picIncorrect.Location = New System.Drawing.Point(507, 264)
        Me.picIncorrect.Name = "picIncorrect"
        Me.picIncorrect.Size = New System.Drawing.Size(72, 66)
        Me.picIncorrect.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picIncorrect.TabIndex = 147
        Me.picIncorrect.TabStop = False
        '
        'picCorrect
        '
        Me.picCorrect.Image = CType(resources.GetObject("picCorrect.Image"), System.Drawing.Image)
        Me.picCorrect.Location = New System.Drawing.Point(507, 264)
        Me.picCorrect.Name = "picCorrect"
        Me.picCorrect.Size = New System.Drawing.Size(72, 66)
        Me.picCorrect.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCorrect.TabIndex = 146
        Me.picCorrect.TabStop = False
        '
        'lblStatus
        '
        Me.lblStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.Black
        Me.lblStatus.Location = New System.Drawing.Point(484, 264)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(118, 66)
        Me.lblStatus.TabIndex = 145
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gbKeyboard
        '
        Me.gbKeyboard.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gbKeyboard.Controls.Add(Me.l220)
        Me.gbKeyboard.Controls.Add(Me.l17a)
        Me.gbKeyboard.Controls.Add(Me.l18a)
        Me.gbKeyboard.Controls.Add(Me.l17)
        Me.gbKeyboard.Controls.Add(Me.l32)
        Me.gbKeyboard.Controls.Add(Me.l18)
        Me.gbKeyboard.Controls.Add(Me.l16a)
        Me.gbKeyboard.Controls.Add(Me.l191)
        Me.gbKeyboard.Controls.Add(Me.l16)
        Me.gbKeyboard.Controls.Add(Me.l190)
        Me.gbKeyboard.Controls.Add(Me.l188)
        Me.gbKeyboard.Controls.Add(Me.l77)
        Me.gbKeyboard.Controls.Add(Me.l78)
        Me.gbKeyboard.Controls.Add(Me.l66)
        Me.gbKeyboard.Controls.Add(Me.l86)
        Me.gbKeyboard.Controls.Add(Me.l67)
        Me.gbKeyboard.Controls.Add(Me.l88)
        Me.gbKeyboard.Controls.Add(Me.l90)
        Me.gbKeyboard.Controls.Add(Me.l187)
        Me.gbKeyboard.Controls.Add(Me.l189)
        Me.gbKeyboard.Controls.Add(Me.l48)
        Me.gbKeyboard.Controls.Add(Me.l192)
        Me.gbKeyboard.Controls.Add(Me.l57)
        Me.gbKeyboard.Controls.Add(Me.l56)
        Me.gbKeyboard.Controls.Add(Me.l55)
        Me.gbKeyboard.Controls.Add(Me.l54)
        Me.gbKeyboard.Controls.Add(Me.l53)
        Me.gbKeyboard.Controls.Add(Me.l52)
        Me.gbKeyboard.Controls.Add(Me.l51)
        Me.gbKeyboard.Controls.Add(Me.l50)
        Me.gbKeyboard.Controls.Add(Me.l49)
        Me.gbKeyboard.Controls.Add(Me.l13)
        Me.gbKeyboard.Controls.Add(Me.l222)
        Me.gbKeyboard.Controls.Add(Me.l186)
        Me.gbKeyboard.Controls.Add(Me.l20)
        Me.gbKeyboard.Controls.Add(Me.l76)
        Me.gbKeyboard.Controls.Add(Me.l75)
        Me.gbKeyboard.Controls.Add(Me.l74)
        Me.gbKeyboard.Controls.Add(Me.l72)
        Me.gbKeyboard.Controls.Add(Me.l71)
        Me.gbKeyboard.Controls.Add(Me.l70)
        Me.gbKeyboard.Controls.Add(Me.l68)
        Me.gbKeyboard.Controls.Add(Me.l83)
        Me.gbKeyboard.Controls.Add(Me.l65)
        Me.gbKeyboard.Controls.Add(Me.l221)
        Me.gbKeyboard.Controls.Add(Me.l219)
        Me.gbKeyboard.Controls.Add(Me.l80)
        Me.gbKeyboard.Controls.Add(Me.l9)
        Me.gbKeyboard.Controls.Add(Me.l79)
        Me.gbKeyboard.Controls.Add(Me.l73)
        Me.gbKeyboard.Controls.Add(Me.l85)
        Me.gbKeyboard.Controls.Add(Me.l89)
        Me.gbKeyboard.Controls.Add(Me.l84)
        Me.gbKeyboard.Controls.Add(Me.l82)
        Me.gbKeyboard.Controls.Add(Me.l69)
        Me.gbKeyboard.Controls.Add(Me.l87)
        Me.gbKeyboard.Controls.Add(Me.l81)
        Me.gbKeyboard.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbKeyboard.Location = New System.Drawing.Point(4, 132)
        Me.gbKeyboard.Name = "gbKeyboard"
        Me.gbKeyboard.Size = New System.Drawing.Size(438, 155)
        Me.gbKeyboard.TabIndex = 144
        Me.gbKeyboard.TabStop = False
        '
        'l220
        '
        Me.l220.BackColor = System.Drawing.Color.Gainsboro
        Me.l220.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l220.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l220.Location = New System.Drawing.Point(413, 41)
        Me.l220.Name = "l220"
        Me.l220.Size = New System.Drawing.Size(19, 22)
        Me.l220.TabIndex = 182
        Me.l220.Text = "\"
        Me.l220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l17a
        '
        Me.l17a.BackColor = System.Drawing.Color.Gainsboro
        Me.l17a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l17a.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l17a.Location = New System.Drawing.Point(392, 123)
        Me.l17a.Name = "l17a"
        Me.l17a.Size = New System.Drawing.Size(40, 22)
        Me.l17a.TabIndex = 181
        Me.l17a.Text = "Ctrl"
        Me.l17a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l18a
        '
        Me.l18a.BackColor = System.Drawing.Color.Gainsboro
        Me.l18a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l18a.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l18a.Location = New System.Drawing.Point(346, 123)
        Me.l18a.Name = "l18a"
        Me.l18a.Size = New System.Drawing.Size(40, 22)
        Me.l18a.TabIndex = 180
        Me.l18a.Text = "Alt"
        Me.l18a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l17
        '
        Me.l17.BackColor = System.Drawing.Color.Gainsboro
        Me.l17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l17.Location = New System.Drawing.Point(8, 123)
        Me.l17.Name = "l17"
        Me.l17.Size = New System.Drawing.Size(40, 22)
        Me.l17.TabIndex = 179
        Me.l17.Text = "Ctrl"
        Me.l17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l32
        '
        Me.l32.BackColor = System.Drawing.Color.Gainsboro
        Me.l32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l32.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l32.Location = New System.Drawing.Point(101, 123)
        Me.l32.Name = "l32"
        Me.l32.Size = New System.Drawing.Size(238, 22)
        Me.l32.TabIndex = 178
        Me.l32.Text = "Space"
        Me.l32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l18
        '
        Me.l18.BackColor = System.Drawing.Color.Gainsboro
        Me.l18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l18.Location = New System.Drawing.Point(55, 123)
        Me.l18.Name = "l18"
        Me.l18.Size = New System.Drawing.Size(40, 22)
        Me.l18.TabIndex = 177
        Me.l18.Text = "Alt"
        Me.l18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l16a
        '
        Me.l16a.BackColor = System.Drawing.Color.Gainsboro
        Me.l16a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l16a.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l16a.Location = New System.Drawing.Point(372, 96)
        Me.l16a.Name = "l16a"
        Me.l16a.Size = New System.Drawing.Size(60, 22)
        Me.l16a.TabIndex = 176
        Me.l16a.Text = "Shift"
        Me.l16a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l191
        '
        Me.l191.BackColor = System.Drawing.Color.Gainsboro
        Me.l191.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l191.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l191.Location = New System.Drawing.Point(341, 96)
        Me.l191.Name = "l191"
        Me.l191.Size = New System.Drawing.Size(19, 22)
        Me.l191.TabIndex = 174
        Me.l191.Text = "/"
        Me.l191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l16
        '
        Me.l16.BackColor = System.Drawing.Color.Gainsboro
        Me.l16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l16.Location = New System.Drawing.Point(8, 96)
        Me.l16.Name = "l16"
        Me.l16.Size = New System.Drawing.Size(60, 22)
        Me.l16.TabIndex = 173
        Me.l16.Text = "Shift"
        Me.l16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l190
        '
        Me.l190.BackColor = System.Drawing.Color.Gainsboro
        Me.l190.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l190.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l190.Location = New System.Drawing.Point(314, 96)
        Me.l190.Name = "l190"
        Me.l190.Size = New System.Drawing.Size(19, 22)
        Me.l190.TabIndex = 172
        Me.l190.Text = "."
        Me.l190.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l188
        '
        Me.l188.BackColor = System.Drawing.Color.Gainsboro
        Me.l188.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l188.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l188.Location = New System.Drawing.Point(285, 96)
        Me.l188.Name = "l188"
        Me.l188.Size = New System.Drawing.Size(19, 22)
        Me.l188.TabIndex = 171
        Me.l188.Text = ","
        Me.l188.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l77
        '
        Me.l77.BackColor = System.Drawing.Color.Gainsboro
        Me.l77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l77.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l77.Location = New System.Drawing.Point(256, 96)
        Me.l77.Name = "l77"
        Me.l77.Size = New System.Drawing.Size(19, 22)
        Me.l77.TabIndex = 170
        Me.l77.Text = "M"
        Me.l77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l78
        '
        Me.l78.BackColor = System.Drawing.Color.Gainsboro
        Me.l78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l78.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l78.Location = New System.Drawing.Point(227, 96)
        Me.l78.Name = "l78"
        Me.l78.Size = New System.Drawing.Size(19, 22)
        Me.l78.TabIndex = 169
        Me.l78.Text = "N"
        Me.l78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l66
        '
        Me.l66.BackColor = System.Drawing.Color.Gainsboro
        Me.l66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l66.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l66.Location = New System.Drawing.Point(198, 96)
        Me.l66.Name = "l66"
        Me.l66.Size = New System.Drawing.Size(19, 22)
        Me.l66.TabIndex = 168
        Me.l66.Text = "B"
        Me.l66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l86
        '
        Me.l86.BackColor = System.Drawing.Color.Gainsboro
        Me.l86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l86.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l86.Location = New System.Drawing.Point(169, 96)
        Me.l86.Name = "l86"
        Me.l86.Size = New System.Drawing.Size(19, 22)
        Me.l86.TabIndex = 167
        Me.l86.Text = "V"
        Me.l86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l67
        '
        Me.l67.BackColor = System.Drawing.Color.Gainsboro
        Me.l67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l67.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l67.Location = New System.Drawing.Point(140, 96)
        Me.l67.Name = "l67"
        Me.l67.Size = New System.Drawing.Size(19, 22)
        Me.l67.TabIndex = 166
        Me.l67.Text = "C"
        Me.l67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l88
        '
        Me.l88.BackColor = System.Drawing.Color.Gainsboro
        Me.l88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l88.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l88.Location = New System.Drawing.Point(111, 96)
        Me.l88.Name = "l88"
        Me.l88.Size = New System.Drawing.Size(19, 22)
        Me.l88.TabIndex = 165
        Me.l88.Text = "X"
        Me.l88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l90
        '
        Me.l90.BackColor = System.Drawing.Color.Gainsboro
        Me.l90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l90.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l90.Location = New System.Drawing.Point(82, 96)
        Me.l90.Name = "l90"
        Me.l90.Size = New System.Drawing.Size(19, 22)
        Me.l90.TabIndex = 164
        Me.l90.Text = "Z"
        Me.l90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l187
        '
        Me.l187.BackColor = System.Drawing.Color.Gainsboro
        Me.l187.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l187.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l187.Location = New System.Drawing.Point(366, 14)
        Me.l187.Name = "l187"
        Me.l187.Size = New System.Drawing.Size(19, 22)
        Me.l187.TabIndex = 163
        Me.l187.Text = "="
        Me.l187.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l189
        '
        Me.l189.BackColor = System.Drawing.Color.Gainsboro
        Me.l189.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l189.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l189.Location = New System.Drawing.Point(336, 14)
        Me.l189.Name = "l189"
        Me.l189.Size = New System.Drawing.Size(19, 22)
        Me.l189.TabIndex = 162
        Me.l189.Text = "-"
        Me.l189.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l48
        '
        Me.l48.BackColor = System.Drawing.Color.Gainsboro
        Me.l48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l48.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l48.Location = New System.Drawing.Point(306, 14)
        Me.l48.Name = "l48"
        Me.l48.Size = New System.Drawing.Size(19, 22)
        Me.l48.TabIndex = 161
        Me.l48.Text = "0"
        Me.l48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l192
        '
        Me.l192.BackColor = System.Drawing.Color.Gainsboro
        Me.l192.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l192.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l192.Location = New System.Drawing.Point(8, 14)
        Me.l192.Name = "l192"
        Me.l192.Size = New System.Drawing.Size(19, 22)
        Me.l192.TabIndex = 160
        Me.l192.Text = "`"
        Me.l192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l57
        '
        Me.l57.BackColor = System.Drawing.Color.Gainsboro
        Me.l57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l57.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l57.Location = New System.Drawing.Point(276, 14)
        Me.l57.Name = "l57"
        Me.l57.Size = New System.Drawing.Size(19, 22)
        Me.l57.TabIndex = 159
        Me.l57.Text = "9"
        Me.l57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l56
        '
        Me.l56.BackColor = System.Drawing.Color.Gainsboro
        Me.l56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l56.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l56.Location = New System.Drawing.Point(246, 14)
        Me.l56.Name = "l56"
        Me.l56.Size = New System.Drawing.Size(19, 22)
        Me.l56.TabIndex = 158
        Me.l56.Text = "8"
        Me.l56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l55
        '
        Me.l55.BackColor = System.Drawing.Color.Gainsboro
        Me.l55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l55.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l55.Location = New System.Drawing.Point(216, 14)
        Me.l55.Name = "l55"
        Me.l55.Size = New System.Drawing.Size(19, 22)
        Me.l55.TabIndex = 157
        Me.l55.Text = "7"
        Me.l55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l54
        '
        Me.l54.BackColor = System.Drawing.Color.Gainsboro
        Me.l54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l54.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l54.Location = New System.Drawing.Point(186, 14)
        Me.l54.Name = "l54"
        Me.l54.Size = New System.Drawing.Size(19, 22)
        Me.l54.TabIndex = 156
        Me.l54.Text = "6"
        Me.l54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l53
        '
        Me.l53.BackColor = System.Drawing.Color.Gainsboro
        Me.l53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l53.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l53.Location = New System.Drawing.Point(156, 14)
        Me.l53.Name = "l53"
        Me.l53.Size = New System.Drawing.Size(19, 22)
        Me.l53.TabIndex = 155
        Me.l53.Text = "5"
        Me.l53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l52
        '
        Me.l52.BackColor = System.Drawing.Color.Gainsboro
        Me.l52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l52.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l52.Location = New System.Drawing.Point(126, 14)
        Me.l52.Name = "l52"
        Me.l52.Size = New System.Drawing.Size(19, 22)
        Me.l52.TabIndex = 154
        Me.l52.Text = "4"
        Me.l52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l51
        '
        Me.l51.BackColor = System.Drawing.Color.Gainsboro
        Me.l51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l51.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l51.Location = New System.Drawing.Point(96, 14)
        Me.l51.Name = "l51"
        Me.l51.Size = New System.Drawing.Size(19, 22)
        Me.l51.TabIndex = 153
        Me.l51.Text = "3"
        Me.l51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l50
        '
        Me.l50.BackColor = System.Drawing.Color.Gainsboro
        Me.l50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l50.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l50.Location = New System.Drawing.Point(66, 14)
        Me.l50.Name = "l50"
        Me.l50.Size = New System.Drawing.Size(19, 22)
        Me.l50.TabIndex = 152
        Me.l50.Text = "2"
        Me.l50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l49
        '
        Me.l49.BackColor = System.Drawing.Color.Gainsboro
        Me.l49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l49.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l49.Location = New System.Drawing.Point(36, 14)
        Me.l49.Name = "l49"
        Me.l49.Size = New System.Drawing.Size(19, 22)
        Me.l49.TabIndex = 151
        Me.l49.Text = "1"
        Me.l49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l13
        '
        Me.l13.BackColor = System.Drawing.Color.Gainsboro
        Me.l13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l13.Location = New System.Drawing.Point(383, 69)
        Me.l13.Name = "l13"
        Me.l13.Size = New System.Drawing.Size(49, 22)
        Me.l13.TabIndex = 150
        Me.l13.Text = "Enter"
        Me.l13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l222
        '
        Me.l222.BackColor = System.Drawing.Color.Gainsboro
        Me.l222.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l222.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l222.Location = New System.Drawing.Point(358, 69)
        Me.l222.Name = "l222"
        Me.l222.Size = New System.Drawing.Size(19, 22)
        Me.l222.TabIndex = 149
        Me.l222.Text = "'"
        Me.l222.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l186
        '
        Me.l186.BackColor = System.Drawing.Color.Gainsboro
        Me.l186.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l186.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l186.Location = New System.Drawing.Point(331, 69)
        Me.l186.Name = "l186"
        Me.l186.Size = New System.Drawing.Size(19, 22)
        Me.l186.TabIndex = 148
        Me.l186.Text = ";"
        Me.l186.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l20
        '
        Me.l20.BackColor = System.Drawing.Color.Gainsboro
        Me.l20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l20.Location = New System.Drawing.Point(8, 69)
        Me.l20.Name = "l20"
        Me.l20.Size = New System.Drawing.Size(53, 22)
        Me.l20.TabIndex = 147
        Me.l20.Text = "Caps"
        Me.l20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l76
        '
        Me.l76.BackColor = System.Drawing.Color.Gainsboro
        Me.l76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l76.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l76.Location = New System.Drawing.Point(302, 69)
        Me.l76.Name = "l76"
        Me.l76.Size = New System.Drawing.Size(19, 22)
        Me.l76.TabIndex = 146
        Me.l76.Text = "L"
        Me.l76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l75
        '
        Me.l75.BackColor = System.Drawing.Color.Gainsboro
        Me.l75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l75.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l75.Location = New System.Drawing.Point(273, 69)
        Me.l75.Name = "l75"
        Me.l75.Size = New System.Drawing.Size(19, 22)
        Me.l75.TabIndex = 145
        Me.l75.Text = "K"
        Me.l75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l74
        '
        Me.l74.BackColor = System.Drawing.Color.Gainsboro
        Me.l74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l74.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l74.Location = New System.Drawing.Point(244, 69)
        Me.l74.Name = "l74"
        Me.l74.Size = New System.Drawing.Size(19, 22)
        Me.l74.TabIndex = 144
        Me.l74.Text = "J"
        Me.l74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l72
        '
        Me.l72.BackColor = System.Drawing.Color.Gainsboro
        Me.l72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l72.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l72.Location = New System.Drawing.Point(215, 69)
        Me.l72.Name = "l72"
        Me.l72.Size = New System.Drawing.Size(19, 22)
        Me.l72.TabIndex = 143
        Me.l72.Text = "H"
        Me.l72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l71
        '
        Me.l71.BackColor = System.Drawing.Color.Gainsboro
        Me.l71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l71.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l71.Location = New System.Drawing.Point(186, 69)
        Me.l71.Name = "l71"
        Me.l71.Size = New System.Drawing.Size(19, 22)
        Me.l71.TabIndex = 142
        Me.l71.Text = "G"
        Me.l71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l70
        '
        Me.l70.BackColor = System.Drawing.Color.Gainsboro
        Me.l70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l70.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l70.ForeColor = System.Drawing.Color.Black
        Me.l70.Location = New System.Drawing.Point(157, 69)
        Me.l70.Name = "l70"
        Me.l70.Size = New System.Drawing.Size(19, 22)
        Me.l70.TabIndex = 141
        Me.l70.Text = "F"
        Me.l70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l68
        '
        Me.l68.BackColor = System.Drawing.Color.Gainsboro
        Me.l68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l68.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l68.Location = New System.Drawing.Point(128, 69)
        Me.l68.Name = "l68"
        Me.l68.Size = New System.Drawing.Size(19, 22)
        Me.l68.TabIndex = 140
        Me.l68.Text = "D"
        Me.l68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l83
        '
        Me.l83.BackColor = System.Drawing.Color.Gainsboro
        Me.l83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l83.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l83.Location = New System.Drawing.Point(99, 69)
        Me.l83.Name = "l83"
        Me.l83.Size = New System.Drawing.Size(19, 22)
        Me.l83.TabIndex = 139
        Me.l83.Text = "S"
        Me.l83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l65
        '
        Me.l65.BackColor = System.Drawing.Color.Gainsboro
        Me.l65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l65.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l65.Location = New System.Drawing.Point(70, 69)
        Me.l65.Name = "l65"
        Me.l65.Size = New System.Drawing.Size(19, 22)
        Me.l65.TabIndex = 138
        Me.l65.Text = "A"
        Me.l65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l221
        '
        Me.l221.BackColor = System.Drawing.Color.Gainsboro
        Me.l221.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l221.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l221.Location = New System.Drawing.Point(385, 41)
        Me.l221.Name = "l221"
        Me.l221.Size = New System.Drawing.Size(19, 22)
        Me.l221.TabIndex = 137
        Me.l221.Text = "]"
        Me.l221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l219
        '
        Me.l219.BackColor = System.Drawing.Color.Gainsboro
        Me.l219.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l219.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l219.Location = New System.Drawing.Point(357, 41)
        Me.l219.Name = "l219"
        Me.l219.Size = New System.Drawing.Size(19, 22)
        Me.l219.TabIndex = 136
        Me.l219.Text = "["
        Me.l219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l80
        '
        Me.l80.BackColor = System.Drawing.Color.Gainsboro
        Me.l80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l80.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l80.Location = New System.Drawing.Point(327, 41)
        Me.l80.Name = "l80"
        Me.l80.Size = New System.Drawing.Size(19, 22)
        Me.l80.TabIndex = 135
        Me.l80.Text = "P"
        Me.l80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l9
        '
        Me.l9.BackColor = System.Drawing.Color.Gainsboro
        Me.l9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l9.Location = New System.Drawing.Point(8, 41)
        Me.l9.Name = "l9"
        Me.l9.Size = New System.Drawing.Size(40, 22)
        Me.l9.TabIndex = 134
        Me.l9.Text = "Tab"
        Me.l9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l79
        '
        Me.l79.BackColor = System.Drawing.Color.Gainsboro
        Me.l79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l79.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l79.Location = New System.Drawing.Point(297, 41)
        Me.l79.Name = "l79"
        Me.l79.Size = New System.Drawing.Size(19, 22)
        Me.l79.TabIndex = 133
        Me.l79.Text = "O"
        Me.l79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l73
        '
        Me.l73.BackColor = System.Drawing.Color.Gainsboro
        Me.l73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l73.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l73.Location = New System.Drawing.Point(267, 41)
        Me.l73.Name = "l73"
        Me.l73.Size = New System.Drawing.Size(19, 22)
        Me.l73.TabIndex = 132
        Me.l73.Text = "I"
        Me.l73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l85
        '
        Me.l85.BackColor = System.Drawing.Color.Gainsboro
        Me.l85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l85.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l85.Location = New System.Drawing.Point(237, 41)
        Me.l85.Name = "l85"
        Me.l85.Size = New System.Drawing.Size(19, 22)
        Me.l85.TabIndex = 131
        Me.l85.Text = "U"
        Me.l85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l89
        '
        Me.l89.BackColor = System.Drawing.Color.Gainsboro
        Me.l89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l89.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l89.Location = New System.Drawing.Point(207, 41)
        Me.l89.Name = "l89"
        Me.l89.Size = New System.Drawing.Size(19, 22)
        Me.l89.TabIndex = 130
        Me.l89.Text = "Y"
        Me.l89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l84
        '
        Me.l84.BackColor = System.Drawing.Color.Gainsboro
        Me.l84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l84.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l84.Location = New System.Drawing.Point(177, 41)
        Me.l84.Name = "l84"
        Me.l84.Size = New System.Drawing.Size(19, 22)
        Me.l84.TabIndex = 129
        Me.l84.Text = "T"
        Me.l84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l82
        '
        Me.l82.BackColor = System.Drawing.Color.Gainsboro
        Me.l82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l82.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l82.Location = New System.Drawing.Point(147, 41)
        Me.l82.Name = "l82"
        Me.l82.Size = New System.Drawing.Size(19, 22)
        Me.l82.TabIndex = 128
        Me.l82.Text = "R"
        Me.l82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l69
        '
        Me.l69.BackColor = System.Drawing.Color.Gainsboro
        Me.l69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l69.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l69.Location = New System.Drawing.Point(117, 41)
        Me.l69.Name = "l69"
        Me.l69.Size = New System.Drawing.Size(19, 22)
        Me.l69.TabIndex = 127
        Me.l69.Text = "E"
        Me.l69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l87
        '
        Me.l87.BackColor = System.Drawing.Color.Gainsboro
        Me.l87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l87.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l87.Location = New System.Drawing.Point(87, 41)
        Me.l87.Name = "l87"
        Me.l87.Size = New System.Drawing.Size(19, 22)
        Me.l87.TabIndex = 126
        Me.l87.Text = "W"
        Me.l87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l81
        '
        Me.l81.BackColor = System.Drawing.Color.Gainsboro
        Me.l81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l81.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l81.Location = New System.Drawing.Point(57, 41)
        Me.l81.Name = "l81"
        Me.l81.Size = New System.Drawing.Size(19, 22)
        Me.l81.TabIndex = 125
        Me.l81.Text = "Q"
        Me.l81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label64.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.Location = New System.Drawing.Point(447, 108)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(192, 22)
        Me.Label64.TabIndex = 143
        Me.Label64.Text = "Proper finger positioning"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rtfInstructions
        '
        Me.rtfInstructions.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.rtfInstructions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rtfInstructions.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtfInstructions.Location = New System.Drawing.Point(242, 18)
        Me.rtfInstructions.Name = "rtfInstructions"
        Me.rtfInstructions.ReadOnly = True
        Me.rtfInstructions.Size = New System.Drawing.Size(397, 86)
        Me.rtfInstructions.TabIndex = 142
        Me.rtfInstructions.Text = ""
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(242, 2)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(397, 17)
        Me.Label4.TabIndex = 141
        Me.Label4.Text = "General Typing Tip"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(4, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(234, 17)
        Me.Label3.TabIndex = 139
        Me.Label3.Text = "Options"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pFingerPlacement
        '
        Me.pFingerPlacement.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pFingerPlacement.Location = New System.Drawing.Point(447, 137)
        Me.pFingerPlacement.Name = "pFingerPlacement"
        Me.pFingerPlacement.Size = New System.Drawing.Size(192, 121)
        Me.pFingerPlacement.TabIndex = 106
        Me.pFingerPlacement.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lblPracticeMessage3)
        Me.Panel1.Controls.Add(Me.lblPracticeMessage2)
        Me.Panel1.Controls.Add(Me.lblPracticeMessage1)
        Me.Panel1.Controls.Add(Me.lblInitDescription3)
        Me.Panel1.Controls.Add(Me.lblInitDescription2)
        Me.Panel1.Controls.Add(Me.lblInitDescription1)
        Me.Panel1.Location = New System.Drawing.Point(4, 108)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(438, 22)
        Me.Panel1.TabIndex = 93
        '
        'lblPracticeMessage3
        '
        Me.lblPracticeMessage3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPracticeMessage3.ForeColor = System.Drawing.Color.White
        Me.lblPracticeMessage3.Location = New System.Drawing.Point(336, 2)
        Me.lblPracticeMessage3.Name = "lblPracticeMessage3"
        Me.lblPracticeMessage3.Size = New System.Drawing.Size(32, 16)
        Me.lblPracticeMessage3.TabIndex = 4
        Me.lblPracticeMessage3.Text = "font."
        '
        'lblPracticeMessage2
        '
        Me.lblPracticeMessage2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPracticeMessage2.ForeColor = System.Drawing.Color.Red
        Me.lblPracticeMessage2.Location = New System.Drawing.Point(314, 2)
        Me.lblPracticeMessage2.Name = "lblPracticeMessage2"
        Me.lblPracticeMessage2.Size = New System.Drawing.Size(25, 16)
        Me.lblPracticeMessage2.TabIndex = 3
        Me.lblPracticeMessage2.Text = "red"
        '
        'lblPracticeMessage1
        '
        Me.lblPracticeMessage1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPracticeMessage1.ForeColor = System.Drawing.Color.White
        Me.lblPracticeMessage1.Location = New System.Drawing.Point(106, 2)
        Me.lblPracticeMessage1.Name = "lblPracticeMessage1"
        Me.lblPracticeMessage1.Size = New System.Drawing.Size(208, 16)
        Me.lblPracticeMessage1.TabIndex = 3
        Me.lblPracticeMessage1.Text = "Type the key that is highlighted with"
        '
        'lblInitDescription3
        '
        Me.lblInitDescription3.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblInitDescription3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInitDescription3.ForeColor = System.Drawing.Color.White
        Me.lblInitDescription3.Location = New System.Drawing.Point(211, 2)
        Me.lblInitDescription3.Name = "lblInitDescription3"
        Me.lblInitDescription3.Size = New System.Drawing.Size(182, 16)
        Me.lblInitDescription3.TabIndex = 1
        Me.lblInitDescription3.Text = "; will be the focus of this lesson."
        '
        'lblInitDescription2
        '
        Me.lblInitDescription2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInitDescription2.ForeColor = System.Drawing.Color.Yellow
        Me.lblInitDescription2.Location = New System.Drawing.Point(175, 2)
        Me.lblInitDescription2.Name = "lblInitDescription2"
        Me.lblInitDescription2.Size = New System.Drawing.Size(56, 16)
        Me.lblInitDescription2.TabIndex = 2
        Me.lblInitDescription2.Text = "yellow"
        '
        'lblInitDescription1
        '
        Me.lblInitDescription1.BackColor = System.Drawing.Color.Transparent
        Me.lblInitDescription1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInitDescription1.ForeColor = System.Drawing.Color.White
        Me.lblInitDescription1.Location = New System.Drawing.Point(44, 2)
        Me.lblInitDescription1.Name = "lblInitDescription1"
        Me.lblInitDescription1.Size = New System.Drawing.Size(135, 16)
        Me.lblInitDescription1.TabIndex = 0
        Me.lblInitDescription1.Text = "The keys highlighted in"
        '
        'cmdStop
        '
        Me.cmdStop.BackColor = System.Drawing.SystemColors.Control
        Me.cmdStop.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.cmdStop.Image = CType(resources.GetObject("cmdStop.Image"), System.Drawing.Image)
        Me.cmdStop.Location = New System.Drawing.Point(90, 291)
        Me.cmdStop.Name = "cmdStop"
        Me.cmdStop.Size = New System.Drawing.Size(72, 39)
        Me.cmdStop.TabIndex = 4
        '
        'lblElapsed
        '
        Me.lblElapsed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElapsed.Location = New System.Drawing.Point(192, 293)
        Me.lblElapsed.Name = "lblElapsed"
        Me.lblElapsed.Size = New System.Drawing.Size(88, 17)
        Me.lblElapsed.TabIndex = 91
        Me.lblElapsed.Text = "Elapsed Time:"
        Me.lblElapsed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdStart
        '
        Me.cmdStart.BackColor = System.Drawing.SystemColors.Control
        Me.cmdStart.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.cmdStart.Image = CType(resources.GetObject("cmdStart.Image"), System.Drawing.Image)
        Me.cmdStart.Location = New System.Drawing.Point(4, 291)
        Me.cmdStart.Name = "cmdStart"
        Me.cmdStart.Size = New System.Drawing.Size(72, 39)
        Me.cmdStart.TabIndex = 3
        '
        'lblTimeElapsed
        '
        Me.lblTimeElapsed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeElapsed.ForeColor = System.Drawing.Color.Navy
        Me.lblTimeElapsed.Location = New System.Drawing.Point(282, 293)
        Me.lblTimeElapsed.Name = "lblTimeElapsed"
        Me.lblTimeElapsed.Size = New System.Drawing.Size(160, 17)
        Me.lblTimeElapsed.TabIndex = 89
        Me.lblTimeElapsed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.cboFocus)
        Me.Panel3.Controls.Add(Me.cboPracticeTime)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Location = New System.Drawing.Point(4, 18)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(234, 86)
        Me.Panel3.TabIndex = 110
        '
        'cboFocus
        '
        Me.cboFocus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFocus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFocus.ItemHeight = 14
        Me.cboFocus.Items.AddRange(New Object() {"Top Row", "Middle Row", "Bottom Row", "Letters", "Letters & Numbers", "Numbers", "All Keys"})
        Me.cboFocus.Location = New System.Drawing.Point(102, 42)
        Me.cboFocus.Name = "cboFocus"
        Me.cboFocus.Size = New System.Drawing.Size(122, 21)
        Me.cboFocus.TabIndex = 8
        '
        'cboPracticeTime
        '
        Me.cboPracticeTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPracticeTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPracticeTime.Items.AddRange(New Object() {"1 Minute", "2 Minutes", "3 Minutes", "4 Minutes", "5 Minutes"})
        Me.cboPracticeTime.Location = New System.Drawing.Point(102, 14)
        Me.cboPracticeTime.Name = "cboPracticeTime"
        Me.cboPracticeTime.Size = New System.Drawing.Size(97, 21)
        Me.cboPracticeTime.TabIndex = 6
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(5, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(95, 16)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Practice Duration:"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(5, 44)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(91, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Practice Focus:"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.Panel5)
        Me.TabPage2.Controls.Add(Me.dgCharacterResults)
        Me.TabPage2.Controls.Add(Me.ucKeyStatisticDisplay)
        Me.TabPage2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(642, 333)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Results"
        Me.TabPage2.ToolTipText = "Displays the results of your last home row practice."
        Me.TabPage2.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(4, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(342, 19)
        Me.Label2.TabIndex = 139
        Me.Label2.Text = "Totals and Percentages"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label25)
        Me.Panel5.Controls.Add(Me.lblTotalTime)
        Me.Panel5.Controls.Add(Me.lblPercentageIncorrect)
        Me.Panel5.Controls.Add(Me.lblTotal)
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Controls.Add(Me.lblPercentageCorrect)
        Me.Panel5.Controls.Add(Me.lblIncorrect)
        Me.Panel5.Controls.Add(Me.Label10)
        Me.Panel5.Controls.Add(Me.lblCorrect)
        Me.Panel5.Controls.Add(Me.Label7)
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Controls.Add(Me.Label9)
        Me.Panel5.Location = New System.Drawing.Point(4, 21)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(342, 91)
        Me.Panel5.TabIndex = 138
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(11, 67)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(77, 16)
        Me.Label25.TabIndex = 42
        Me.Label25.Text = "Total Time:"
        '
        'lblTotalTime
        '
        Me.lblTotalTime.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTotalTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalTime.Location = New System.Drawing.Point(88, 67)
        Me.lblTotalTime.Name = "lblTotalTime"
        Me.lblTotalTime.Size = New System.Drawing.Size(121, 16)
        Me.lblTotalTime.TabIndex = 41
        '
        'lblPercentageIncorrect
        '
        Me.lblPercentageIncorrect.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPercentageIncorrect.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPercentageIncorrect.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentageIncorrect.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPercentageIncorrect.Location = New System.Drawing.Point(250, 47)
        Me.lblPercentageIncorrect.Name = "lblPercentageIncorrect"
        Me.lblPercentageIncorrect.Size = New System.Drawing.Size(81, 16)
        Me.lblPercentageIncorrect.TabIndex = 39
        '
        'lblTotal
        '
        Me.lblTotal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.ForeColor = System.Drawing.Color.Black
        Me.lblTotal.Location = New System.Drawing.Point(88, 7)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(81, 16)
        Me.lblTotal.TabIndex = 37
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(11, 47)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(77, 16)
        Me.Label8.TabIndex = 36
        Me.Label8.Text = "Correct (%):"
        '
        'lblPercentageCorrect
        '
        Me.lblPercentageCorrect.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPercentageCorrect.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPercentageCorrect.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentageCorrect.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblPercentageCorrect.Location = New System.Drawing.Point(88, 47)
        Me.lblPercentageCorrect.Name = "lblPercentageCorrect"
        Me.lblPercentageCorrect.Size = New System.Drawing.Size(81, 16)
        Me.lblPercentageCorrect.TabIndex = 35
        '
        'lblIncorrect
        '
        Me.lblIncorrect.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblIncorrect.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIncorrect.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncorrect.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblIncorrect.Location = New System.Drawing.Point(250, 27)
        Me.lblIncorrect.Name = "lblIncorrect"
        Me.lblIncorrect.Size = New System.Drawing.Size(81, 16)
        Me.lblIncorrect.TabIndex = 33
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(11, 27)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(77, 16)
        Me.Label10.TabIndex = 32
        Me.Label10.Text = "Correct:"
        '
        'lblCorrect
        '
        Me.lblCorrect.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCorrect.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCorrect.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorrect.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblCorrect.Location = New System.Drawing.Point(88, 27)
        Me.lblCorrect.Name = "lblCorrect"
        Me.lblCorrect.Size = New System.Drawing.Size(81, 16)
        Me.lblCorrect.TabIndex = 31
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(11, 7)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 16)
        Me.Label7.TabIndex = 38
        Me.Label7.Text = "Total Keys:"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(175, 47)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 16)
        Me.Label6.TabIndex = 40
        Me.Label6.Text = "Incorrect (%):"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(175, 27)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(59, 16)
        Me.Label9.TabIndex = 34
        Me.Label9.Text = "Incorrect:"
        '
        'dgCharacterResults
        '
        Me.dgCharacterResults.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dgCharacterResults.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgCharacterResults.BackgroundColor = System.Drawing.Color.Silver
        Me.dgCharacterResults.CaptionBackColor = System.Drawing.Color.Navy
        Me.dgCharacterResults.CaptionForeColor = System.Drawing.Color.White
        Me.dgCharacterResults.CaptionText = "Actual Practice Entries"
        Me.dgCharacterResults.DataMember = ""
        Me.dgCharacterResults.FlatMode = True
        Me.dgCharacterResults.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.dgCharacterResults.ForeColor = System.Drawing.Color.Black
        Me.dgCharacterResults.GridLineColor = System.Drawing.Color.DimGray
        Me.dgCharacterResults.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
        Me.dgCharacterResults.HeaderBackColor = System.Drawing.Color.MidnightBlue
        Me.dgCharacterResults.HeaderFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.dgCharacterResults.HeaderForeColor = System.Drawing.Color.White
        Me.dgCharacterResults.LinkColor = System.Drawing.Color.MidnightBlue
        Me.dgCharacterResults.Location = New System.Drawing.Point(352, 2)
        Me.dgCharacterResults.Name = "dgCharacterResults"
        Me.dgCharacterResults.ParentRowsBackColor = System.Drawing.Color.DarkGray
        Me.dgCharacterResults.ParentRowsForeColor = System.Drawing.Color.Black
        Me.dgCharacterResults.SelectionBackColor = System.Drawing.Color.CadetBlue
        Me.dgCharacterResults.SelectionForeColor = System.Drawing.Color.White
        Me.dgCharacterResults.Size = New System.Drawing.Size(284, 330)
        Me.dgCharacterResults.TabIndex = 88
        '
        'ucKeyStatisticDisplay
        '
        Me.ucKeyStatisticDisplay.Character_Percentages = Nothing
        Me.ucKeyStatisticDisplay.Location = New System.Drawing.Point(6, 117)
        Me.ucKeyStatisticDisplay.Name = "ucKeyStatisticDisplay"
        Me.ucKeyStatisticDisplay.Size = New System.Drawing.Size(342, 217)
        Me.ucKeyStatisticDisplay.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 16)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Practice Duration:"
        '
        'lblPracticeSaved
        '
        Me.lblPracticeSaved.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPracticeSaved.ForeColor = System.Drawing.Color.Red
        Me.lblPracticeSaved.Location = New System.Drawing.Point(346, 380)
        Me.lblPracticeSaved.Name = "lblPracticeSaved"
        Me.lblPracticeSaved.Size = New System.Drawing.Size(112, 17)
        Me.lblPracticeSaved.TabIndex = 89
        Me.lblPracticeSaved.Text = "Practice Saved!"
        Me.lblPracticeSaved.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblPracticeSaved.Visible = False
        '
        'TimeElapsed
        '
        Me.TimeElapsed.Interval = 1000
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.cmdClose.Image = CType(resources.GetObject("cmdClose.Image"), System.Drawing.Image)
        Me.cmdClose.Location = New System.Drawing.Point(575, 373)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(80, 28)
        Me.cmdClose.TabIndex = 3
        '
        'cmdSave
        '
        Me.cmdSave.Enabled = False
        Me.cmdSave.Image = CType(resources.GetObject("cmdSave.Image"), System.Drawing.Image)
        Me.cmdSave.Location = New System.Drawing.Point(484, 373)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(80, 28)
        Me.cmdSave.TabIndex = 4
        '
        'ilFingerPositioning
        '
        Me.ilFingerPositioning.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ilFingerPositioning.ImageSize = New System.Drawing.Size(192, 121)
        Me.ilFingerPositioning.ImageStream = CType(resources.GetObject("ilFingerPositioning.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ilFingerPositioning.TransparentColor = System.Drawing.Color.Transparent
        '
        'CountToStart
        '
        Me.CountToStart.Interval = 1000
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(642, 333)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Practice"
        '
        'frmRandomKeyLesson
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 15)
        Me.ClientSize = New System.Drawing.Size(659, 407)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.tbRandomKey)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.lblPracticeSaved)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmRandomKeyLesson"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Lesson 2 - Random Keys"
        Me.tbRandomKey.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.gbKeyboard.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        CType(Me.dgCharacterResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
