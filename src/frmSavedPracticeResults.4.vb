Imports HS.Utilities


Partial Public Class frmSavedPracticeResults
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSavedPracticeResults))
        Me.cmdClose = New System.Windows.Forms.Button
        Me.TabControl = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.tbHomeRow = New System.Windows.Forms.TabControl
        Me.tbHomeRowTotalsPercentages = New System.Windows.Forms.TabPage
        Me.lblHomeRowGraphTitle = New System.Windows.Forms.Label
        Me.lblHomeRowTotals = New System.Windows.Forms.Label
        Me.pnlHomeRow_Totals = New System.Windows.Forms.Panel
        Me.lblTotalTime = New System.Windows.Forms.Label
        Me.lblPercentageIncorrect = New System.Windows.Forms.Label
        Me.lblTotal = New System.Windows.Forms.Label
        Me.lblPercentageCorrect = New System.Windows.Forms.Label
        Me.lblIncorrect = New System.Windows.Forms.Label
        Me.lblCorrect = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.picGraph = New System.Windows.Forms.PictureBox
        Me.tbHomeRowKeyStats = New System.Windows.Forms.TabPage
        Me.ucKeyStatisticDisplay = New TypingTutor.KeyStatisticDisplay
        Me.dgCharacterResults = New System.Windows.Forms.DataGrid
        Me.dgSavedPractices = New System.Windows.Forms.DataGrid
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.lblRandomGraphTitle = New System.Windows.Forms.Label
        Me.lblRandomTotals = New System.Windows.Forms.Label
        Me.pnlRandom_Totals = New System.Windows.Forms.Panel
        Me.Label13 = New System.Windows.Forms.Label
        Me.lblFocus = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblTotalTime_Random = New System.Windows.Forms.Label
        Me.lblPercentageIncorrect_Random = New System.Windows.Forms.Label
        Me.lblTotal_Random = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.lblPercentageCorrect_Random = New System.Windows.Forms.Label
        Me.lblIncorrect_Random = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.lblCorrect_Random = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.picRandomGraph = New System.Windows.Forms.PictureBox
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.dgCharacterResults_Random = New System.Windows.Forms.DataGrid
        Me.ucRandomKeyStatisticDisplay = New TypingTutor.KeyStatisticDisplay
        Me.dgRandomSavedPractices = New System.Windows.Forms.DataGrid
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TabControl3 = New System.Windows.Forms.TabControl
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.Label1 = New System.Windows.Forms.Label
        Me.picSentenceGraph = New System.Windows.Forms.PictureBox
        Me.lblSentenceTotals = New System.Windows.Forms.Label
        Me.pnlSentence_Totals = New System.Windows.Forms.Panel
        Me.picTargetWPM = New System.Windows.Forms.PictureBox
        Me.lblSentencePracticeTime = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.lblWPM = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblIncorrectWordPercent = New System.Windows.Forms.Label
        Me.lblCorrectWordPercent = New System.Windows.Forms.Label
        Me.lblIncorrectWords = New System.Windows.Forms.Label
        Me.lblCorrectWords = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.lblTotalTime_Sentence = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblWPM_TopProgress = New System.Windows.Forms.Label
        Me.lblWPM_BackProgress = New System.Windows.Forms.Label
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.dgWordSummary = New System.Windows.Forms.DataGrid
        Me.lblViewedSentenceResults = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.lblSentenceTime = New System.Windows.Forms.Label
        Me.rtfEntered = New System.Windows.Forms.RichTextBox
        Me.rtfExpected = New System.Windows.Forms.RichTextBox
        Me.lblSentenceCorrectWords = New System.Windows.Forms.Label
        Me.lblSentenceIncorrectWords = New System.Windows.Forms.Label
        Me.lblSentenceIncorrectWordPercent = New System.Windows.Forms.Label
        Me.lblSentenceCorrectWordPercent = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.dgSentenceSavedPractices = New System.Windows.Forms.DataGrid
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.TabControl4 = New System.Windows.Forms.TabControl
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.lblParagraphTotals = New System.Windows.Forms.Label
        Me.lblParagraphGraphTitle = New System.Windows.Forms.Label
        Me.picParagraphGraph = New System.Windows.Forms.PictureBox
        Me.pnlParagraph_Totals = New System.Windows.Forms.Panel
        Me.picTargetWPM_Paragraph = New System.Windows.Forms.PictureBox
        Me.lblTotalTime_Paragraph = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.lblWPM_Paragraph = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblIncorrectWordPercent_Paragraph = New System.Windows.Forms.Label
        Me.lblCorrectWordPercent_Paragraph = New System.Windows.Forms.Label
        Me.lblIncorrectWords_Paragraph = New System.Windows.Forms.Label
        Me.lblCorrectWords_Paragraph = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.lblPracticeTime_Paragraph = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.lblWPMParagraph_TopProgress = New System.Windows.Forms.Label
        Me.lblWPMParagraph_BackProgress = New System.Windows.Forms.Label
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.dgWordSummary_Paragraph = New System.Windows.Forms.DataGrid
        Me.rtfEnteredResults_Paragraph = New System.Windows.Forms.RichTextBox
        Me.rtfExpectedResults_Paragraph = New System.Windows.Forms.RichTextBox
        Me.dgSavedParagraphs = New System.Windows.Forms.DataGrid
        Me.lblLoading = New System.Windows.Forms.Label
        Me.lblProgressBar_Back = New System.Windows.Forms.Label
        Me.lblProgressBar_Top = New System.Windows.Forms.Label
        Me.picAchievedWPM_Sentence = New System.Windows.Forms.PictureBox
        Me.picAchievedWPM_Paragraph = New System.Windows.Forms.PictureBox
        Me.TabControl.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.tbHomeRow.SuspendLayout()
        Me.tbHomeRowTotalsPercentages.SuspendLayout()
        Me.pnlHomeRow_Totals.SuspendLayout()
        Me.tbHomeRowKeyStats.SuspendLayout()
        CType(Me.dgCharacterResults, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgSavedPractices, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.pnlRandom_Totals.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.dgCharacterResults_Random, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgRandomSavedPractices, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.pnlSentence_Totals.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        CType(Me.dgWordSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.dgSentenceSavedPractices, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.pnlParagraph_Totals.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        CType(Me.dgWordSummary_Paragraph, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgSavedParagraphs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.cmdClose.Image = CType(resources.GetObject("cmdClose.Image"), System.Drawing.Image)
        Me.cmdClose.Location = New System.Drawing.Point(552, 416)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(80, 26)
        Me.cmdClose.TabIndex = 93
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPage1)
        Me.TabControl.Controls.Add(Me.TabPage2)
        Me.TabControl.Controls.Add(Me.TabPage3)
        Me.TabControl.Controls.Add(Me.TabPage10)
        Me.TabControl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl.Location = New System.Drawing.Point(4, 2)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(628, 408)
        Me.TabControl.TabIndex = 103
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.tbHomeRow)
        Me.TabPage1.Controls.Add(Me.dgSavedPractices)
        Me.TabPage1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(620, 381)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Lesson 1 - Home Row"
        '
        'tbHomeRow
        '
        Me.tbHomeRow.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.tbHomeRow.Controls.Add(Me.tbHomeRowTotalsPercentages)
        Me.tbHomeRow.Controls.Add(Me.tbHomeRowKeyStats)
        Me.tbHomeRow.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.tbHomeRow.Location = New System.Drawing.Point(4, 136)
        Me.tbHomeRow.Name = "tbHomeRow"
        Me.tbHomeRow.SelectedIndex = 0
        Me.tbHomeRow.Size = New System.Drawing.Size(612, 243)
        Me.tbHomeRow.TabIndex = 107
        '
        'tbHomeRowTotalsPercentages
        '
        Me.tbHomeRowTotalsPercentages.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbHomeRowTotalsPercentages.Controls.Add(Me.lblHomeRowGraphTitle)
        Me.tbHomeRowTotalsPercentages.Controls.Add(Me.lblHomeRowTotals)
        Me.tbHomeRowTotalsPercentages.Controls.Add(Me.pnlHomeRow_Totals)
        Me.tbHomeRowTotalsPercentages.Controls.Add(Me.picGraph)
        Me.tbHomeRowTotalsPercentages.Location = New System.Drawing.Point(4, 26)
        Me.tbHomeRowTotalsPercentages.Name = "tbHomeRowTotalsPercentages"
        Me.tbHomeRowTotalsPercentages.Size = New System.Drawing.Size(604, 213)
        Me.tbHomeRowTotalsPercentages.TabIndex = 0
        Me.tbHomeRowTotalsPercentages.Text = "Totals and Percentages / Overall Progress"
        '
        'lblHomeRowGraphTitle
        '
        Me.lblHomeRowGraphTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblHomeRowGraphTitle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHomeRowGraphTitle.ForeColor = System.Drawing.Color.White
        Me.lblHomeRowGraphTitle.Location = New System.Drawing.Point(306, 10)
        Me.lblHomeRowGraphTitle.Name = "lblHomeRowGraphTitle"
        Me.lblHomeRowGraphTitle.Size = New System.Drawing.Size(288, 19)
        Me.lblHomeRowGraphTitle.TabIndex = 115
        Me.lblHomeRowGraphTitle.Text = "Overall Progress  (Based on Accuracy %)"
        Me.lblHomeRowGraphTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHomeRowTotals
        '
        Me.lblHomeRowTotals.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblHomeRowTotals.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHomeRowTotals.ForeColor = System.Drawing.Color.White
        Me.lblHomeRowTotals.Location = New System.Drawing.Point(4, 10)
        Me.lblHomeRowTotals.Name = "lblHomeRowTotals"
        Me.lblHomeRowTotals.Size = New System.Drawing.Size(296, 19)
        Me.lblHomeRowTotals.TabIndex = 114
        Me.lblHomeRowTotals.Text = "Totals and Percentages"
        Me.lblHomeRowTotals.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlHomeRow_Totals
        '
        Me.pnlHomeRow_Totals.BackColor = System.Drawing.Color.LightSteelBlue
        Me.pnlHomeRow_Totals.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHomeRow_Totals.Controls.Add(Me.lblTotalTime)
        Me.pnlHomeRow_Totals.Controls.Add(Me.lblPercentageIncorrect)
        Me.pnlHomeRow_Totals.Controls.Add(Me.lblTotal)
        Me.pnlHomeRow_Totals.Controls.Add(Me.lblPercentageCorrect)
        Me.pnlHomeRow_Totals.Controls.Add(Me.lblIncorrect)
        Me.pnlHomeRow_Totals.Controls.Add(Me.lblCorrect)
        Me.pnlHomeRow_Totals.Controls.Add(Me.Label25)
        Me.pnlHomeRow_Totals.Controls.Add(Me.Label8)
        Me.pnlHomeRow_Totals.Controls.Add(Me.Label10)
        Me.pnlHomeRow_Totals.Controls.Add(Me.Label7)
        Me.pnlHomeRow_Totals.Controls.Add(Me.Label6)
        Me.pnlHomeRow_Totals.Controls.Add(Me.Label9)
        Me.pnlHomeRow_Totals.Location = New System.Drawing.Point(4, 29)
        Me.pnlHomeRow_Totals.Name = "pnlHomeRow_Totals"
        Me.pnlHomeRow_Totals.Size = New System.Drawing.Size(296, 160)
        Me.pnlHomeRow_Totals.TabIndex = 112
        '
        'lblTotalTime
        '
        Me.lblTotalTime.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTotalTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalTime.Location = New System.Drawing.Point(96, 133)
        Me.lblTotalTime.Name = "lblTotalTime"
        Me.lblTotalTime.Size = New System.Drawing.Size(192, 16)
        Me.lblTotalTime.TabIndex = 41
        '
        'lblPercentageIncorrect
        '
        Me.lblPercentageIncorrect.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPercentageIncorrect.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPercentageIncorrect.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentageIncorrect.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPercentageIncorrect.Location = New System.Drawing.Point(96, 108)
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
        Me.lblTotal.Location = New System.Drawing.Point(96, 12)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(81, 16)
        Me.lblTotal.TabIndex = 37
        '
        'lblPercentageCorrect
        '
        Me.lblPercentageCorrect.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPercentageCorrect.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPercentageCorrect.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentageCorrect.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblPercentageCorrect.Location = New System.Drawing.Point(96, 60)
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
        Me.lblIncorrect.Location = New System.Drawing.Point(96, 84)
        Me.lblIncorrect.Name = "lblIncorrect"
        Me.lblIncorrect.Size = New System.Drawing.Size(81, 16)
        Me.lblIncorrect.TabIndex = 33
        '
        'lblCorrect
        '
        Me.lblCorrect.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCorrect.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCorrect.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorrect.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblCorrect.Location = New System.Drawing.Point(96, 36)
        Me.lblCorrect.Name = "lblCorrect"
        Me.lblCorrect.Size = New System.Drawing.Size(81, 16)
        Me.lblCorrect.TabIndex = 31
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(6, 133)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(89, 16)
        Me.Label25.TabIndex = 42
        Me.Label25.Text = "Total Time:"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 60)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(89, 16)
        Me.Label8.TabIndex = 36
        Me.Label8.Text = "Correct (%):"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 36)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(89, 16)
        Me.Label10.TabIndex = 32
        Me.Label10.Text = "Correct:"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(89, 16)
        Me.Label7.TabIndex = 38
        Me.Label7.Text = "Total Keys:"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 108)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(89, 16)
        Me.Label6.TabIndex = 40
        Me.Label6.Text = "Incorrect (%):"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 84)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(89, 16)
        Me.Label9.TabIndex = 34
        Me.Label9.Text = "Incorrect:"
        '
        'picGraph
        '
        Me.picGraph.BackColor = System.Drawing.Color.Gainsboro
        Me.picGraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picGraph.Location = New System.Drawing.Point(306, 29)
        Me.picGraph.Name = "picGraph"
        Me.picGraph.Size = New System.Drawing.Size(288, 160)
        Me.picGraph.TabIndex = 110
        Me.picGraph.TabStop = False
        '
        'tbHomeRowKeyStats
        '
        Me.tbHomeRowKeyStats.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbHomeRowKeyStats.Controls.Add(Me.ucKeyStatisticDisplay)
        Me.tbHomeRowKeyStats.Controls.Add(Me.dgCharacterResults)
        Me.tbHomeRowKeyStats.Location = New System.Drawing.Point(4, 26)
        Me.tbHomeRowKeyStats.Name = "tbHomeRowKeyStats"
        Me.tbHomeRowKeyStats.Size = New System.Drawing.Size(604, 213)
        Me.tbHomeRowKeyStats.TabIndex = 1
        Me.tbHomeRowKeyStats.Text = "Key Statistics"
        '
        'ucKeyStatisticDisplay
        '
        Me.ucKeyStatisticDisplay.Character_Percentages = Nothing
        Me.ucKeyStatisticDisplay.Location = New System.Drawing.Point(2, 1)
        Me.ucKeyStatisticDisplay.Name = "ucKeyStatisticDisplay"
        Me.ucKeyStatisticDisplay.Size = New System.Drawing.Size(342, 206)
        Me.ucKeyStatisticDisplay.TabIndex = 106
        '
        'dgCharacterResults
        '
        Me.dgCharacterResults.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dgCharacterResults.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgCharacterResults.BackgroundColor = System.Drawing.Color.Silver
        Me.dgCharacterResults.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.dgCharacterResults.CaptionFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgCharacterResults.CaptionForeColor = System.Drawing.SystemColors.Window
        Me.dgCharacterResults.CaptionText = "Actual Practice Entries"
        Me.dgCharacterResults.DataMember = ""
        Me.dgCharacterResults.FlatMode = True
        Me.dgCharacterResults.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.dgCharacterResults.ForeColor = System.Drawing.Color.Black
        Me.dgCharacterResults.GridLineColor = System.Drawing.Color.DimGray
        Me.dgCharacterResults.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
        Me.dgCharacterResults.HeaderBackColor = System.Drawing.Color.MidnightBlue
        Me.dgCharacterResults.HeaderFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgCharacterResults.HeaderForeColor = System.Drawing.Color.White
        Me.dgCharacterResults.LinkColor = System.Drawing.Color.MidnightBlue
        Me.dgCharacterResults.Location = New System.Drawing.Point(346, 5)
        Me.dgCharacterResults.Name = "dgCharacterResults"
        Me.dgCharacterResults.ParentRowsBackColor = System.Drawing.Color.DarkGray
        Me.dgCharacterResults.ParentRowsForeColor = System.Drawing.Color.Black
        Me.dgCharacterResults.SelectionBackColor = System.Drawing.Color.Yellow
        Me.dgCharacterResults.SelectionForeColor = System.Drawing.Color.Black
        Me.dgCharacterResults.Size = New System.Drawing.Size(250, 203)
        Me.dgCharacterResults.TabIndex = 107
        '
        'dgSavedPractices
        '
        Me.dgSavedPractices.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgSavedPractices.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dgSavedPractices.BackgroundColor = System.Drawing.Color.DarkGray
        Me.dgSavedPractices.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.dgSavedPractices.CaptionFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgSavedPractices.CaptionForeColor = System.Drawing.Color.White
        Me.dgSavedPractices.CaptionText = "Saved Practices"
        Me.dgSavedPractices.DataMember = ""
        Me.dgSavedPractices.FlatMode = True
        Me.dgSavedPractices.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.dgSavedPractices.ForeColor = System.Drawing.Color.Black
        Me.dgSavedPractices.GridLineColor = System.Drawing.Color.Black
        Me.dgSavedPractices.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgSavedPractices.HeaderFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgSavedPractices.HeaderForeColor = System.Drawing.Color.White
        Me.dgSavedPractices.LinkColor = System.Drawing.Color.MidnightBlue
        Me.dgSavedPractices.Location = New System.Drawing.Point(3, 4)
        Me.dgSavedPractices.Name = "dgSavedPractices"
        Me.dgSavedPractices.ParentRowsBackColor = System.Drawing.Color.White
        Me.dgSavedPractices.ParentRowsForeColor = System.Drawing.Color.Black
        Me.dgSavedPractices.SelectionBackColor = System.Drawing.Color.Yellow
        Me.dgSavedPractices.SelectionForeColor = System.Drawing.Color.Black
        Me.dgSavedPractices.Size = New System.Drawing.Size(612, 126)
        Me.dgSavedPractices.TabIndex = 106
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TabControl2)
        Me.TabPage2.Controls.Add(Me.dgRandomSavedPractices)
        Me.TabPage2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(620, 381)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Lesson 2 - Random Keys"
        '
        'TabControl2
        '
        Me.TabControl2.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Location = New System.Drawing.Point(4, 136)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(612, 243)
        Me.TabControl2.TabIndex = 107
        '
        'TabPage6
        '
        Me.TabPage6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage6.Controls.Add(Me.lblRandomGraphTitle)
        Me.TabPage6.Controls.Add(Me.lblRandomTotals)
        Me.TabPage6.Controls.Add(Me.pnlRandom_Totals)
        Me.TabPage6.Controls.Add(Me.picRandomGraph)
        Me.TabPage6.Location = New System.Drawing.Point(4, 26)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(604, 213)
        Me.TabPage6.TabIndex = 0
        Me.TabPage6.Text = "Totals and Percentages / Overall Progress"
        '
        'lblRandomGraphTitle
        '
        Me.lblRandomGraphTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblRandomGraphTitle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRandomGraphTitle.ForeColor = System.Drawing.Color.White
        Me.lblRandomGraphTitle.Location = New System.Drawing.Point(306, 10)
        Me.lblRandomGraphTitle.Name = "lblRandomGraphTitle"
        Me.lblRandomGraphTitle.Size = New System.Drawing.Size(288, 19)
        Me.lblRandomGraphTitle.TabIndex = 114
        Me.lblRandomGraphTitle.Text = "Overall Progress  (Based on Accuracy %)"
        Me.lblRandomGraphTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRandomTotals
        '
        Me.lblRandomTotals.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblRandomTotals.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRandomTotals.ForeColor = System.Drawing.Color.White
        Me.lblRandomTotals.Location = New System.Drawing.Point(4, 10)
        Me.lblRandomTotals.Name = "lblRandomTotals"
        Me.lblRandomTotals.Size = New System.Drawing.Size(296, 19)
        Me.lblRandomTotals.TabIndex = 113
        Me.lblRandomTotals.Text = "Totals and Percentages"
        Me.lblRandomTotals.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlRandom_Totals
        '
        Me.pnlRandom_Totals.BackColor = System.Drawing.Color.LightSteelBlue
        Me.pnlRandom_Totals.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRandom_Totals.Controls.Add(Me.Label13)
        Me.pnlRandom_Totals.Controls.Add(Me.lblFocus)
        Me.pnlRandom_Totals.Controls.Add(Me.Label2)
        Me.pnlRandom_Totals.Controls.Add(Me.lblTotalTime_Random)
        Me.pnlRandom_Totals.Controls.Add(Me.lblPercentageIncorrect_Random)
        Me.pnlRandom_Totals.Controls.Add(Me.lblTotal_Random)
        Me.pnlRandom_Totals.Controls.Add(Me.Label11)
        Me.pnlRandom_Totals.Controls.Add(Me.lblPercentageCorrect_Random)
        Me.pnlRandom_Totals.Controls.Add(Me.lblIncorrect_Random)
        Me.pnlRandom_Totals.Controls.Add(Me.Label14)
        Me.pnlRandom_Totals.Controls.Add(Me.lblCorrect_Random)
        Me.pnlRandom_Totals.Controls.Add(Me.Label16)
        Me.pnlRandom_Totals.Controls.Add(Me.Label17)
        Me.pnlRandom_Totals.Controls.Add(Me.Label18)
        Me.pnlRandom_Totals.Location = New System.Drawing.Point(4, 29)
        Me.pnlRandom_Totals.Name = "pnlRandom_Totals"
        Me.pnlRandom_Totals.Size = New System.Drawing.Size(296, 160)
        Me.pnlRandom_Totals.TabIndex = 112
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 6)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 16)
        Me.Label13.TabIndex = 52
        Me.Label13.Text = "Focus:"
        '
        'lblFocus
        '
        Me.lblFocus.BackColor = System.Drawing.Color.White
        Me.lblFocus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFocus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFocus.ForeColor = System.Drawing.Color.Black
        Me.lblFocus.Location = New System.Drawing.Point(96, 6)
        Me.lblFocus.Name = "lblFocus"
        Me.lblFocus.Size = New System.Drawing.Size(156, 16)
        Me.lblFocus.TabIndex = 51
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 138)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 16)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "Total Time:"
        '
        'lblTotalTime_Random
        '
        Me.lblTotalTime_Random.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTotalTime_Random.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalTime_Random.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalTime_Random.Location = New System.Drawing.Point(96, 138)
        Me.lblTotalTime_Random.Name = "lblTotalTime_Random"
        Me.lblTotalTime_Random.Size = New System.Drawing.Size(192, 16)
        Me.lblTotalTime_Random.TabIndex = 41
        '
        'lblPercentageIncorrect_Random
        '
        Me.lblPercentageIncorrect_Random.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPercentageIncorrect_Random.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPercentageIncorrect_Random.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentageIncorrect_Random.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPercentageIncorrect_Random.Location = New System.Drawing.Point(96, 116)
        Me.lblPercentageIncorrect_Random.Name = "lblPercentageIncorrect_Random"
        Me.lblPercentageIncorrect_Random.Size = New System.Drawing.Size(106, 16)
        Me.lblPercentageIncorrect_Random.TabIndex = 39
        '
        'lblTotal_Random
        '
        Me.lblTotal_Random.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTotal_Random.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotal_Random.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal_Random.ForeColor = System.Drawing.Color.Black
        Me.lblTotal_Random.Location = New System.Drawing.Point(96, 28)
        Me.lblTotal_Random.Name = "lblTotal_Random"
        Me.lblTotal_Random.Size = New System.Drawing.Size(106, 16)
        Me.lblTotal_Random.TabIndex = 37
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(89, 16)
        Me.Label11.TabIndex = 36
        Me.Label11.Text = "Correct (%):"
        '
        'lblPercentageCorrect_Random
        '
        Me.lblPercentageCorrect_Random.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPercentageCorrect_Random.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPercentageCorrect_Random.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentageCorrect_Random.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblPercentageCorrect_Random.Location = New System.Drawing.Point(96, 72)
        Me.lblPercentageCorrect_Random.Name = "lblPercentageCorrect_Random"
        Me.lblPercentageCorrect_Random.Size = New System.Drawing.Size(106, 16)
        Me.lblPercentageCorrect_Random.TabIndex = 35
        '
        'lblIncorrect_Random
        '
        Me.lblIncorrect_Random.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblIncorrect_Random.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIncorrect_Random.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncorrect_Random.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblIncorrect_Random.Location = New System.Drawing.Point(96, 94)
        Me.lblIncorrect_Random.Name = "lblIncorrect_Random"
        Me.lblIncorrect_Random.Size = New System.Drawing.Size(106, 16)
        Me.lblIncorrect_Random.TabIndex = 33
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(6, 50)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(89, 16)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "Correct:"
        '
        'lblCorrect_Random
        '
        Me.lblCorrect_Random.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCorrect_Random.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCorrect_Random.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorrect_Random.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblCorrect_Random.Location = New System.Drawing.Point(96, 50)
        Me.lblCorrect_Random.Name = "lblCorrect_Random"
        Me.lblCorrect_Random.Size = New System.Drawing.Size(106, 16)
        Me.lblCorrect_Random.TabIndex = 31
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 28)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(89, 16)
        Me.Label16.TabIndex = 38
        Me.Label16.Text = "Total Keys:"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(6, 116)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(89, 16)
        Me.Label17.TabIndex = 40
        Me.Label17.Text = "Incorrect (%):"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(6, 94)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(89, 16)
        Me.Label18.TabIndex = 34
        Me.Label18.Text = "Incorrect:"
        '
        'picRandomGraph
        '
        Me.picRandomGraph.BackColor = System.Drawing.Color.Gainsboro
        Me.picRandomGraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picRandomGraph.Location = New System.Drawing.Point(306, 29)
        Me.picRandomGraph.Name = "picRandomGraph"
        Me.picRandomGraph.Size = New System.Drawing.Size(288, 160)
        Me.picRandomGraph.TabIndex = 110
        Me.picRandomGraph.TabStop = False
        '
        'TabPage7
        '
        Me.TabPage7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage7.Controls.Add(Me.dgCharacterResults_Random)
        Me.TabPage7.Controls.Add(Me.ucRandomKeyStatisticDisplay)
        Me.TabPage7.Location = New System.Drawing.Point(4, 26)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(604, 213)
        Me.TabPage7.TabIndex = 1
        Me.TabPage7.Text = "Key Statistics"
        '
        'dgCharacterResults_Random
        '
        Me.dgCharacterResults_Random.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dgCharacterResults_Random.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgCharacterResults_Random.BackgroundColor = System.Drawing.Color.Silver
        Me.dgCharacterResults_Random.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.dgCharacterResults_Random.CaptionFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgCharacterResults_Random.CaptionForeColor = System.Drawing.SystemColors.Window
        Me.dgCharacterResults_Random.CaptionText = "Actual Practice Entries"
        Me.dgCharacterResults_Random.DataMember = ""
        Me.dgCharacterResults_Random.FlatMode = True
        Me.dgCharacterResults_Random.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.dgCharacterResults_Random.ForeColor = System.Drawing.Color.Black
        Me.dgCharacterResults_Random.GridLineColor = System.Drawing.Color.DimGray
        Me.dgCharacterResults_Random.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
        Me.dgCharacterResults_Random.HeaderBackColor = System.Drawing.Color.MidnightBlue
        Me.dgCharacterResults_Random.HeaderFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgCharacterResults_Random.HeaderForeColor = System.Drawing.Color.White
        Me.dgCharacterResults_Random.LinkColor = System.Drawing.Color.MidnightBlue
        Me.dgCharacterResults_Random.Location = New System.Drawing.Point(346, 5)
        Me.dgCharacterResults_Random.Name = "dgCharacterResults_Random"
        Me.dgCharacterResults_Random.ParentRowsBackColor = System.Drawing.Color.DarkGray
        Me.dgCharacterResults_Random.ParentRowsForeColor = System.Drawing.Color.Black
        Me.dgCharacterResults_Random.SelectionBackColor = System.Drawing.Color.Yellow
        Me.dgCharacterResults_Random.SelectionForeColor = System.Drawing.Color.Black
        Me.dgCharacterResults_Random.Size = New System.Drawing.Size(250, 203)
        Me.dgCharacterResults_Random.TabIndex = 107
        '
        'ucRandomKeyStatisticDisplay
        '
        Me.ucRandomKeyStatisticDisplay.Character_Percentages = Nothing
        Me.ucRandomKeyStatisticDisplay.Location = New System.Drawing.Point(2, 1)
        Me.ucRandomKeyStatisticDisplay.Name = "ucRandomKeyStatisticDisplay"
        Me.ucRandomKeyStatisticDisplay.Size = New System.Drawing.Size(342, 206)
        Me.ucRandomKeyStatisticDisplay.TabIndex = 106
        '
        'dgRandomSavedPractices
        '
        Me.dgRandomSavedPractices.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgRandomSavedPractices.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dgRandomSavedPractices.BackgroundColor = System.Drawing.Color.DarkGray
        Me.dgRandomSavedPractices.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.dgRandomSavedPractices.CaptionFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgRandomSavedPractices.CaptionForeColor = System.Drawing.Color.White
        Me.dgRandomSavedPractices.CaptionText = "Saved Practices"
        Me.dgRandomSavedPractices.DataMember = ""
        Me.dgRandomSavedPractices.FlatMode = True
        Me.dgRandomSavedPractices.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.dgRandomSavedPractices.ForeColor = System.Drawing.Color.Black
        Me.dgRandomSavedPractices.GridLineColor = System.Drawing.Color.Black
        Me.dgRandomSavedPractices.HeaderBackColor = System.Drawing.Color.MidnightBlue
        Me.dgRandomSavedPractices.HeaderFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgRandomSavedPractices.HeaderForeColor = System.Drawing.Color.White
        Me.dgRandomSavedPractices.LinkColor = System.Drawing.Color.MidnightBlue
        Me.dgRandomSavedPractices.Location = New System.Drawing.Point(3, 4)
        Me.dgRandomSavedPractices.Name = "dgRandomSavedPractices"
        Me.dgRandomSavedPractices.ParentRowsBackColor = System.Drawing.Color.White
        Me.dgRandomSavedPractices.ParentRowsForeColor = System.Drawing.Color.Black
        Me.dgRandomSavedPractices.SelectionBackColor = System.Drawing.Color.Yellow
        Me.dgRandomSavedPractices.SelectionForeColor = System.Drawing.Color.Black
        Me.dgRandomSavedPractices.Size = New System.Drawing.Size(612, 126)
        Me.dgRandomSavedPractices.TabIndex = 106
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TabControl3)
        Me.TabPage3.Controls.Add(Me.dgSentenceSavedPractices)
        Me.TabPage3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage3.Location = New System.Drawing.Point(4, 23)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(620, 381)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Lesson 3 - Sentence Practice"
        '
        'TabControl3
        '
        Me.TabControl3.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl3.Controls.Add(Me.TabPage8)
        Me.TabControl3.Controls.Add(Me.TabPage9)
        Me.TabControl3.Location = New System.Drawing.Point(4, 136)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(612, 240)
        Me.TabControl3.TabIndex = 122
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Label1)
        Me.TabPage8.Controls.Add(Me.picSentenceGraph)
        Me.TabPage8.Controls.Add(Me.lblSentenceTotals)
        Me.TabPage8.Controls.Add(Me.pnlSentence_Totals)
        Me.TabPage8.Location = New System.Drawing.Point(4, 26)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(604, 210)
        Me.TabPage8.TabIndex = 0
        Me.TabPage8.Text = "Totals and Percentages / Overall Progress"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(294, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(306, 21)
        Me.Label1.TabIndex = 147
        Me.Label1.Text = "Overall Progress (WPM)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picSentenceGraph
        '
        Me.picSentenceGraph.BackColor = System.Drawing.Color.Gainsboro
        Me.picSentenceGraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picSentenceGraph.Location = New System.Drawing.Point(294, 26)
        Me.picSentenceGraph.Name = "picSentenceGraph"
        Me.picSentenceGraph.Size = New System.Drawing.Size(306, 184)
        Me.picSentenceGraph.TabIndex = 146
        Me.picSentenceGraph.TabStop = False
        '
        'lblSentenceTotals
        '
        Me.lblSentenceTotals.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblSentenceTotals.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSentenceTotals.ForeColor = System.Drawing.Color.White
        Me.lblSentenceTotals.Location = New System.Drawing.Point(2, 5)
        Me.lblSentenceTotals.Name = "lblSentenceTotals"
        Me.lblSentenceTotals.Size = New System.Drawing.Size(287, 21)
        Me.lblSentenceTotals.TabIndex = 127
        Me.lblSentenceTotals.Text = "Totals and Percentages"
        Me.lblSentenceTotals.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlSentence_Totals
        '
        Me.pnlSentence_Totals.BackColor = System.Drawing.Color.LightSteelBlue
        Me.pnlSentence_Totals.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSentence_Totals.Controls.Add(Me.picAchievedWPM_Sentence)
        Me.pnlSentence_Totals.Controls.Add(Me.picTargetWPM)
        Me.pnlSentence_Totals.Controls.Add(Me.lblSentencePracticeTime)
        Me.pnlSentence_Totals.Controls.Add(Me.Label15)
        Me.pnlSentence_Totals.Controls.Add(Me.lblWPM)
        Me.pnlSentence_Totals.Controls.Add(Me.Label3)
        Me.pnlSentence_Totals.Controls.Add(Me.lblIncorrectWordPercent)
        Me.pnlSentence_Totals.Controls.Add(Me.lblCorrectWordPercent)
        Me.pnlSentence_Totals.Controls.Add(Me.lblIncorrectWords)
        Me.pnlSentence_Totals.Controls.Add(Me.lblCorrectWords)
        Me.pnlSentence_Totals.Controls.Add(Me.Label5)
        Me.pnlSentence_Totals.Controls.Add(Me.Label19)
        Me.pnlSentence_Totals.Controls.Add(Me.Label20)
        Me.pnlSentence_Totals.Controls.Add(Me.lblTotalTime_Sentence)
        Me.pnlSentence_Totals.Controls.Add(Me.Label22)
        Me.pnlSentence_Totals.Controls.Add(Me.Label12)
        Me.pnlSentence_Totals.Controls.Add(Me.lblWPM_TopProgress)
        Me.pnlSentence_Totals.Controls.Add(Me.lblWPM_BackProgress)
        Me.pnlSentence_Totals.Location = New System.Drawing.Point(2, 26)
        Me.pnlSentence_Totals.Name = "pnlSentence_Totals"
        Me.pnlSentence_Totals.Size = New System.Drawing.Size(287, 184)
        Me.pnlSentence_Totals.TabIndex = 124
        '
        'picTargetWPM
        '
        Me.picTargetWPM.Image = CType(resources.GetObject("picTargetWPM.Image"), System.Drawing.Image)
        Me.picTargetWPM.Location = New System.Drawing.Point(126, 173)
        Me.picTargetWPM.Name = "picTargetWPM"
        Me.picTargetWPM.Size = New System.Drawing.Size(10, 8)
        Me.picTargetWPM.TabIndex = 165
        Me.picTargetWPM.TabStop = False
        '
        'lblSentencePracticeTime
        '
        Me.lblSentencePracticeTime.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSentencePracticeTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSentencePracticeTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSentencePracticeTime.ForeColor = System.Drawing.Color.Black
        Me.lblSentencePracticeTime.Location = New System.Drawing.Point(92, 6)
        Me.lblSentencePracticeTime.Name = "lblSentencePracticeTime"
        Me.lblSentencePracticeTime.Size = New System.Drawing.Size(188, 16)
        Me.lblSentencePracticeTime.TabIndex = 163
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label15.Location = New System.Drawing.Point(5, 7)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(92, 14)
        Me.Label15.TabIndex = 164
        Me.Label15.Text = "Practice Time:"
        '
        'lblWPM
        '
        Me.lblWPM.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblWPM.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWPM.ForeColor = System.Drawing.Color.Black
        Me.lblWPM.Location = New System.Drawing.Point(163, 153)
        Me.lblWPM.Name = "lblWPM"
        Me.lblWPM.Size = New System.Drawing.Size(78, 20)
        Me.lblWPM.TabIndex = 121
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(4, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(153, 14)
        Me.Label3.TabIndex = 122
        Me.Label3.Text = "Words Per Minute (WPM)"
        '
        'lblIncorrectWordPercent
        '
        Me.lblIncorrectWordPercent.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblIncorrectWordPercent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIncorrectWordPercent.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncorrectWordPercent.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblIncorrectWordPercent.Location = New System.Drawing.Point(139, 112)
        Me.lblIncorrectWordPercent.Name = "lblIncorrectWordPercent"
        Me.lblIncorrectWordPercent.Size = New System.Drawing.Size(74, 16)
        Me.lblIncorrectWordPercent.TabIndex = 101
        '
        'lblCorrectWordPercent
        '
        Me.lblCorrectWordPercent.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCorrectWordPercent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCorrectWordPercent.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorrectWordPercent.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblCorrectWordPercent.Location = New System.Drawing.Point(139, 70)
        Me.lblCorrectWordPercent.Name = "lblCorrectWordPercent"
        Me.lblCorrectWordPercent.Size = New System.Drawing.Size(74, 16)
        Me.lblCorrectWordPercent.TabIndex = 100
        '
        'lblIncorrectWords
        '
        Me.lblIncorrectWords.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblIncorrectWords.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIncorrectWords.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncorrectWords.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblIncorrectWords.Location = New System.Drawing.Point(139, 91)
        Me.lblIncorrectWords.Name = "lblIncorrectWords"
        Me.lblIncorrectWords.Size = New System.Drawing.Size(74, 16)
        Me.lblIncorrectWords.TabIndex = 99
        '
        'lblCorrectWords
        '
        Me.lblCorrectWords.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCorrectWords.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCorrectWords.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorrectWords.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblCorrectWords.Location = New System.Drawing.Point(139, 49)
        Me.lblCorrectWords.Name = "lblCorrectWords"
        Me.lblCorrectWords.Size = New System.Drawing.Size(74, 16)
        Me.lblCorrectWords.TabIndex = 98
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(28, 112)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(119, 16)
        Me.Label5.TabIndex = 95
        Me.Label5.Text = "Incorrect Word %:"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(28, 91)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(102, 16)
        Me.Label19.TabIndex = 93
        Me.Label19.Text = "Incorrect Words:"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(28, 49)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(95, 16)
        Me.Label20.TabIndex = 92
        Me.Label20.Text = "Correct Words:"
        '
        'lblTotalTime_Sentence
        '
        Me.lblTotalTime_Sentence.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTotalTime_Sentence.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalTime_Sentence.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalTime_Sentence.ForeColor = System.Drawing.Color.Black
        Me.lblTotalTime_Sentence.Location = New System.Drawing.Point(92, 26)
        Me.lblTotalTime_Sentence.Name = "lblTotalTime_Sentence"
        Me.lblTotalTime_Sentence.Size = New System.Drawing.Size(188, 16)
        Me.lblTotalTime_Sentence.TabIndex = 28
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label22.Location = New System.Drawing.Point(5, 27)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(79, 14)
        Me.Label22.TabIndex = 29
        Me.Label22.Text = "Total Time:"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(28, 70)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(103, 16)
        Me.Label12.TabIndex = 94
        Me.Label12.Text = "Correct Word %:"
        '
        'lblWPM_TopProgress
        '
        Me.lblWPM_TopProgress.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lblWPM_TopProgress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWPM_TopProgress.Location = New System.Drawing.Point(6, 153)
        Me.lblWPM_TopProgress.Name = "lblWPM_TopProgress"
        Me.lblWPM_TopProgress.Size = New System.Drawing.Size(152, 20)
        Me.lblWPM_TopProgress.TabIndex = 162
        '
        'lblWPM_BackProgress
        '
        Me.lblWPM_BackProgress.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblWPM_BackProgress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWPM_BackProgress.Location = New System.Drawing.Point(6, 153)
        Me.lblWPM_BackProgress.Name = "lblWPM_BackProgress"
        Me.lblWPM_BackProgress.Size = New System.Drawing.Size(152, 20)
        Me.lblWPM_BackProgress.TabIndex = 161
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.dgWordSummary)
        Me.TabPage9.Controls.Add(Me.lblViewedSentenceResults)
        Me.TabPage9.Controls.Add(Me.Panel5)
        Me.TabPage9.Location = New System.Drawing.Point(4, 26)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(604, 210)
        Me.TabPage9.TabIndex = 1
        Me.TabPage9.Text = "Sentence Results"
        '
        'dgWordSummary
        '
        Me.dgWordSummary.BackgroundColor = System.Drawing.Color.DarkGray
        Me.dgWordSummary.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.dgWordSummary.CaptionFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgWordSummary.CaptionForeColor = System.Drawing.Color.White
        Me.dgWordSummary.CaptionText = "Word Accuracy"
        Me.dgWordSummary.DataMember = ""
        Me.dgWordSummary.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgWordSummary.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgWordSummary.Location = New System.Drawing.Point(409, 5)
        Me.dgWordSummary.Name = "dgWordSummary"
        Me.dgWordSummary.Size = New System.Drawing.Size(187, 196)
        Me.dgWordSummary.TabIndex = 127
        '
        'lblViewedSentenceResults
        '
        Me.lblViewedSentenceResults.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblViewedSentenceResults.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblViewedSentenceResults.ForeColor = System.Drawing.Color.White
        Me.lblViewedSentenceResults.Location = New System.Drawing.Point(4, 5)
        Me.lblViewedSentenceResults.Name = "lblViewedSentenceResults"
        Me.lblViewedSentenceResults.Size = New System.Drawing.Size(400, 22)
        Me.lblViewedSentenceResults.TabIndex = 123
        Me.lblViewedSentenceResults.Text = "Sentence Totals"
        Me.lblViewedSentenceResults.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.lblSentenceTime)
        Me.Panel5.Controls.Add(Me.rtfEntered)
        Me.Panel5.Controls.Add(Me.rtfExpected)
        Me.Panel5.Controls.Add(Me.lblSentenceCorrectWords)
        Me.Panel5.Controls.Add(Me.lblSentenceIncorrectWords)
        Me.Panel5.Controls.Add(Me.lblSentenceIncorrectWordPercent)
        Me.Panel5.Controls.Add(Me.lblSentenceCorrectWordPercent)
        Me.Panel5.Controls.Add(Me.Label24)
        Me.Panel5.Controls.Add(Me.Label26)
        Me.Panel5.Controls.Add(Me.Label27)
        Me.Panel5.Controls.Add(Me.Label28)
        Me.Panel5.Controls.Add(Me.Label29)
        Me.Panel5.Controls.Add(Me.Label30)
        Me.Panel5.Controls.Add(Me.Label23)
        Me.Panel5.Location = New System.Drawing.Point(4, 27)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(400, 174)
        Me.Panel5.TabIndex = 122
        '
        'lblSentenceTime
        '
        Me.lblSentenceTime.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSentenceTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSentenceTime.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSentenceTime.Location = New System.Drawing.Point(302, 60)
        Me.lblSentenceTime.Name = "lblSentenceTime"
        Me.lblSentenceTime.Size = New System.Drawing.Size(92, 16)
        Me.lblSentenceTime.TabIndex = 117
        '
        'rtfEntered
        '
        Me.rtfEntered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtfEntered.Location = New System.Drawing.Point(5, 134)
        Me.rtfEntered.Multiline = False
        Me.rtfEntered.Name = "rtfEntered"
        Me.rtfEntered.ReadOnly = True
        Me.rtfEntered.Size = New System.Drawing.Size(389, 25)
        Me.rtfEntered.TabIndex = 114
        Me.rtfEntered.Text = ""
        '
        'rtfExpected
        '
        Me.rtfExpected.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtfExpected.Location = New System.Drawing.Point(5, 81)
        Me.rtfExpected.Multiline = False
        Me.rtfExpected.Name = "rtfExpected"
        Me.rtfExpected.ReadOnly = True
        Me.rtfExpected.Size = New System.Drawing.Size(389, 25)
        Me.rtfExpected.TabIndex = 113
        Me.rtfExpected.Text = ""
        '
        'lblSentenceCorrectWords
        '
        Me.lblSentenceCorrectWords.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSentenceCorrectWords.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSentenceCorrectWords.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSentenceCorrectWords.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSentenceCorrectWords.Location = New System.Drawing.Point(111, 6)
        Me.lblSentenceCorrectWords.Name = "lblSentenceCorrectWords"
        Me.lblSentenceCorrectWords.Size = New System.Drawing.Size(57, 16)
        Me.lblSentenceCorrectWords.TabIndex = 112
        '
        'lblSentenceIncorrectWords
        '
        Me.lblSentenceIncorrectWords.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSentenceIncorrectWords.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSentenceIncorrectWords.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSentenceIncorrectWords.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblSentenceIncorrectWords.Location = New System.Drawing.Point(111, 26)
        Me.lblSentenceIncorrectWords.Name = "lblSentenceIncorrectWords"
        Me.lblSentenceIncorrectWords.Size = New System.Drawing.Size(57, 16)
        Me.lblSentenceIncorrectWords.TabIndex = 109
        '
        'lblSentenceIncorrectWordPercent
        '
        Me.lblSentenceIncorrectWordPercent.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSentenceIncorrectWordPercent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSentenceIncorrectWordPercent.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSentenceIncorrectWordPercent.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblSentenceIncorrectWordPercent.Location = New System.Drawing.Point(286, 26)
        Me.lblSentenceIncorrectWordPercent.Name = "lblSentenceIncorrectWordPercent"
        Me.lblSentenceIncorrectWordPercent.Size = New System.Drawing.Size(57, 16)
        Me.lblSentenceIncorrectWordPercent.TabIndex = 111
        '
        'lblSentenceCorrectWordPercent
        '
        Me.lblSentenceCorrectWordPercent.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSentenceCorrectWordPercent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSentenceCorrectWordPercent.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSentenceCorrectWordPercent.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSentenceCorrectWordPercent.Location = New System.Drawing.Point(286, 6)
        Me.lblSentenceCorrectWordPercent.Name = "lblSentenceCorrectWordPercent"
        Me.lblSentenceCorrectWordPercent.Size = New System.Drawing.Size(57, 16)
        Me.lblSentenceCorrectWordPercent.TabIndex = 107
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(174, 27)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(119, 14)
        Me.Label24.TabIndex = 110
        Me.Label24.Text = "Incorrect Word %:"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(174, 7)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(119, 14)
        Me.Label26.TabIndex = 106
        Me.Label26.Text = "Correct Word %:"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(7, 27)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(103, 14)
        Me.Label27.TabIndex = 108
        Me.Label27.Text = "Incorrect Words:"
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(7, 7)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(96, 14)
        Me.Label28.TabIndex = 105
        Me.Label28.Text = "Correct Words:"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(7, 114)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(145, 17)
        Me.Label29.TabIndex = 116
        Me.Label29.Text = "Entered Sentence"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(6, 60)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(146, 17)
        Me.Label30.TabIndex = 115
        Me.Label30.Text = "Expected Sentence"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(164, 60)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(142, 16)
        Me.Label23.TabIndex = 118
        Me.Label23.Text = "Time to type sentence:"
        '
        'dgSentenceSavedPractices
        '
        Me.dgSentenceSavedPractices.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgSentenceSavedPractices.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dgSentenceSavedPractices.BackgroundColor = System.Drawing.Color.DarkGray
        Me.dgSentenceSavedPractices.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.dgSentenceSavedPractices.CaptionFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgSentenceSavedPractices.CaptionForeColor = System.Drawing.Color.White
        Me.dgSentenceSavedPractices.CaptionText = "Saved Practices"
        Me.dgSentenceSavedPractices.DataMember = ""
        Me.dgSentenceSavedPractices.FlatMode = True
        Me.dgSentenceSavedPractices.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.dgSentenceSavedPractices.ForeColor = System.Drawing.Color.Black
        Me.dgSentenceSavedPractices.GridLineColor = System.Drawing.Color.Black
        Me.dgSentenceSavedPractices.HeaderBackColor = System.Drawing.Color.MidnightBlue
        Me.dgSentenceSavedPractices.HeaderFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgSentenceSavedPractices.HeaderForeColor = System.Drawing.Color.White
        Me.dgSentenceSavedPractices.LinkColor = System.Drawing.Color.MidnightBlue
        Me.dgSentenceSavedPractices.Location = New System.Drawing.Point(3, 4)
        Me.dgSentenceSavedPractices.Name = "dgSentenceSavedPractices"
        Me.dgSentenceSavedPractices.ParentRowsBackColor = System.Drawing.Color.White
        Me.dgSentenceSavedPractices.ParentRowsForeColor = System.Drawing.Color.Black
        Me.dgSentenceSavedPractices.SelectionBackColor = System.Drawing.Color.Yellow
        Me.dgSentenceSavedPractices.SelectionForeColor = System.Drawing.Color.Black
        Me.dgSentenceSavedPractices.Size = New System.Drawing.Size(612, 126)
        Me.dgSentenceSavedPractices.TabIndex = 107
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.TabControl4)
        Me.TabPage10.Controls.Add(Me.dgSavedParagraphs)
        Me.TabPage10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage10.Location = New System.Drawing.Point(4, 23)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(620, 381)
        Me.TabPage10.TabIndex = 3
        Me.TabPage10.Text = "Lesson - 4 Paragraph Practice"
        '
        'TabControl4
        '
        Me.TabControl4.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl4.Controls.Add(Me.TabPage11)
        Me.TabControl4.Controls.Add(Me.TabPage12)
        Me.TabControl4.Location = New System.Drawing.Point(4, 136)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(612, 245)
        Me.TabControl4.TabIndex = 108
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.lblParagraphTotals)
        Me.TabPage11.Controls.Add(Me.lblParagraphGraphTitle)
        Me.TabPage11.Controls.Add(Me.picParagraphGraph)
        Me.TabPage11.Controls.Add(Me.pnlParagraph_Totals)
        Me.TabPage11.Location = New System.Drawing.Point(4, 26)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(604, 215)
        Me.TabPage11.TabIndex = 0
        Me.TabPage11.Text = "Totals and Percentages / Overall Progress"
        '
        'lblParagraphTotals
        '
        Me.lblParagraphTotals.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblParagraphTotals.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParagraphTotals.ForeColor = System.Drawing.Color.White
        Me.lblParagraphTotals.Location = New System.Drawing.Point(2, 5)
        Me.lblParagraphTotals.Name = "lblParagraphTotals"
        Me.lblParagraphTotals.Size = New System.Drawing.Size(287, 21)
        Me.lblParagraphTotals.TabIndex = 146
        Me.lblParagraphTotals.Text = "Totals and Percentages"
        Me.lblParagraphTotals.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblParagraphGraphTitle
        '
        Me.lblParagraphGraphTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblParagraphGraphTitle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParagraphGraphTitle.ForeColor = System.Drawing.Color.White
        Me.lblParagraphGraphTitle.Location = New System.Drawing.Point(294, 5)
        Me.lblParagraphGraphTitle.Name = "lblParagraphGraphTitle"
        Me.lblParagraphGraphTitle.Size = New System.Drawing.Size(306, 21)
        Me.lblParagraphGraphTitle.TabIndex = 145
        Me.lblParagraphGraphTitle.Text = "Overall Progress (WPM)"
        Me.lblParagraphGraphTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picParagraphGraph
        '
        Me.picParagraphGraph.BackColor = System.Drawing.Color.Gainsboro
        Me.picParagraphGraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picParagraphGraph.Location = New System.Drawing.Point(294, 26)
        Me.picParagraphGraph.Name = "picParagraphGraph"
        Me.picParagraphGraph.Size = New System.Drawing.Size(306, 184)
        Me.picParagraphGraph.TabIndex = 144
        Me.picParagraphGraph.TabStop = False
        '
        'pnlParagraph_Totals
        '
        Me.pnlParagraph_Totals.BackColor = System.Drawing.Color.LightSteelBlue
        Me.pnlParagraph_Totals.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlParagraph_Totals.Controls.Add(Me.picAchievedWPM_Paragraph)
        Me.pnlParagraph_Totals.Controls.Add(Me.picTargetWPM_Paragraph)
        Me.pnlParagraph_Totals.Controls.Add(Me.lblTotalTime_Paragraph)
        Me.pnlParagraph_Totals.Controls.Add(Me.Label21)
        Me.pnlParagraph_Totals.Controls.Add(Me.lblWPM_Paragraph)
        Me.pnlParagraph_Totals.Controls.Add(Me.Label4)
        Me.pnlParagraph_Totals.Controls.Add(Me.lblIncorrectWordPercent_Paragraph)
        Me.pnlParagraph_Totals.Controls.Add(Me.lblCorrectWordPercent_Paragraph)
        Me.pnlParagraph_Totals.Controls.Add(Me.lblIncorrectWords_Paragraph)
        Me.pnlParagraph_Totals.Controls.Add(Me.lblCorrectWords_Paragraph)
        Me.pnlParagraph_Totals.Controls.Add(Me.Label35)
        Me.pnlParagraph_Totals.Controls.Add(Me.Label36)
        Me.pnlParagraph_Totals.Controls.Add(Me.Label37)
        Me.pnlParagraph_Totals.Controls.Add(Me.Label38)
        Me.pnlParagraph_Totals.Controls.Add(Me.lblPracticeTime_Paragraph)
        Me.pnlParagraph_Totals.Controls.Add(Me.Label40)
        Me.pnlParagraph_Totals.Controls.Add(Me.lblWPMParagraph_TopProgress)
        Me.pnlParagraph_Totals.Controls.Add(Me.lblWPMParagraph_BackProgress)
        Me.pnlParagraph_Totals.Location = New System.Drawing.Point(2, 26)
        Me.pnlParagraph_Totals.Name = "pnlParagraph_Totals"
        Me.pnlParagraph_Totals.Size = New System.Drawing.Size(287, 184)
        Me.pnlParagraph_Totals.TabIndex = 141
        '
        'picTargetWPM_Paragraph
        '
        Me.picTargetWPM_Paragraph.Image = CType(resources.GetObject("picTargetWPM_Paragraph.Image"), System.Drawing.Image)
        Me.picTargetWPM_Paragraph.Location = New System.Drawing.Point(126, 173)
        Me.picTargetWPM_Paragraph.Name = "picTargetWPM_Paragraph"
        Me.picTargetWPM_Paragraph.Size = New System.Drawing.Size(10, 8)
        Me.picTargetWPM_Paragraph.TabIndex = 169
        Me.picTargetWPM_Paragraph.TabStop = False
        '
        'lblTotalTime_Paragraph
        '
        Me.lblTotalTime_Paragraph.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTotalTime_Paragraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalTime_Paragraph.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalTime_Paragraph.ForeColor = System.Drawing.Color.Black
        Me.lblTotalTime_Paragraph.Location = New System.Drawing.Point(92, 26)
        Me.lblTotalTime_Paragraph.Name = "lblTotalTime_Paragraph"
        Me.lblTotalTime_Paragraph.Size = New System.Drawing.Size(188, 16)
        Me.lblTotalTime_Paragraph.TabIndex = 167
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(5, 27)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(92, 14)
        Me.Label21.TabIndex = 168
        Me.Label21.Text = "Total Time:"
        '
        'lblWPM_Paragraph
        '
        Me.lblWPM_Paragraph.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblWPM_Paragraph.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWPM_Paragraph.ForeColor = System.Drawing.Color.Black
        Me.lblWPM_Paragraph.Location = New System.Drawing.Point(163, 153)
        Me.lblWPM_Paragraph.Name = "lblWPM_Paragraph"
        Me.lblWPM_Paragraph.Size = New System.Drawing.Size(78, 20)
        Me.lblWPM_Paragraph.TabIndex = 166
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(4, 136)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(153, 14)
        Me.Label4.TabIndex = 163
        Me.Label4.Text = "Words Per Minute (WPM)"
        '
        'lblIncorrectWordPercent_Paragraph
        '
        Me.lblIncorrectWordPercent_Paragraph.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblIncorrectWordPercent_Paragraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIncorrectWordPercent_Paragraph.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncorrectWordPercent_Paragraph.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblIncorrectWordPercent_Paragraph.Location = New System.Drawing.Point(139, 112)
        Me.lblIncorrectWordPercent_Paragraph.Name = "lblIncorrectWordPercent_Paragraph"
        Me.lblIncorrectWordPercent_Paragraph.Size = New System.Drawing.Size(74, 16)
        Me.lblIncorrectWordPercent_Paragraph.TabIndex = 123
        '
        'lblCorrectWordPercent_Paragraph
        '
        Me.lblCorrectWordPercent_Paragraph.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCorrectWordPercent_Paragraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCorrectWordPercent_Paragraph.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorrectWordPercent_Paragraph.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblCorrectWordPercent_Paragraph.Location = New System.Drawing.Point(139, 70)
        Me.lblCorrectWordPercent_Paragraph.Name = "lblCorrectWordPercent_Paragraph"
        Me.lblCorrectWordPercent_Paragraph.Size = New System.Drawing.Size(74, 16)
        Me.lblCorrectWordPercent_Paragraph.TabIndex = 122
        '
        'lblIncorrectWords_Paragraph
        '
        Me.lblIncorrectWords_Paragraph.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblIncorrectWords_Paragraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIncorrectWords_Paragraph.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncorrectWords_Paragraph.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblIncorrectWords_Paragraph.Location = New System.Drawing.Point(139, 91)
        Me.lblIncorrectWords_Paragraph.Name = "lblIncorrectWords_Paragraph"
        Me.lblIncorrectWords_Paragraph.Size = New System.Drawing.Size(74, 16)
        Me.lblIncorrectWords_Paragraph.TabIndex = 121
        '
        'lblCorrectWords_Paragraph
        '
        Me.lblCorrectWords_Paragraph.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCorrectWords_Paragraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCorrectWords_Paragraph.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorrectWords_Paragraph.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblCorrectWords_Paragraph.Location = New System.Drawing.Point(139, 49)
        Me.lblCorrectWords_Paragraph.Name = "lblCorrectWords_Paragraph"
        Me.lblCorrectWords_Paragraph.Size = New System.Drawing.Size(74, 16)
        Me.lblCorrectWords_Paragraph.TabIndex = 120
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(28, 112)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(112, 16)
        Me.Label35.TabIndex = 119
        Me.Label35.Text = "Incorrect Word %:"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(28, 70)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(105, 16)
        Me.Label36.TabIndex = 118
        Me.Label36.Text = "Correct Word %:"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(28, 91)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(102, 16)
        Me.Label37.TabIndex = 117
        Me.Label37.Text = "Incorrect Words:"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(28, 49)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(90, 16)
        Me.Label38.TabIndex = 116
        Me.Label38.Text = "Correct Words:"
        '
        'lblPracticeTime_Paragraph
        '
        Me.lblPracticeTime_Paragraph.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPracticeTime_Paragraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPracticeTime_Paragraph.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPracticeTime_Paragraph.ForeColor = System.Drawing.Color.Black
        Me.lblPracticeTime_Paragraph.Location = New System.Drawing.Point(92, 6)
        Me.lblPracticeTime_Paragraph.Name = "lblPracticeTime_Paragraph"
        Me.lblPracticeTime_Paragraph.Size = New System.Drawing.Size(188, 16)
        Me.lblPracticeTime_Paragraph.TabIndex = 114
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(5, 7)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(92, 14)
        Me.Label40.TabIndex = 115
        Me.Label40.Text = "Practice Time:"
        '
        'lblWPMParagraph_TopProgress
        '
        Me.lblWPMParagraph_TopProgress.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lblWPMParagraph_TopProgress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWPMParagraph_TopProgress.Location = New System.Drawing.Point(6, 153)
        Me.lblWPMParagraph_TopProgress.Name = "lblWPMParagraph_TopProgress"
        Me.lblWPMParagraph_TopProgress.Size = New System.Drawing.Size(152, 20)
        Me.lblWPMParagraph_TopProgress.TabIndex = 165
        '
        'lblWPMParagraph_BackProgress
        '
        Me.lblWPMParagraph_BackProgress.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblWPMParagraph_BackProgress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWPMParagraph_BackProgress.Location = New System.Drawing.Point(6, 153)
        Me.lblWPMParagraph_BackProgress.Name = "lblWPMParagraph_BackProgress"
        Me.lblWPMParagraph_BackProgress.Size = New System.Drawing.Size(152, 20)
        Me.lblWPMParagraph_BackProgress.TabIndex = 164
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.Label42)
        Me.TabPage12.Controls.Add(Me.Label43)
        Me.TabPage12.Controls.Add(Me.dgWordSummary_Paragraph)
        Me.TabPage12.Controls.Add(Me.rtfEnteredResults_Paragraph)
        Me.TabPage12.Controls.Add(Me.rtfExpectedResults_Paragraph)
        Me.TabPage12.Location = New System.Drawing.Point(4, 26)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(604, 215)
        Me.TabPage12.TabIndex = 1
        Me.TabPage12.Text = "Paragraph Results / Word Accuracy"
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(4, 5)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(407, 16)
        Me.Label42.TabIndex = 146
        Me.Label42.Text = "Expected Paragraph"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(4, 111)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(407, 16)
        Me.Label43.TabIndex = 145
        Me.Label43.Text = "Entered Paragraph"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dgWordSummary_Paragraph
        '
        Me.dgWordSummary_Paragraph.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.dgWordSummary_Paragraph.CaptionFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgWordSummary_Paragraph.CaptionForeColor = System.Drawing.Color.White
        Me.dgWordSummary_Paragraph.CaptionText = "Word Accuracy"
        Me.dgWordSummary_Paragraph.DataMember = ""
        Me.dgWordSummary_Paragraph.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgWordSummary_Paragraph.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgWordSummary_Paragraph.Location = New System.Drawing.Point(418, 5)
        Me.dgWordSummary_Paragraph.Name = "dgWordSummary_Paragraph"
        Me.dgWordSummary_Paragraph.Size = New System.Drawing.Size(182, 210)
        Me.dgWordSummary_Paragraph.TabIndex = 144
        '
        'rtfEnteredResults_Paragraph
        '
        Me.rtfEnteredResults_Paragraph.BackColor = System.Drawing.Color.White
        Me.rtfEnteredResults_Paragraph.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtfEnteredResults_Paragraph.Location = New System.Drawing.Point(4, 128)
        Me.rtfEnteredResults_Paragraph.Name = "rtfEnteredResults_Paragraph"
        Me.rtfEnteredResults_Paragraph.ReadOnly = True
        Me.rtfEnteredResults_Paragraph.Size = New System.Drawing.Size(407, 86)
        Me.rtfEnteredResults_Paragraph.TabIndex = 138
        Me.rtfEnteredResults_Paragraph.Text = ""
        '
        'rtfExpectedResults_Paragraph
        '
        Me.rtfExpectedResults_Paragraph.BackColor = System.Drawing.Color.White
        Me.rtfExpectedResults_Paragraph.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtfExpectedResults_Paragraph.Location = New System.Drawing.Point(4, 22)
        Me.rtfExpectedResults_Paragraph.Name = "rtfExpectedResults_Paragraph"
        Me.rtfExpectedResults_Paragraph.ReadOnly = True
        Me.rtfExpectedResults_Paragraph.Size = New System.Drawing.Size(407, 86)
        Me.rtfExpectedResults_Paragraph.TabIndex = 137
        Me.rtfExpectedResults_Paragraph.Text = ""
        '
        'dgSavedParagraphs
        '
        Me.dgSavedParagraphs.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgSavedParagraphs.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dgSavedParagraphs.BackgroundColor = System.Drawing.Color.DarkGray
        Me.dgSavedParagraphs.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.dgSavedParagraphs.CaptionFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgSavedParagraphs.CaptionForeColor = System.Drawing.Color.White
        Me.dgSavedParagraphs.CaptionText = "Saved Practices"
        Me.dgSavedParagraphs.DataMember = ""
        Me.dgSavedParagraphs.FlatMode = True
        Me.dgSavedParagraphs.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.dgSavedParagraphs.ForeColor = System.Drawing.Color.Black
        Me.dgSavedParagraphs.GridLineColor = System.Drawing.Color.Black
        Me.dgSavedParagraphs.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgSavedParagraphs.HeaderFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgSavedParagraphs.HeaderForeColor = System.Drawing.Color.White
        Me.dgSavedParagraphs.LinkColor = System.Drawing.Color.MidnightBlue
        Me.dgSavedParagraphs.Location = New System.Drawing.Point(3, 4)
        Me.dgSavedParagraphs.Name = "dgSavedParagraphs"
        Me.dgSavedParagraphs.ParentRowsBackColor = System.Drawing.Color.White
        Me.dgSavedParagraphs.ParentRowsForeColor = System.Drawing.Color.Black
        Me.dgSavedParagraphs.SelectionBackColor = System.Drawing.Color.Yellow
        Me.dgSavedParagraphs.SelectionForeColor = System.Drawing.Color.Black
        Me.dgSavedParagraphs.Size = New System.Drawing.Size(612, 126)
        Me.dgSavedParagraphs.TabIndex = 107
        '
        'lblLoading
        '
        Me.lblLoading.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoading.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblLoading.Location = New System.Drawing.Point(4, 414)
        Me.lblLoading.Name = "lblLoading"
        Me.lblLoading.Size = New System.Drawing.Size(536, 16)
        Me.lblLoading.TabIndex = 104
        Me.lblLoading.Text = "Please wait ..."
        Me.lblLoading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLoading.Visible = False
        '
        'lblProgressBar_Back
        '
        Me.lblProgressBar_Back.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblProgressBar_Back.Location = New System.Drawing.Point(4, 432)
        Me.lblProgressBar_Back.Name = "lblProgressBar_Back"
        Me.lblProgressBar_Back.Size = New System.Drawing.Size(536, 8)
        Me.lblProgressBar_Back.TabIndex = 105
        '
        'lblProgressBar_Top
        '
        Me.lblProgressBar_Top.BackColor = System.Drawing.Color.Lime
        Me.lblProgressBar_Top.Location = New System.Drawing.Point(5, 433)
        Me.lblProgressBar_Top.Name = "lblProgressBar_Top"
        Me.lblProgressBar_Top.Size = New System.Drawing.Size(534, 6)
        Me.lblProgressBar_Top.TabIndex = 106
        '
        'picAchievedWPM_Sentence
        '
        Me.picAchievedWPM_Sentence.Image = CType(resources.GetObject("picAchievedWPM_Sentence.Image"), System.Drawing.Image)
        Me.picAchievedWPM_Sentence.Location = New System.Drawing.Point(254, 152)
        Me.picAchievedWPM_Sentence.Name = "picAchievedWPM_Sentence"
        Me.picAchievedWPM_Sentence.Size = New System.Drawing.Size(23, 23)
        Me.picAchievedWPM_Sentence.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picAchievedWPM_Sentence.TabIndex = 172
        Me.picAchievedWPM_Sentence.TabStop = False
        Me.picAchievedWPM_Sentence.Visible = False
        '
        'picAchievedWPM_Paragraph
        '
        Me.picAchievedWPM_Paragraph.Image = CType(resources.GetObject("picAchievedWPM_Paragraph.Image"), System.Drawing.Image)
        Me.picAchievedWPM_Paragraph.Location = New System.Drawing.Point(254, 152)
        Me.picAchievedWPM_Paragraph.Name = "picAchievedWPM_Paragraph"
        Me.picAchievedWPM_Paragraph.Size = New System.Drawing.Size(23, 23)
        Me.picAchievedWPM_Paragraph.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picAchievedWPM_Paragraph.TabIndex = 173
        Me.picAchievedWPM_Paragraph.TabStop = False
        Me.picAchievedWPM_Paragraph.Visible = False
        '
        'frmSavedPracticeResults
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 15)
        Me.ClientSize = New System.Drawing.Size(636, 446)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.lblLoading)
        Me.Controls.Add(Me.lblProgressBar_Top)
        Me.Controls.Add(Me.lblProgressBar_Back)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmSavedPracticeResults"
        Me.Text = "Saved Lessons"
        Me.TabControl.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.tbHomeRow.ResumeLayout(False)
        Me.tbHomeRowTotalsPercentages.ResumeLayout(False)
        Me.pnlHomeRow_Totals.ResumeLayout(False)
        Me.tbHomeRowKeyStats.ResumeLayout(False)
        CType(Me.dgCharacterResults, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgSavedPractices, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.pnlRandom_Totals.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        CType(Me.dgCharacterResults_Random, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgRandomSavedPractices, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.pnlSentence_Totals.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        CType(Me.dgWordSummary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        CType(Me.dgSentenceSavedPractices, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.pnlParagraph_Totals.ResumeLayout(False)
        Me.TabPage12.ResumeLayout(False)
        CType(Me.dgWordSummary_Paragraph, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgSavedParagraphs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
