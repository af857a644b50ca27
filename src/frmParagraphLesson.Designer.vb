Partial Class frmParagraphLesson
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmdStop As System.Windows.Forms.Button
    Friend WithEvents ElapsedTime As System.Windows.Forms.Timer
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents cmdChangeParagraphs As System.Windows.Forms.Button
    Friend WithEvents udParagraphNumber As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtEnteredParagraph As System.Windows.Forms.TextBox
    Friend WithEvents rtfParagraph As System.Windows.Forms.RichTextBox
    Friend WithEvents tbParagraph As System.Windows.Forms.TabControl
    Friend WithEvents rtfExpectedResults As System.Windows.Forms.RichTextBox
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents rtfEnteredResults As System.Windows.Forms.RichTextBox
    Friend WithEvents lblIncorrectWordPercent As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents lblCorrectWordPercent As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents lblIncorrectWords As System.Windows.Forms.Label
    Friend WithEvents lblElapsed As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents lblCorrectWords As System.Windows.Forms.Label
    Friend WithEvents cmdStart As System.Windows.Forms.Button
    Friend WithEvents dgWordSummary As System.Windows.Forms.DataGrid
    Friend WithEvents picCorrect As System.Windows.Forms.PictureBox
    Friend WithEvents lblTimeElapsed As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblWPMLabel As System.Windows.Forms.Label
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents picIncorrect As System.Windows.Forms.PictureBox
    Friend WithEvents lblWPM As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblPracticeSaved As System.Windows.Forms.Label
    Friend WithEvents lblCurrentWPM As System.Windows.Forms.Label
    Friend WithEvents lblWPM_TopProgress As System.Windows.Forms.Label
    Friend WithEvents lblWPM_BackProgress As System.Windows.Forms.Label
    Public WithEvents picTargetWPM As System.Windows.Forms.PictureBox
    Friend WithEvents lblTotalTime As System.Windows.Forms.Label
    Friend WithEvents picAchievedWPM As System.Windows.Forms.PictureBox
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents CountToStart As System.Windows.Forms.Timer
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmParagraphLesson))
        Me.tbParagraph = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.txtEnteredParagraph = New System.Windows.Forms.TextBox
        Me.rtfParagraph = New System.Windows.Forms.RichTextBox
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label14 = New System.Windows.Forms.Label
        Me.udParagraphNumber = New System.Windows.Forms.NumericUpDown
        Me.cmdChangeParagraphs = New System.Windows.Forms.Button
        Me.cmdStop = New System.Windows.Forms.Button
        Me.cmdStart = New System.Windows.Forms.Button
        Me.lblTimeElapsed = New System.Windows.Forms.Label
        Me.lblElapsed = New System.Windows.Forms.Label
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.picTargetWPM = New System.Windows.Forms.PictureBox
        Me.lblCurrentWPM = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblWPM_TopProgress = New System.Windows.Forms.Label
        Me.lblWPM_BackProgress = New System.Windows.Forms.Label
        Me.picIncorrect = New System.Windows.Forms.PictureBox
        Me.picCorrect = New System.Windows.Forms.PictureBox
        Me.lblStatus = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.dgWordSummary = New System.Windows.Forms.DataGrid
        Me.Panel3 = New System.Windows.Forms.Panel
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
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lblWPM = New System.Windows.Forms.Label
        Me.rtfEnteredResults = New System.Windows.Forms.RichTextBox
        Me.rtfExpectedResults = New System.Windows.Forms.RichTextBox
        Me.lblWPMLabel = New System.Windows.Forms.Label
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.ElapsedTime = New System.Windows.Forms.Timer(Me.components)
        Me.CountToStart = New System.Windows.Forms.Timer(Me.components)
        Me.lblPracticeSaved = New System.Windows.Forms.Label
        Me.picAchievedWPM = New System.Windows.Forms.PictureBox
        Me.tbParagraph.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.udParagraphNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.dgWordSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'tbParagraph
        '
        Me.tbParagraph.Controls.Add(Me.TabPage1)
        Me.tbParagraph.Controls.Add(Me.TabPage2)
        Me.tbParagraph.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbParagraph.Location = New System.Drawing.Point(4, 3)
        Me.tbParagraph.Name = "tbParagraph"
        Me.tbParagraph.SelectedIndex = 0
        Me.tbParagraph.Size = New System.Drawing.Size(651, 371)
        Me.tbParagraph.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Panel6)
        Me.TabPage1.Controls.Add(Me.Panel8)
        Me.TabPage1.Controls.Add(Me.cmdStop)
        Me.TabPage1.Controls.Add(Me.cmdStart)
        Me.TabPage1.Controls.Add(Me.lblTimeElapsed)
        Me.TabPage1.Controls.Add(Me.lblElapsed)
        Me.TabPage1.Controls.Add(Me.Panel10)
        Me.TabPage1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(643, 342)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Practice"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(473, 6)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(168, 18)
        Me.Label13.TabIndex = 136
        Me.Label13.Text = "Status"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(2, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(466, 18)
        Me.Label1.TabIndex = 135
        Me.Label1.Text = "Practice Options"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(2, 75)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(466, 18)
        Me.Label12.TabIndex = 134
        Me.Label12.Text = "Practice Area"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.LightGray
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.txtEnteredParagraph)
        Me.Panel6.Controls.Add(Me.rtfParagraph)
        Me.Panel6.Location = New System.Drawing.Point(2, 93)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(466, 213)
        Me.Panel6.TabIndex = 133
        '
        'txtEnteredParagraph
        '
        Me.txtEnteredParagraph.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnteredParagraph.Location = New System.Drawing.Point(10, 108)
        Me.txtEnteredParagraph.Multiline = True
        Me.txtEnteredParagraph.Name = "txtEnteredParagraph"
        Me.txtEnteredParagraph.Size = New System.Drawing.Size(442, 97)
        Me.txtEnteredParagraph.TabIndex = 3
        Me.txtEnteredParagraph.Text = ""
        '
        'rtfParagraph
        '
        Me.rtfParagraph.BackColor = System.Drawing.Color.White
        Me.rtfParagraph.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtfParagraph.Location = New System.Drawing.Point(10, 5)
        Me.rtfParagraph.Name = "rtfParagraph"
        Me.rtfParagraph.ReadOnly = True
        Me.rtfParagraph.Size = New System.Drawing.Size(442, 97)
        Me.rtfParagraph.TabIndex = 2
        Me.rtfParagraph.Text = ""
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label14)
        Me.Panel8.Controls.Add(Me.udParagraphNumber)
        Me.Panel8.Controls.Add(Me.cmdChangeParagraphs)
        Me.Panel8.Location = New System.Drawing.Point(2, 25)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(466, 43)
        Me.Panel8.TabIndex = 132
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(17, 14)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(79, 17)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Paragraph #"
        '
        'udParagraphNumber
        '
        Me.udParagraphNumber.Location = New System.Drawing.Point(104, 11)
        Me.udParagraphNumber.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.udParagraphNumber.Name = "udParagraphNumber"
        Me.udParagraphNumber.Size = New System.Drawing.Size(59, 23)
        Me.udParagraphNumber.TabIndex = 0
        Me.udParagraphNumber.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cmdChangeParagraphs
        '
        Me.cmdChangeParagraphs.BackColor = System.Drawing.SystemColors.Control
        Me.cmdChangeParagraphs.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdChangeParagraphs.Image = CType(resources.GetObject("cmdChangeParagraphs.Image"), System.Drawing.Image)
        Me.cmdChangeParagraphs.Location = New System.Drawing.Point(321, 7)
        Me.cmdChangeParagraphs.Name = "cmdChangeParagraphs"
        Me.cmdChangeParagraphs.Size = New System.Drawing.Size(132, 29)
        Me.cmdChangeParagraphs.TabIndex = 2
        '
        'cmdStop
        '
        Me.cmdStop.BackColor = System.Drawing.SystemColors.Control
        Me.cmdStop.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.cmdStop.Image = CType(resources.GetObject("cmdStop.Image"), System.Drawing.Image)
        Me.cmdStop.Location = New System.Drawing.Point(563, 260)
        Me.cmdStop.Name = "cmdStop"
        Me.cmdStop.Size = New System.Drawing.Size(72, 39)
        Me.cmdStop.TabIndex = 130
        '
        'cmdStart
        '
        Me.cmdStart.BackColor = System.Drawing.SystemColors.Control
        Me.cmdStart.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.cmdStart.Image = CType(resources.GetObject("cmdStart.Image"), System.Drawing.Image)
        Me.cmdStart.Location = New System.Drawing.Point(475, 260)
        Me.cmdStart.Name = "cmdStart"
        Me.cmdStart.Size = New System.Drawing.Size(72, 39)
        Me.cmdStart.TabIndex = 129
        '
        'lblTimeElapsed
        '
        Me.lblTimeElapsed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTimeElapsed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeElapsed.ForeColor = System.Drawing.Color.Navy
        Me.lblTimeElapsed.Location = New System.Drawing.Point(288, 312)
        Me.lblTimeElapsed.Name = "lblTimeElapsed"
        Me.lblTimeElapsed.Size = New System.Drawing.Size(180, 20)
        Me.lblTimeElapsed.TabIndex = 127
        Me.lblTimeElapsed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblElapsed
        '
        Me.lblElapsed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElapsed.Location = New System.Drawing.Point(179, 312)
        Me.lblElapsed.Name = "lblElapsed"
        Me.lblElapsed.Size = New System.Drawing.Size(108, 20)
        Me.lblElapsed.TabIndex = 128
        Me.lblElapsed.Text = "Elapsed Time:"
        Me.lblElapsed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.picTargetWPM)
        Me.Panel10.Controls.Add(Me.lblCurrentWPM)
        Me.Panel10.Controls.Add(Me.Label10)
        Me.Panel10.Controls.Add(Me.lblWPM_TopProgress)
        Me.Panel10.Controls.Add(Me.lblWPM_BackProgress)
        Me.Panel10.Controls.Add(Me.picIncorrect)
        Me.Panel10.Controls.Add(Me.picCorrect)
        Me.Panel10.Controls.Add(Me.lblStatus)
        Me.Panel10.Location = New System.Drawing.Point(473, 25)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(168, 223)
        Me.Panel10.TabIndex = 125
        '
        'picTargetWPM
        '
        Me.picTargetWPM.Image = CType(resources.GetObject("picTargetWPM.Image"), System.Drawing.Image)
        Me.picTargetWPM.Location = New System.Drawing.Point(78, 190)
        Me.picTargetWPM.Name = "picTargetWPM"
        Me.picTargetWPM.Size = New System.Drawing.Size(10, 8)
        Me.picTargetWPM.TabIndex = 163
        Me.picTargetWPM.TabStop = False
        '
        'lblCurrentWPM
        '
        Me.lblCurrentWPM.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentWPM.Location = New System.Drawing.Point(8, 200)
        Me.lblCurrentWPM.Name = "lblCurrentWPM"
        Me.lblCurrentWPM.Size = New System.Drawing.Size(152, 17)
        Me.lblCurrentWPM.TabIndex = 162
        Me.lblCurrentWPM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 150)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(152, 17)
        Me.Label10.TabIndex = 161
        Me.Label10.Text = "Words Per Minute"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWPM_TopProgress
        '
        Me.lblWPM_TopProgress.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lblWPM_TopProgress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWPM_TopProgress.Location = New System.Drawing.Point(8, 170)
        Me.lblWPM_TopProgress.Name = "lblWPM_TopProgress"
        Me.lblWPM_TopProgress.Size = New System.Drawing.Size(152, 20)
        Me.lblWPM_TopProgress.TabIndex = 160
        '
        'lblWPM_BackProgress
        '
        Me.lblWPM_BackProgress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWPM_BackProgress.Location = New System.Drawing.Point(8, 170)
        Me.lblWPM_BackProgress.Name = "lblWPM_BackProgress"
        Me.lblWPM_BackProgress.Size = New System.Drawing.Size(152, 20)
        Me.lblWPM_BackProgress.TabIndex = 159
        '
        'picIncorrect
        '
        Me.picIncorrect.Image = CType(resources.GetObject("picIncorrect.Image"), System.Drawing.Image)
        Me.picIncorrect.Location = New System.Drawing.Point(45, 66)
        Me.picIncorrect.Name = "picIncorrect"
        Me.picIncorrect.Size = New System.Drawing.Size(72, 66)
        Me.picIncorrect.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picIncorrect.TabIndex = 150
        Me.picIncorrect.TabStop = False
        '
        'picCorrect
        '
        Me.picCorrect.Image = CType(resources.GetObject("picCorrect.Image"), System.Drawing.Image)
        Me.picCorrect.Location = New System.Drawing.Point(45, 66)
        Me.picCorrect.Name = "picCorrect"
        Me.picCorrect.Size = New System.Drawing.Size(72, 66)
        Me.picCorrect.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCorrect.TabIndex = 149
        Me.picCorrect.TabStop = False
        '
        'lblStatus
        '
        Me.lblStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.Black
        Me.lblStatus.Location = New System.Drawing.Point(22, 66)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(118, 66)
        Me.lblStatus.TabIndex = 148
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.dgWordSummary)
        Me.TabPage2.Controls.Add(Me.Panel3)
        Me.TabPage2.Controls.Add(Me.Panel2)
        Me.TabPage2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(643, 342)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Results"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(2, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(453, 18)
        Me.Label3.TabIndex = 141
        Me.Label3.Text = "Totals and Percentages"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(2, 89)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(453, 17)
        Me.Label2.TabIndex = 140
        Me.Label2.Text = "Practice Area"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.dgWordSummary.Location = New System.Drawing.Point(458, 2)
        Me.dgWordSummary.Name = "dgWordSummary"
        Me.dgWordSummary.Size = New System.Drawing.Size(182, 338)
        Me.dgWordSummary.TabIndex = 139
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.lblIncorrectWordPercent)
        Me.Panel3.Controls.Add(Me.lblCorrectWordPercent)
        Me.Panel3.Controls.Add(Me.lblIncorrectWords)
        Me.Panel3.Controls.Add(Me.lblCorrectWords)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.lblTotalTime)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Location = New System.Drawing.Point(2, 20)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(453, 65)
        Me.Panel3.TabIndex = 137
        '
        'lblIncorrectWordPercent
        '
        Me.lblIncorrectWordPercent.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblIncorrectWordPercent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIncorrectWordPercent.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncorrectWordPercent.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblIncorrectWordPercent.Location = New System.Drawing.Point(313, 24)
        Me.lblIncorrectWordPercent.Name = "lblIncorrectWordPercent"
        Me.lblIncorrectWordPercent.Size = New System.Drawing.Size(58, 16)
        Me.lblIncorrectWordPercent.TabIndex = 123
        '
        'lblCorrectWordPercent
        '
        Me.lblCorrectWordPercent.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCorrectWordPercent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCorrectWordPercent.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorrectWordPercent.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblCorrectWordPercent.Location = New System.Drawing.Point(313, 3)
        Me.lblCorrectWordPercent.Name = "lblCorrectWordPercent"
        Me.lblCorrectWordPercent.Size = New System.Drawing.Size(58, 16)
        Me.lblCorrectWordPercent.TabIndex = 122
        '
        'lblIncorrectWords
        '
        Me.lblIncorrectWords.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblIncorrectWords.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIncorrectWords.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncorrectWords.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblIncorrectWords.Location = New System.Drawing.Point(141, 24)
        Me.lblIncorrectWords.Name = "lblIncorrectWords"
        Me.lblIncorrectWords.Size = New System.Drawing.Size(58, 16)
        Me.lblIncorrectWords.TabIndex = 121
        '
        'lblCorrectWords
        '
        Me.lblCorrectWords.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCorrectWords.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCorrectWords.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorrectWords.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblCorrectWords.Location = New System.Drawing.Point(141, 3)
        Me.lblCorrectWords.Name = "lblCorrectWords"
        Me.lblCorrectWords.Size = New System.Drawing.Size(58, 16)
        Me.lblCorrectWords.TabIndex = 120
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(215, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(99, 16)
        Me.Label9.TabIndex = 119
        Me.Label9.Text = "Incorrect Word %:"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(215, 3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(99, 16)
        Me.Label8.TabIndex = 118
        Me.Label8.Text = "Correct Word %:"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(51, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 16)
        Me.Label7.TabIndex = 117
        Me.Label7.Text = "Incorrect Words:"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(51, 3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 16)
        Me.Label6.TabIndex = 116
        Me.Label6.Text = "Correct Words:"
        '
        'lblTotalTime
        '
        Me.lblTotalTime.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTotalTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalTime.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalTime.ForeColor = System.Drawing.Color.Black
        Me.lblTotalTime.Location = New System.Drawing.Point(141, 45)
        Me.lblTotalTime.Name = "lblTotalTime"
        Me.lblTotalTime.Size = New System.Drawing.Size(230, 19)
        Me.lblTotalTime.TabIndex = 114
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(51, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 16)
        Me.Label5.TabIndex = 115
        Me.Label5.Text = "Practice Time:"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.picAchievedWPM)
        Me.Panel2.Controls.Add(Me.lblWPM)
        Me.Panel2.Controls.Add(Me.rtfEnteredResults)
        Me.Panel2.Controls.Add(Me.rtfExpectedResults)
        Me.Panel2.Controls.Add(Me.lblWPMLabel)
        Me.Panel2.Location = New System.Drawing.Point(2, 106)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(453, 234)
        Me.Panel2.TabIndex = 135
        '
        'lblWPM
        '
        Me.lblWPM.BackColor = System.Drawing.Color.Gainsboro
        Me.lblWPM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWPM.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWPM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblWPM.Location = New System.Drawing.Point(391, 209)
        Me.lblWPM.Name = "lblWPM"
        Me.lblWPM.Size = New System.Drawing.Size(55, 20)
        Me.lblWPM.TabIndex = 5
        Me.lblWPM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rtfEnteredResults
        '
        Me.rtfEnteredResults.BackColor = System.Drawing.Color.White
        Me.rtfEnteredResults.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtfEnteredResults.Location = New System.Drawing.Point(4, 104)
        Me.rtfEnteredResults.Name = "rtfEnteredResults"
        Me.rtfEnteredResults.ReadOnly = True
        Me.rtfEnteredResults.Size = New System.Drawing.Size(442, 97)
        Me.rtfEnteredResults.TabIndex = 3
        Me.rtfEnteredResults.Text = ""
        '
        'rtfExpectedResults
        '
        Me.rtfExpectedResults.BackColor = System.Drawing.Color.White
        Me.rtfExpectedResults.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtfExpectedResults.Location = New System.Drawing.Point(4, 2)
        Me.rtfExpectedResults.Name = "rtfExpectedResults"
        Me.rtfExpectedResults.ReadOnly = True
        Me.rtfExpectedResults.Size = New System.Drawing.Size(442, 97)
        Me.rtfExpectedResults.TabIndex = 2
        Me.rtfExpectedResults.Text = ""
        '
        'lblWPMLabel
        '
        Me.lblWPMLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWPMLabel.Location = New System.Drawing.Point(216, 209)
        Me.lblWPMLabel.Name = "lblWPMLabel"
        Me.lblWPMLabel.Size = New System.Drawing.Size(168, 16)
        Me.lblWPMLabel.TabIndex = 4
        Me.lblWPMLabel.Text = "Words Per Minute (WPM):"
        '
        'cmdSave
        '
        Me.cmdSave.Enabled = False
        Me.cmdSave.Image = CType(resources.GetObject("cmdSave.Image"), System.Drawing.Image)
        Me.cmdSave.Location = New System.Drawing.Point(484, 378)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(80, 26)
        Me.cmdSave.TabIndex = 6
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.cmdClose.Image = CType(resources.GetObject("cmdClose.Image"), System.Drawing.Image)
        Me.cmdClose.Location = New System.Drawing.Point(575, 378)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(80, 26)
        Me.cmdClose.TabIndex = 5
        '
        'CountToStart
        '
        Me.CountToStart.Interval = 1000
        '
        'lblPracticeSaved
        '
        Me.lblPracticeSaved.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPracticeSaved.ForeColor = System.Drawing.Color.Red
        Me.lblPracticeSaved.Location = New System.Drawing.Point(358, 383)
        Me.lblPracticeSaved.Name = "lblPracticeSaved"
        Me.lblPracticeSaved.Size = New System.Drawing.Size(124, 20)
        Me.lblPracticeSaved.TabIndex = 103
        Me.lblPracticeSaved.Text = "Practice Saved!"
        Me.lblPracticeSaved.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPracticeSaved.Visible = False
        '
        'picAchievedWPM
        '
        Me.picAchievedWPM.Image = CType(resources.GetObject("picAchievedWPM.Image"), System.Drawing.Image)
        Me.picAchievedWPM.Location = New System.Drawing.Point(178, 206)
        Me.picAchievedWPM.Name = "picAchievedWPM"
        Me.picAchievedWPM.Size = New System.Drawing.Size(23, 23)
        Me.picAchievedWPM.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picAchievedWPM.TabIndex = 171
        Me.picAchievedWPM.TabStop = False
        Me.picAchievedWPM.Visible = False
        '
        'frmParagraphLesson
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 15)
        Me.ClientSize = New System.Drawing.Size(659, 412)
        Me.Controls.Add(Me.lblPracticeSaved)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.tbParagraph)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmParagraphLesson"
        Me.Text = "Lesson 4 - Paragraph Lesson"
        Me.tbParagraph.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        CType(Me.udParagraphNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        CType(Me.dgWordSummary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
