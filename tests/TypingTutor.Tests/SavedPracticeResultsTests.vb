''' <summary>
''' The Saved Practice Results screen, opened from the main window's menu over result files that the
''' tests write through the datasets' own WriteXml.
''' </summary>
Public Class SavedPracticeResultsTests

    ''' <summary>
    ''' Builds all three result stores from scratch and writes each with WriteXml to the path under
    ''' DataPath. Ann gets three key practices, one sentence practice and one paragraph practice;
    ''' Bob gets a single key practice.
    ''' </summary>
    Private Shared Sub WriteResultFiles()
        Dim ds As New SavedResults
        Dim ann As SavedResults.ProfileRow = AddRow(ds.Profile, Nothing, "ProfileName", "Ann")
        Dim bob As SavedResults.ProfileRow = AddRow(ds.Profile, Nothing, "ProfileName", "Bob")
        ' Entries read "entered=expected". "d=f" is the one miss (expected f), which the key
        ' statistics test later finds as F counted once and never correct.
        AddKeyPractice(ds, ann, "Home Row Lesson", "Home Row", #3/5/2024 2:15:30 PM#, "00:01:00", "a=a", "s=s", "Space Bar=Space Bar", "d=f")
        AddKeyPractice(ds, ann, "Home Row Lesson", "Home Row", #3/6/2024 9:00:00 AM#, "00:00:20", "j=j", "k=k")
        ' "q=w" is the only miss, so 4 of 5 entries are correct, which is 80.00%.
        AddKeyPractice(ds, ann, "Random Key Lesson", "Letters", #3/7/2024 10:00:00 AM#, "00:02:00", ".=.", "q=w", "e=e", "`=`", "!=!")
        ' Bob's practice is there so the tests can check that the screen shows only the chosen
        ' profile's rows.
        AddKeyPractice(ds, bob, "Home Row Lesson", "Home Row", #3/7/2024 11:00:00 AM#, "00:03:00", "a=a")
        ds.WriteXml(DataPath("Results\TutorResults.xml"))

        Dim dsS As New SaveResults_Sentence
        ' One sentence practice with 3 correct words and 1 incorrect word, which later shows as
        ' 75.00% and 25.00%.
        Dim pS As Data.DataRow = AddRow(dsS.Practice, AddRow(dsS.Profile, Nothing, "ProfileName", "Ann"), "PracticeDateTime", #3/8/2024 11:00:00 AM#, "TotalTime", "00:00:30", "CorrectWordCount", 3, "IncorrectWordCount", 1, "WPM", 40)
        Dim s As Data.DataRow = AddRow(dsS.Sentences, pS, "ExpectedSentence", "the cat sat down", "EnteredSentence", "the cat sat dwn", "SentenceTime", "00:00:05", "TotalSeconds", 5.0)
        For Each w As String In "the cat sat".Split(" "c)
            AddRow(dsS.Words, s, "ExpectedWord", w, "Correct", True)
        Next
        ' Three correct word rows plus "down" marked wrong make the 4 rows of the word summary.
        AddRow(dsS.Words, s, "ExpectedWord", "down", "Correct", False)
        dsS.WriteXml(DataPath("Results\TutorResults_Sentence.xml"))

        Dim dsP As New SavedResults_Paragraph
        Dim pP As Data.DataRow = AddRow(dsP.Practice, AddRow(dsP.Profile, Nothing, "ProfileName", "Ann"), "PracticeDateTime", #3/9/2024 12:00:00 PM#, "TotalTime", "00:01:10", "CorrectWordCount", 5, "IncorrectWordCount", 1, "WPM", "30")
        Dim para As Data.DataRow = AddRow(dsP.Paragraphs, pP, "ExpectedParagraph", "one two three four five six", "EnteredParagraph", "one two three four five sx", "ParagraphTime", "00:01:10", "ParagraphTotalSeconds", "70")
        For Each w As String In "one two three four five six".Split(" "c)
            ' Only "six" is marked wrong, giving 5 correct and 1 incorrect, or 83.33% correct.
            AddRow(dsP.Words, para, "ExpectedWord", w, "Correct", w <> "six")
        Next
        dsP.WriteXml(DataPath("Results\TutorResults_Paragraph.xml"))
    End Sub

    ''' <summary>
    ''' values alternates column name and value, so it must hold an even count. The row is added to
    ''' its table before it is linked to the parent; a Nothing parent leaves a top-level row such as
    ''' a Profile.
    ''' </summary>
    Private Shared Function AddRow(ByVal t As Data.DataTable, ByVal parent As Data.DataRow, ByVal ParamArray values() As Object) As Data.DataRow
        Dim r As Data.DataRow = t.NewRow
        For i As Integer = 0 To values.Length - 1 Step 2
            r(CStr(values(i))) = values(i + 1)
        Next
        t.Rows.Add(r)
        If parent IsNot Nothing Then r.SetParentRow(parent)
        Return r
    End Function

    ''' <summary>Each entry is "entered=expected".</summary>
    Private Shared Function AddKeyPractice(ByVal ds As SavedResults, ByVal profile As Data.DataRow, ByVal type As String, ByVal focus As String, ByVal at As Date, ByVal time As String, ByVal ParamArray entries() As String) As Data.DataRow
        ' Counts entries whose two sides match. For example, "a=a", "s=s", "Space Bar=Space Bar",
        ' "d=f" gives 3 of 4: 75.00% correct and 25.00% incorrect.
        Dim correct As Integer
        For Each e As String In entries
            If e.Split("="c)(0) = e.Split("="c)(1) Then correct += 1
        Next
        Dim p As Data.DataRow = AddRow(ds.Practice, profile, "Type", type, "Focus", focus, "PracticeDateTime", at, "TotalTime", time, "TotalKeys", entries.Length, _
            "CorrectCount", correct, "IncorrectCount", entries.Length - correct, "CorrectPercent", Format(correct / entries.Length, "##0.00%"), "IncorrectPercent", Format(1 - correct / entries.Length, "##0.00%"))
        For Each e As String In entries
            ' CStr of the comparison stores Result as the text "True" or "False", the same form
            ' the random key test reads back.
            AddRow(ds.CharacterEntries, p, "EnteredChar", e.Split("="c)(0), "ExpectedChar", e.Split("="c)(1), "Result", CStr(e.Split("="c)(0) = e.Split("="c)(1)))
        Next
        Return p
    End Function

    ''' <summary>
    ''' Opens the screen from the main window's Results menu; a message box (an error) fails the test.
    ''' </summary>
    Private Shared Function OpenResults(ByVal main As frmMain) As frmSavedPracticeResults
        ' Any message box raised while the screen loads is caught by the answerer. Pump lets
        ' loading finish before the assert that none appeared.
        Using objAnswer As New MessageBoxAnswerer(DialogResult.OK)
            main.mnuSavedPracticeResults.PerformClick()
            Pump(200)
            Assert.Empty(objAnswer.Messages)
        End Using
        ' The results screen is taken as the first MDI child, since it is the only window the menu
        ' opened.
        Return CType(main.MdiChildren(0), frmSavedPracticeResults)
    End Function

    ''' <summary>
    ''' Pumping first lets the rich text box finish drawing. The method then selects the first
    ''' occurrence of the word and returns the colour of that selection.
    ''' </summary>
    Private Shared Function SelectedColor(ByVal rtf As RichTextBox, ByVal word As String) As Integer
        Pump(100)
        rtf.Select(rtf.Text.IndexOf(word), word.Length)
        Return rtf.SelectionColor.ToArgb
    End Function

    Private Shared Function Rows(ByVal grid As DataGrid) As Integer
        Return CType(grid.DataSource, Data.DataTable).Rows.Count
    End Function

    <Fact()>
    Public Sub ListsEachKindOfSavedPracticeForTheProfile()
        WriteResultFiles()
        Dim main As frmMain = NewMainWindow("Ann")
        Try
            Dim frm As frmSavedPracticeResults = OpenResults(main)
            Assert.Equal("Saved Practice Results - For Ann", frm.Text)
            ' Ann has every kind of practice, so all four tabs are enabled.
            For i As Integer = 0 To 3
                Assert.True(frm.TabControl.TabPages(i).Enabled)
            Next
            ' Only Ann's two home row practices are bound to the grid.
            Assert.Equal(2, Rows(frm.dgSavedPractices))            'Bob's practice is not listed
            Assert.NotNull(frm.picGraph.Image)
            frm.TabControl.SelectedIndex = 1
            Assert.Equal(1, Rows(frm.dgRandomSavedPractices))
            Assert.Equal("Letters", frm.lblFocus.Text)
            frm.TabControl.SelectedIndex = 2
            Assert.Equal(1, Rows(frm.dgSentenceSavedPractices))
            Assert.Equal(4, Rows(frm.dgWordSummary))
            Assert.Equal("the cat sat down", frm.rtfExpected.Text)
            frm.TabControl3.SelectedIndex = 1                      'the marked-up sentence is shown in red where wrong
            ' Dark red (192, 0, 0) marks the mistyped word in the entered sentence.
            Assert.Equal(Drawing.Color.FromArgb(192, 0, 0).ToArgb, SelectedColor(frm.rtfEntered, "dwn"))
            frm.TabControl.SelectedIndex = 3
            Assert.Equal(1, Rows(frm.dgSavedParagraphs))
            ' The label shows the saved WPM value followed by " WPM".
            Assert.Equal("30 WPM", frm.lblWPM_Paragraph.Text)
            frm.TabControl4.SelectedIndex = 1
            Assert.Equal(Drawing.Color.FromArgb(192, 0, 0).ToArgb, SelectedColor(frm.rtfEnteredResults_Paragraph, "sx"))
        Finally
            main.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The totals of the selected practice come from the grid columns that hold them: total time and
    ''' keys for the key lessons, correct and incorrect words for sentences and paragraphs.
    ''' </summary>
    <Fact()>
    Public Sub SelectedPracticeShowsItsSavedTotals()
        WriteResultFiles()
        Dim main As frmMain = NewMainWindow("Ann")
        Try
            Dim frm As frmSavedPracticeResults = OpenResults(main)
            ' Row 1 is the second home row practice (20 seconds, 2 keys). Invoking the protected
            ' OnClick raises the grid's Click handler, which fills the totals from that row.
            frm.dgSavedPractices.CurrentRowIndex = 1
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm.dgSavedPractices, New Object() {EventArgs.Empty})
            Assert.Equal("00:00:20", frm.lblTotalTime.Text)
            Assert.Equal("2", frm.lblTotal.Text)
            frm.TabControl.SelectedIndex = 1
            Assert.Equal("00:02:00", frm.lblTotalTime_Random.Text)
            ' The random practice has 4 of 5 entries correct, or 80.00%.
            Assert.Equal("4", frm.lblCorrect_Random.Text)
            Assert.Equal("80.00%", frm.lblPercentageCorrect_Random.Text)
            frm.TabControl.SelectedIndex = 2
            ' The sentence practice has 3 correct words of 4.
            Assert.Equal("75.00%", frm.lblCorrectWordPercent.Text)
            Assert.Equal("25.00%", frm.lblIncorrectWordPercent.Text)
            frm.TabControl.SelectedIndex = 3
            Assert.Equal("5", frm.lblCorrectWords_Paragraph.Text)
            Assert.Equal("1", frm.lblIncorrectWords_Paragraph.Text)
            ' The paragraph practice has 5 correct words of 6, or 83.33%.
            Assert.Equal("83.33%", frm.lblCorrectWordPercent_Paragraph.Text)
        Finally
            main.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The key statistics count each expected key under the name the lessons save it with.
    ''' </summary>
    <Fact()>
    Public Sub KeyStatisticsCountSpacePeriodOneAndBackQuote()
        WriteResultFiles()
        Dim main As frmMain = NewMainWindow("Ann")
        Try
            Dim frm As frmSavedPracticeResults = OpenResults(main)
            Dim keys As CharacterPercentages = frm.ucKeyStatisticDisplay.Character_Percentages
            ' "Space Bar" is counted under Space, and "d=f" under F with no correct entry, which
            ' shows the tally goes by the expected character.
            Assert.Equal(New Long() {1, 1, 1, 0}, New Long() {keys.Space_Count, keys.Space_Correct, keys.F_Count, keys.F_Correct})
            frm.TabControl.SelectedIndex = 1
            keys = frm.ucRandomKeyStatisticDisplay.Character_Percentages
            ' The "!" entry is counted under One, and "q=w" counts W once with no correct entry.
            Assert.Equal(New Long() {1, 1, 1, 1, 1, 1, 1, 0}, New Long() {keys.Period_Count, keys.Period_Correct, keys.One_Count, keys.One_Correct, _
                keys.LeftApostrophe_Count, keys.LeftApostrophe_Correct, keys.W_Count, keys.W_Correct})
        Finally
            main.Close()
        End Try
    End Sub

    <Fact()>
    Public Sub ProfileWithoutSavedPracticesHasEveryTabDisabled()
        WriteResultFiles()
        ' "Cy" has no rows in any of the three stores.
        Dim main As frmMain = NewMainWindow("Cy")
        Try
            Dim frm As frmSavedPracticeResults = OpenResults(main)
            For i As Integer = 0 To 3
                Assert.False(frm.TabControl.TabPages(i).Enabled)
            Next
        Finally
            main.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Accuracy rising from 0% to 100% draws a red line from the bottom left to the top right.
    ''' </summary>
    <Fact()>
    Public Sub GraphDrawsTheValuesInPracticeOrder()
        ' The rows are added in practice order, 0% and then 100%.
        Dim ds As New SavedPracticeDisplay
        For Each a As String In New String() {"0.00%", "100.00%"}
            Dim r As SavedPracticeDisplay.SavedPracticeRow = ds.SavedPractice.NewSavedPracticeRow
            r.Accuracy = a
            ds.SavedPractice.AddSavedPracticeRow(r)
        Next
        Dim pic As New PictureBox
        pic.Size = New Drawing.Size(288, 160)
        ManageGraph.WriteGraphData(pic, 328, 160, Drawing.Pens.Gray, Drawing.Pens.Red, ds.SavedPractice)
        Dim bmp As Drawing.Bitmap = CType(pic.Image, Drawing.Bitmap)
        ' Red near the bottom left, red near the top right and none at the top left show a line
        ' rising from left to right.
        Assert.True(IsRedIn(bmp, 0, bmp.Height * 3 \ 4, bmp.Width \ 4, bmp.Height))
        Assert.True(IsRedIn(bmp, bmp.Width * 3 \ 4, 0, bmp.Width, bmp.Height \ 4))
        Assert.False(IsRedIn(bmp, 0, 0, bmp.Width \ 4, bmp.Height \ 4))
    End Sub

    ''' <summary>
    ''' Scans the half-open rectangle from (x0, y0) up to (x1, y1), looking for a pixel that exactly
    ''' matches Color.Red.
    ''' </summary>
    Private Shared Function IsRedIn(ByVal bmp As Drawing.Bitmap, ByVal x0 As Integer, ByVal y0 As Integer, ByVal x1 As Integer, ByVal y1 As Integer) As Boolean
        For x As Integer = x0 To x1 - 1
            For y As Integer = y0 To y1 - 1
                If bmp.GetPixel(x, y).ToArgb = Drawing.Color.Red.ToArgb Then Return True
            Next
        Next
        Return False
    End Function

End Class
