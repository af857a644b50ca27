Partial Class frmSentencePractice
	Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSentencePractice))
		Me.ElapsedTime = New System.Windows.Forms.Timer(Me.components)
		Me.tbSentencePractice = New System.Windows.Forms.TabControl
		Me.TabPage1 = New System.Windows.Forms.TabPage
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
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Panel10 = New System.Windows.Forms.Panel
		Me.picTargetWPM = New System.Windows.Forms.PictureBox
		Me.lblCurrentWPM = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.picIncorrect = New System.Windows.Forms.PictureBox
		Me.lblStatus = New System.Windows.Forms.Label
		Me.picCorrect = New System.Windows.Forms.PictureBox
		Me.lblWPM_TopProgress = New System.Windows.Forms.Label
		Me.lblWPM_BackProgress = New System.Windows.Forms.Label
		Me.Panel6 = New System.Windows.Forms.Panel
		Me.txtEnteredSentence = New System.Windows.Forms.TextBox
		Me.rtfSentence = New System.Windows.Forms.RichTextBox
		Me.cmdStop = New System.Windows.Forms.Button
		Me.cmdStart = New System.Windows.Forms.Button
		Me.lblTimeElapsed = New System.Windows.Forms.Label
		Me.lblElapsed = New System.Windows.Forms.Label
		Me.Panel8 = New System.Windows.Forms.Panel
		Me.Label14 = New System.Windows.Forms.Label
		Me.udNumberofSentences = New System.Windows.Forms.NumericUpDown
		Me.cmdChangeSentences = New System.Windows.Forms.Button
		Me.TabPage2 = New System.Windows.Forms.TabPage
		Me.Label11 = New System.Windows.Forms.Label
		Me.lblViewedSentenceResults = New System.Windows.Forms.Label
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.lblIncorrectWordPercent = New System.Windows.Forms.Label
		Me.lblCorrectWordPercent = New System.Windows.Forms.Label
		Me.lblIncorrectWords = New System.Windows.Forms.Label
		Me.lblCorrectWords = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.lblTotalTime = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.dgWordSummary = New System.Windows.Forms.DataGrid
		Me.Panel4 = New System.Windows.Forms.Panel
		Me.picAchievedWPM = New System.Windows.Forms.PictureBox
		Me.lblWPM = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.lblSentenceTime = New System.Windows.Forms.Label
		Me.rtfEntered = New System.Windows.Forms.RichTextBox
		Me.rtfExpected = New System.Windows.Forms.RichTextBox
		Me.lblSentenceCorrectWords = New System.Windows.Forms.Label
		Me.lblSentenceIncorrectWords = New System.Windows.Forms.Label
		Me.lblSentenceIncorrectWordPercent = New System.Windows.Forms.Label
		Me.lblSentenceCorrectWordPercent = New System.Windows.Forms.Label
		Me.Label23 = New System.Windows.Forms.Label
		Me.Label25 = New System.Windows.Forms.Label
		Me.Label21 = New System.Windows.Forms.Label
		Me.Label26 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.lblPracticeSaved = New System.Windows.Forms.Label
		Me.cmdSave = New System.Windows.Forms.Button
		Me.cmdClose = New System.Windows.Forms.Button
		Me.CountToStart = New System.Windows.Forms.Timer(Me.components)
		Me.tbSentencePractice.SuspendLayout()
		Me.TabPage1.SuspendLayout()
		Me.gbKeyboard.SuspendLayout()
		Me.Panel10.SuspendLayout()
		Me.Panel6.SuspendLayout()
		Me.Panel8.SuspendLayout()
		CType(Me.udNumberofSentences, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabPage2.SuspendLayout()
		Me.Panel1.SuspendLayout()
		CType(Me.dgWordSummary, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Panel4.SuspendLayout()
		Me.SuspendLayout()
		'
		'tbSentencePractice
		'
		Me.tbSentencePractice.Controls.Add(Me.TabPage1)
		Me.tbSentencePractice.Controls.Add(Me.TabPage2)
		Me.tbSentencePractice.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tbSentencePractice.Location = New System.Drawing.Point(5, 4)
		Me.tbSentencePractice.Name = "tbSentencePractice"
		Me.tbSentencePractice.SelectedIndex = 0
		Me.tbSentencePractice.Size = New System.Drawing.Size(636, 359)
		Me.tbSentencePractice.TabIndex = 94
		'
		'TabPage1
		'
		Me.TabPage1.Controls.Add(Me.gbKeyboard)
		Me.TabPage1.Controls.Add(Me.Label13)
		Me.TabPage1.Controls.Add(Me.Label1)
		Me.TabPage1.Controls.Add(Me.Label12)
		Me.TabPage1.Controls.Add(Me.Panel10)
		Me.TabPage1.Controls.Add(Me.Panel6)
		Me.TabPage1.Controls.Add(Me.cmdStop)
		Me.TabPage1.Controls.Add(Me.cmdStart)
		Me.TabPage1.Controls.Add(Me.lblTimeElapsed)
		Me.TabPage1.Controls.Add(Me.lblElapsed)
		Me.TabPage1.Controls.Add(Me.Panel8)
		Me.TabPage1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TabPage1.Location = New System.Drawing.Point(4, 25)
		Me.TabPage1.Name = "TabPage1"
		Me.TabPage1.Size = New System.Drawing.Size(628, 330)
		Me.TabPage1.TabIndex = 0
		Me.TabPage1.Text = "Practice"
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
		Me.gbKeyboard.Location = New System.Drawing.Point(4, 68)
		Me.gbKeyboard.Name = "gbKeyboard"
		Me.gbKeyboard.Size = New System.Drawing.Size(438, 155)
		Me.gbKeyboard.TabIndex = 129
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
		'Label13
		'
		Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
		Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label13.ForeColor = System.Drawing.Color.White
		Me.Label13.Location = New System.Drawing.Point(450, 4)
		Me.Label13.Name = "Label13"
		Me.Label13.Size = New System.Drawing.Size(173, 17)
		Me.Label13.TabIndex = 128
		Me.Label13.Text = "Status"
		Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
		Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.White
		Me.Label1.Location = New System.Drawing.Point(4, 4)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(438, 17)
		Me.Label1.TabIndex = 127
		Me.Label1.Text = "Practice Options"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label12
		'
		Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
		Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.ForeColor = System.Drawing.Color.White
		Me.Label12.Location = New System.Drawing.Point(4, 230)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(438, 19)
		Me.Label12.TabIndex = 125
		Me.Label12.Text = "Practice Area"
		Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Panel10
		'
		Me.Panel10.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel10.Controls.Add(Me.picTargetWPM)
		Me.Panel10.Controls.Add(Me.lblCurrentWPM)
		Me.Panel10.Controls.Add(Me.Label10)
		Me.Panel10.Controls.Add(Me.picIncorrect)
		Me.Panel10.Controls.Add(Me.lblStatus)
		Me.Panel10.Controls.Add(Me.picCorrect)
		Me.Panel10.Controls.Add(Me.lblWPM_TopProgress)
		Me.Panel10.Controls.Add(Me.lblWPM_BackProgress)
		Me.Panel10.Location = New System.Drawing.Point(450, 20)
		Me.Panel10.Name = "Panel10"
		Me.Panel10.Size = New System.Drawing.Size(173, 202)
		Me.Panel10.TabIndex = 123
		'
		'picTargetWPM
		'
		Me.picTargetWPM.Image = CType(resources.GetObject("picTargetWPM.Image"), System.Drawing.Image)
		Me.picTargetWPM.Location = New System.Drawing.Point(114, 170)
		Me.picTargetWPM.Name = "picTargetWPM"
		Me.picTargetWPM.Size = New System.Drawing.Size(10, 8)
		Me.picTargetWPM.TabIndex = 118
		Me.picTargetWPM.TabStop = False
		'
		'lblCurrentWPM
		'
		Me.lblCurrentWPM.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCurrentWPM.Location = New System.Drawing.Point(9, 180)
		Me.lblCurrentWPM.Name = "lblCurrentWPM"
		Me.lblCurrentWPM.Size = New System.Drawing.Size(151, 17)
		Me.lblCurrentWPM.TabIndex = 117
		Me.lblCurrentWPM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label10
		'
		Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.Location = New System.Drawing.Point(9, 130)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(151, 17)
		Me.Label10.TabIndex = 116
		Me.Label10.Text = "Words Per Minute"
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'picIncorrect
		'
		Me.picIncorrect.Image = CType(resources.GetObject("picIncorrect.Image"), System.Drawing.Image)
		Me.picIncorrect.Location = New System.Drawing.Point(49, 44)
		Me.picIncorrect.Name = "picIncorrect"
		Me.picIncorrect.Size = New System.Drawing.Size(72, 66)
		Me.picIncorrect.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picIncorrect.TabIndex = 112
		Me.picIncorrect.TabStop = False
		'
		'lblStatus
		'
		Me.lblStatus.BackColor = System.Drawing.Color.Transparent
		Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblStatus.ForeColor = System.Drawing.Color.Black
		Me.lblStatus.Location = New System.Drawing.Point(36, 44)
		Me.lblStatus.Name = "lblStatus"
		Me.lblStatus.Size = New System.Drawing.Size(103, 66)
		Me.lblStatus.TabIndex = 111
		Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'picCorrect
		'
		Me.picCorrect.Image = CType(resources.GetObject("picCorrect.Image"), System.Drawing.Image)
		Me.picCorrect.Location = New System.Drawing.Point(49, 44)
		Me.picCorrect.Name = "picCorrect"
		Me.picCorrect.Size = New System.Drawing.Size(72, 66)
		Me.picCorrect.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picCorrect.TabIndex = 113
		Me.picCorrect.TabStop = False
		'
		'lblWPM_TopProgress
		'
		Me.lblWPM_TopProgress.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(74, Byte), Integer))
		Me.lblWPM_TopProgress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblWPM_TopProgress.Location = New System.Drawing.Point(9, 150)
		Me.lblWPM_TopProgress.Name = "lblWPM_TopProgress"
		Me.lblWPM_TopProgress.Size = New System.Drawing.Size(151, 20)
		Me.lblWPM_TopProgress.TabIndex = 115
		'
		'lblWPM_BackProgress
		'
		Me.lblWPM_BackProgress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblWPM_BackProgress.Location = New System.Drawing.Point(10, 150)
		Me.lblWPM_BackProgress.Name = "lblWPM_BackProgress"
		Me.lblWPM_BackProgress.Size = New System.Drawing.Size(150, 20)
		Me.lblWPM_BackProgress.TabIndex = 114
		'
		'Panel6
		'
		Me.Panel6.BackColor = System.Drawing.Color.LightGray
		Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel6.Controls.Add(Me.txtEnteredSentence)
		Me.Panel6.Controls.Add(Me.rtfSentence)
		Me.Panel6.Location = New System.Drawing.Point(4, 246)
		Me.Panel6.Name = "Panel6"
		Me.Panel6.Size = New System.Drawing.Size(438, 74)
		Me.Panel6.TabIndex = 120
		'
		'txtEnteredSentence
		'
		Me.txtEnteredSentence.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtEnteredSentence.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtEnteredSentence.Location = New System.Drawing.Point(3, 42)
		Me.txtEnteredSentence.Name = "txtEnteredSentence"
		Me.txtEnteredSentence.Size = New System.Drawing.Size(429, 26)
		Me.txtEnteredSentence.TabIndex = 3
		Me.txtEnteredSentence.Text = ""
		'
		'rtfSentence
		'
		Me.rtfSentence.BackColor = System.Drawing.Color.White
		Me.rtfSentence.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.rtfSentence.Location = New System.Drawing.Point(3, 6)
		Me.rtfSentence.Multiline = False
		Me.rtfSentence.Name = "rtfSentence"
		Me.rtfSentence.ReadOnly = True
		Me.rtfSentence.Size = New System.Drawing.Size(429, 27)
		Me.rtfSentence.TabIndex = 2
		Me.rtfSentence.Text = ""
		'
		'cmdStop
		'
		Me.cmdStop.BackColor = System.Drawing.SystemColors.Control
		Me.cmdStop.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.cmdStop.Image = CType(resources.GetObject("cmdStop.Image"), System.Drawing.Image)
		Me.cmdStop.Location = New System.Drawing.Point(534, 284)
		Me.cmdStop.Name = "cmdStop"
		Me.cmdStop.Size = New System.Drawing.Size(72, 37)
		Me.cmdStop.TabIndex = 112
		'
		'cmdStart
		'
		Me.cmdStart.BackColor = System.Drawing.SystemColors.Control
		Me.cmdStart.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.cmdStart.Image = CType(resources.GetObject("cmdStart.Image"), System.Drawing.Image)
		Me.cmdStart.Location = New System.Drawing.Point(450, 284)
		Me.cmdStart.Name = "cmdStart"
		Me.cmdStart.Size = New System.Drawing.Size(72, 37)
		Me.cmdStart.TabIndex = 111
		'
		'lblTimeElapsed
		'
		Me.lblTimeElapsed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblTimeElapsed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTimeElapsed.ForeColor = System.Drawing.Color.Navy
		Me.lblTimeElapsed.Location = New System.Drawing.Point(450, 250)
		Me.lblTimeElapsed.Name = "lblTimeElapsed"
		Me.lblTimeElapsed.Size = New System.Drawing.Size(173, 26)
		Me.lblTimeElapsed.TabIndex = 89
		Me.lblTimeElapsed.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lblElapsed
		'
		Me.lblElapsed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblElapsed.Location = New System.Drawing.Point(450, 230)
		Me.lblElapsed.Name = "lblElapsed"
		Me.lblElapsed.Size = New System.Drawing.Size(110, 18)
		Me.lblElapsed.TabIndex = 91
		Me.lblElapsed.Text = "Elapsed Time:"
		Me.lblElapsed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Panel8
		'
		Me.Panel8.BackColor = System.Drawing.Color.LightSteelBlue
		Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel8.Controls.Add(Me.Label14)
		Me.Panel8.Controls.Add(Me.udNumberofSentences)
		Me.Panel8.Controls.Add(Me.cmdChangeSentences)
		Me.Panel8.Location = New System.Drawing.Point(4, 20)
		Me.Panel8.Name = "Panel8"
		Me.Panel8.Size = New System.Drawing.Size(438, 43)
		Me.Panel8.TabIndex = 119
		'
		'Label14
		'
		Me.Label14.Location = New System.Drawing.Point(17, 12)
		Me.Label14.Name = "Label14"
		Me.Label14.Size = New System.Drawing.Size(84, 17)
		Me.Label14.TabIndex = 1
		Me.Label14.Text = "Sentences #:"
		'
		'udNumberofSentences
		'
		Me.udNumberofSentences.Location = New System.Drawing.Point(110, 9)
		Me.udNumberofSentences.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.udNumberofSentences.Name = "udNumberofSentences"
		Me.udNumberofSentences.Size = New System.Drawing.Size(57, 23)
		Me.udNumberofSentences.TabIndex = 0
		Me.udNumberofSentences.Value = New Decimal(New Integer() {1, 0, 0, 0})
		'
		'cmdChangeSentences
		'
		Me.cmdChangeSentences.BackColor = System.Drawing.SystemColors.Control
		Me.cmdChangeSentences.Cursor = System.Windows.Forms.Cursors.Hand
		Me.cmdChangeSentences.Image = CType(resources.GetObject("cmdChangeSentences.Image"), System.Drawing.Image)
		Me.cmdChangeSentences.Location = New System.Drawing.Point(294, 6)
		Me.cmdChangeSentences.Name = "cmdChangeSentences"
		Me.cmdChangeSentences.Size = New System.Drawing.Size(129, 30)
		Me.cmdChangeSentences.TabIndex = 2
		'
		'TabPage2
		'
		Me.TabPage2.Controls.Add(Me.Label11)
		Me.TabPage2.Controls.Add(Me.lblViewedSentenceResults)
		Me.TabPage2.Controls.Add(Me.Panel1)
		Me.TabPage2.Controls.Add(Me.dgWordSummary)
		Me.TabPage2.Controls.Add(Me.Panel4)
		Me.TabPage2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TabPage2.Location = New System.Drawing.Point(4, 25)
		Me.TabPage2.Name = "TabPage2"
		Me.TabPage2.Size = New System.Drawing.Size(628, 330)
		Me.TabPage2.TabIndex = 1
		Me.TabPage2.Text = "Results"
		Me.TabPage2.ToolTipText = "Displays the results of your last home row practice."
		Me.TabPage2.Visible = False
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
		Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label11.ForeColor = System.Drawing.Color.White
		Me.Label11.Location = New System.Drawing.Point(4, 4)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(429, 19)
		Me.Label11.TabIndex = 118
		Me.Label11.Text = "Totals and Percentages (All Sentences)"
		Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblViewedSentenceResults
		'
		Me.lblViewedSentenceResults.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
		Me.lblViewedSentenceResults.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblViewedSentenceResults.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblViewedSentenceResults.ForeColor = System.Drawing.Color.White
		Me.lblViewedSentenceResults.Location = New System.Drawing.Point(4, 116)
		Me.lblViewedSentenceResults.Name = "lblViewedSentenceResults"
		Me.lblViewedSentenceResults.Size = New System.Drawing.Size(429, 19)
		Me.lblViewedSentenceResults.TabIndex = 116
		Me.lblViewedSentenceResults.Text = "Sentence Totals"
		Me.lblViewedSentenceResults.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Panel1
		'
		Me.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
		Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel1.Controls.Add(Me.lblIncorrectWordPercent)
		Me.Panel1.Controls.Add(Me.lblCorrectWordPercent)
		Me.Panel1.Controls.Add(Me.lblIncorrectWords)
		Me.Panel1.Controls.Add(Me.lblCorrectWords)
		Me.Panel1.Controls.Add(Me.Label9)
		Me.Panel1.Controls.Add(Me.Label8)
		Me.Panel1.Controls.Add(Me.Label7)
		Me.Panel1.Controls.Add(Me.Label6)
		Me.Panel1.Controls.Add(Me.lblTotalTime)
		Me.Panel1.Controls.Add(Me.Label5)
		Me.Panel1.Location = New System.Drawing.Point(4, 22)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(429, 85)
		Me.Panel1.TabIndex = 115
		'
		'lblIncorrectWordPercent
		'
		Me.lblIncorrectWordPercent.BackColor = System.Drawing.Color.WhiteSmoke
		Me.lblIncorrectWordPercent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblIncorrectWordPercent.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblIncorrectWordPercent.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.lblIncorrectWordPercent.Location = New System.Drawing.Point(333, 56)
		Me.lblIncorrectWordPercent.Name = "lblIncorrectWordPercent"
		Me.lblIncorrectWordPercent.Size = New System.Drawing.Size(88, 16)
		Me.lblIncorrectWordPercent.TabIndex = 101
		'
		'lblCorrectWordPercent
		'
		Me.lblCorrectWordPercent.BackColor = System.Drawing.Color.WhiteSmoke
		Me.lblCorrectWordPercent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblCorrectWordPercent.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCorrectWordPercent.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.lblCorrectWordPercent.Location = New System.Drawing.Point(333, 34)
		Me.lblCorrectWordPercent.Name = "lblCorrectWordPercent"
		Me.lblCorrectWordPercent.Size = New System.Drawing.Size(88, 16)
		Me.lblCorrectWordPercent.TabIndex = 100
		'
		'lblIncorrectWords
		'
		Me.lblIncorrectWords.BackColor = System.Drawing.Color.WhiteSmoke
		Me.lblIncorrectWords.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblIncorrectWords.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblIncorrectWords.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.lblIncorrectWords.Location = New System.Drawing.Point(120, 56)
		Me.lblIncorrectWords.Name = "lblIncorrectWords"
		Me.lblIncorrectWords.Size = New System.Drawing.Size(88, 16)
		Me.lblIncorrectWords.TabIndex = 99
		'
		'lblCorrectWords
		'
		Me.lblCorrectWords.BackColor = System.Drawing.Color.WhiteSmoke
		Me.lblCorrectWords.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblCorrectWords.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCorrectWords.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.lblCorrectWords.Location = New System.Drawing.Point(120, 34)
		Me.lblCorrectWords.Name = "lblCorrectWords"
		Me.lblCorrectWords.Size = New System.Drawing.Size(88, 16)
		Me.lblCorrectWords.TabIndex = 98
		'
		'Label9
		'
		Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.Location = New System.Drawing.Point(221, 56)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(119, 16)
		Me.Label9.TabIndex = 95
		Me.Label9.Text = "Incorrect Word %:"
		'
		'Label8
		'
		Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.Location = New System.Drawing.Point(221, 34)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(103, 16)
		Me.Label8.TabIndex = 94
		Me.Label8.Text = "Correct Word %:"
		'
		'Label7
		'
		Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.Location = New System.Drawing.Point(10, 56)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(111, 16)
		Me.Label7.TabIndex = 93
		Me.Label7.Text = "Incorrect Words:"
		'
		'Label6
		'
		Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.Location = New System.Drawing.Point(10, 34)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(95, 16)
		Me.Label6.TabIndex = 92
		Me.Label6.Text = "Correct Words:"
		'
		'lblTotalTime
		'
		Me.lblTotalTime.BackColor = System.Drawing.Color.WhiteSmoke
		Me.lblTotalTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblTotalTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTotalTime.ForeColor = System.Drawing.Color.Black
		Me.lblTotalTime.Location = New System.Drawing.Point(120, 10)
		Me.lblTotalTime.Name = "lblTotalTime"
		Me.lblTotalTime.Size = New System.Drawing.Size(301, 16)
		Me.lblTotalTime.TabIndex = 28
		'
		'Label5
		'
		Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.Label5.Location = New System.Drawing.Point(10, 10)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(103, 16)
		Me.Label5.TabIndex = 29
		Me.Label5.Text = "Practice Time:"
		'
		'dgWordSummary
		'
		Me.dgWordSummary.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
		Me.dgWordSummary.CaptionFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dgWordSummary.CaptionForeColor = System.Drawing.Color.White
		Me.dgWordSummary.CaptionText = "Word Accuracy"
		Me.dgWordSummary.DataMember = ""
		Me.dgWordSummary.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dgWordSummary.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.dgWordSummary.Location = New System.Drawing.Point(440, 4)
		Me.dgWordSummary.Name = "dgWordSummary"
		Me.dgWordSummary.Size = New System.Drawing.Size(184, 323)
		Me.dgWordSummary.TabIndex = 114
		'
		'Panel4
		'
		Me.Panel4.BackColor = System.Drawing.Color.LightSteelBlue
		Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel4.Controls.Add(Me.picAchievedWPM)
		Me.Panel4.Controls.Add(Me.lblWPM)
		Me.Panel4.Controls.Add(Me.Label15)
		Me.Panel4.Controls.Add(Me.lblSentenceTime)
		Me.Panel4.Controls.Add(Me.rtfEntered)
		Me.Panel4.Controls.Add(Me.rtfExpected)
		Me.Panel4.Controls.Add(Me.lblSentenceCorrectWords)
		Me.Panel4.Controls.Add(Me.lblSentenceIncorrectWords)
		Me.Panel4.Controls.Add(Me.lblSentenceIncorrectWordPercent)
		Me.Panel4.Controls.Add(Me.lblSentenceCorrectWordPercent)
		Me.Panel4.Controls.Add(Me.Label23)
		Me.Panel4.Controls.Add(Me.Label25)
		Me.Panel4.Controls.Add(Me.Label21)
		Me.Panel4.Controls.Add(Me.Label26)
		Me.Panel4.Controls.Add(Me.Label2)
		Me.Panel4.Controls.Add(Me.Label4)
		Me.Panel4.Controls.Add(Me.Label3)
		Me.Panel4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Panel4.Location = New System.Drawing.Point(4, 135)
		Me.Panel4.Name = "Panel4"
		Me.Panel4.Size = New System.Drawing.Size(429, 192)
		Me.Panel4.TabIndex = 106
		'
		'picAchievedWPM
		'
		Me.picAchievedWPM.Image = CType(resources.GetObject("picAchievedWPM.Image"), System.Drawing.Image)
		Me.picAchievedWPM.Location = New System.Drawing.Point(138, 160)
		Me.picAchievedWPM.Name = "picAchievedWPM"
		Me.picAchievedWPM.Size = New System.Drawing.Size(23, 23)
		Me.picAchievedWPM.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.picAchievedWPM.TabIndex = 170
		Me.picAchievedWPM.TabStop = False
		Me.picAchievedWPM.Visible = False
		'
		'lblWPM
		'
		Me.lblWPM.BackColor = System.Drawing.Color.WhiteSmoke
		Me.lblWPM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblWPM.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWPM.Location = New System.Drawing.Point(354, 163)
		Me.lblWPM.Name = "lblWPM"
		Me.lblWPM.Size = New System.Drawing.Size(64, 20)
		Me.lblWPM.TabIndex = 122
		'
		'Label15
		'
		Me.Label15.BackColor = System.Drawing.Color.LightSteelBlue
		Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label15.Location = New System.Drawing.Point(177, 163)
		Me.Label15.Name = "Label15"
		Me.Label15.Size = New System.Drawing.Size(181, 17)
		Me.Label15.TabIndex = 121
		Me.Label15.Text = "Words Per Minute (WPM):"
		'
		'lblSentenceTime
		'
		Me.lblSentenceTime.BackColor = System.Drawing.Color.AliceBlue
		Me.lblSentenceTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblSentenceTime.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSentenceTime.Location = New System.Drawing.Point(269, 59)
		Me.lblSentenceTime.Name = "lblSentenceTime"
		Me.lblSentenceTime.Size = New System.Drawing.Size(149, 20)
		Me.lblSentenceTime.TabIndex = 117
		Me.lblSentenceTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'rtfEntered
		'
		Me.rtfEntered.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.rtfEntered.Location = New System.Drawing.Point(5, 130)
		Me.rtfEntered.Multiline = False
		Me.rtfEntered.Name = "rtfEntered"
		Me.rtfEntered.ReadOnly = True
		Me.rtfEntered.Size = New System.Drawing.Size(413, 22)
		Me.rtfEntered.TabIndex = 114
		Me.rtfEntered.Text = ""
		'
		'rtfExpected
		'
		Me.rtfExpected.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.rtfExpected.Location = New System.Drawing.Point(5, 80)
		Me.rtfExpected.Multiline = False
		Me.rtfExpected.Name = "rtfExpected"
		Me.rtfExpected.ReadOnly = True
		Me.rtfExpected.Size = New System.Drawing.Size(413, 22)
		Me.rtfExpected.TabIndex = 113
		Me.rtfExpected.Text = ""
		'
		'lblSentenceCorrectWords
		'
		Me.lblSentenceCorrectWords.BackColor = System.Drawing.Color.WhiteSmoke
		Me.lblSentenceCorrectWords.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblSentenceCorrectWords.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSentenceCorrectWords.Location = New System.Drawing.Point(120, 7)
		Me.lblSentenceCorrectWords.Name = "lblSentenceCorrectWords"
		Me.lblSentenceCorrectWords.Size = New System.Drawing.Size(88, 16)
		Me.lblSentenceCorrectWords.TabIndex = 112
		'
		'lblSentenceIncorrectWords
		'
		Me.lblSentenceIncorrectWords.BackColor = System.Drawing.Color.WhiteSmoke
		Me.lblSentenceIncorrectWords.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblSentenceIncorrectWords.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSentenceIncorrectWords.Location = New System.Drawing.Point(120, 28)
		Me.lblSentenceIncorrectWords.Name = "lblSentenceIncorrectWords"
		Me.lblSentenceIncorrectWords.Size = New System.Drawing.Size(88, 16)
		Me.lblSentenceIncorrectWords.TabIndex = 109
		'
		'lblSentenceIncorrectWordPercent
		'
		Me.lblSentenceIncorrectWordPercent.BackColor = System.Drawing.Color.WhiteSmoke
		Me.lblSentenceIncorrectWordPercent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblSentenceIncorrectWordPercent.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSentenceIncorrectWordPercent.Location = New System.Drawing.Point(330, 28)
		Me.lblSentenceIncorrectWordPercent.Name = "lblSentenceIncorrectWordPercent"
		Me.lblSentenceIncorrectWordPercent.Size = New System.Drawing.Size(88, 16)
		Me.lblSentenceIncorrectWordPercent.TabIndex = 111
		'
		'lblSentenceCorrectWordPercent
		'
		Me.lblSentenceCorrectWordPercent.BackColor = System.Drawing.Color.WhiteSmoke
		Me.lblSentenceCorrectWordPercent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblSentenceCorrectWordPercent.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSentenceCorrectWordPercent.Location = New System.Drawing.Point(330, 7)
		Me.lblSentenceCorrectWordPercent.Name = "lblSentenceCorrectWordPercent"
		Me.lblSentenceCorrectWordPercent.Size = New System.Drawing.Size(88, 16)
		Me.lblSentenceCorrectWordPercent.TabIndex = 107
		'
		'Label23
		'
		Me.Label23.BackColor = System.Drawing.Color.LightSteelBlue
		Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label23.Location = New System.Drawing.Point(218, 29)
		Me.Label23.Name = "Label23"
		Me.Label23.Size = New System.Drawing.Size(119, 14)
		Me.Label23.TabIndex = 110
		Me.Label23.Text = "Incorrect Word %:"
		'
		'Label25
		'
		Me.Label25.BackColor = System.Drawing.Color.LightSteelBlue
		Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label25.Location = New System.Drawing.Point(218, 8)
		Me.Label25.Name = "Label25"
		Me.Label25.Size = New System.Drawing.Size(119, 14)
		Me.Label25.TabIndex = 106
		Me.Label25.Text = "Correct Word %:"
		'
		'Label21
		'
		Me.Label21.BackColor = System.Drawing.Color.LightSteelBlue
		Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label21.Location = New System.Drawing.Point(10, 29)
		Me.Label21.Name = "Label21"
		Me.Label21.Size = New System.Drawing.Size(103, 14)
		Me.Label21.TabIndex = 108
		Me.Label21.Text = "Incorrect Words:"
		'
		'Label26
		'
		Me.Label26.BackColor = System.Drawing.Color.LightSteelBlue
		Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label26.Location = New System.Drawing.Point(10, 8)
		Me.Label26.Name = "Label26"
		Me.Label26.Size = New System.Drawing.Size(96, 14)
		Me.Label26.TabIndex = 105
		Me.Label26.Text = "Correct Words:"
		'
		'Label2
		'
		Me.Label2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.Location = New System.Drawing.Point(7, 110)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(145, 18)
		Me.Label2.TabIndex = 116
		Me.Label2.Text = "Entered Sentence"
		'
		'Label4
		'
		Me.Label4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.Location = New System.Drawing.Point(7, 58)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(160, 20)
		Me.Label4.TabIndex = 115
		Me.Label4.Text = "Expected Sentence"
		'
		'Label3
		'
		Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.Location = New System.Drawing.Point(172, 58)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(98, 18)
		Me.Label3.TabIndex = 118
		Me.Label3.Text = "Sentence Time:"
		'
		'lblPracticeSaved
		'
		Me.lblPracticeSaved.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblPracticeSaved.ForeColor = System.Drawing.Color.Red
		Me.lblPracticeSaved.Location = New System.Drawing.Point(343, 374)
		Me.lblPracticeSaved.Name = "lblPracticeSaved"
		Me.lblPracticeSaved.Size = New System.Drawing.Size(125, 18)
		Me.lblPracticeSaved.TabIndex = 102
		Me.lblPracticeSaved.Text = "Practice Saved!"
		Me.lblPracticeSaved.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.lblPracticeSaved.Visible = False
		'
		'cmdSave
		'
		Me.cmdSave.Enabled = False
		Me.cmdSave.Image = CType(resources.GetObject("cmdSave.Image"), System.Drawing.Image)
		Me.cmdSave.Location = New System.Drawing.Point(471, 368)
		Me.cmdSave.Name = "cmdSave"
		Me.cmdSave.Size = New System.Drawing.Size(80, 26)
		Me.cmdSave.TabIndex = 96
		'
		'cmdClose
		'
		Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
		Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.cmdClose.Image = CType(resources.GetObject("cmdClose.Image"), System.Drawing.Image)
		Me.cmdClose.Location = New System.Drawing.Point(561, 368)
		Me.cmdClose.Name = "cmdClose"
		Me.cmdClose.Size = New System.Drawing.Size(80, 26)
		Me.cmdClose.TabIndex = 95
		'
		'CountToStart
		'
		Me.CountToStart.Interval = 1000
		'
		'frmSentencePractice
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(7, 15)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(646, 399)
		Me.Controls.Add(Me.cmdSave)
		Me.Controls.Add(Me.cmdClose)
		Me.Controls.Add(Me.lblPracticeSaved)
		Me.Controls.Add(Me.tbSentencePractice)
		Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Name = "frmSentencePractice"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Lesson 3 - Sentence Practice"
		Me.tbSentencePractice.ResumeLayout(False)
		Me.TabPage1.ResumeLayout(False)
		Me.gbKeyboard.ResumeLayout(False)
		Me.Panel10.ResumeLayout(False)
		Me.Panel6.ResumeLayout(False)
		Me.Panel8.ResumeLayout(False)
		CType(Me.udNumberofSentences, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TabPage2.ResumeLayout(False)
		Me.Panel1.ResumeLayout(False)
		CType(Me.dgWordSummary, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Panel4.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub

#End Region

End Class
