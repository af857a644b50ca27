''' <summary>
''' Lesson 3 (frmSentencePractice) and the sentence editor (frmChangeSentences), opened from the main
''' window's menu and driven through their own controls.
''' </summary>
Public Class SentencePracticeTests
    Implements IDisposable

    Private Const Sentence2 As String = "Practice a little every day and your speed will grow."
    Private mMain As frmMain

    Public Sub New()
        Directory.CreateDirectory(DataPath("Sentences"))
        File.WriteAllText(DataPath("Sentences\SentenceCollection.xml"), "<SentenceCollection xmlns=""http://tempuri.org/SentenceCollection.xsd"">" &
            "<SentenceCollection><Sentence>The quick brown fox jumps over the lazy dog.</Sentence></SentenceCollection>" &
            "<SentenceCollection><Sentence>" & Sentence2 & "</Sentence></SentenceCollection></SentenceCollection>")
        ResetFile("Results\TutorResults_Sentence.xml")
        mMain = NewMainWindow("Ann")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        gintTargetWPM = 0
        mMain.Close()
        mMain.Dispose()
    End Sub

    Private Function OpenLesson() As Form
        mMain.Menu.MenuItems(1).MenuItems(0).PerformClick()
        Return mMain.ActiveMdiChild
    End Function

    ''' <summary>
    ''' Picks the sentence, starts, waits out the countdown and types the text one character at a time.
    ''' </summary>
    Private Sub TypeSentence(ByVal frm As Form, ByVal number As Integer, ByVal typed As String)
        CType(Ctl(frm, "udNumberofSentences"), NumericUpDown).Value = number
        CType(Ctl(frm, "cmdStart"), Button).PerformClick()
        Pump(3300)
        Dim txt As TextBox = Ctl(frm, "txtEnteredSentence")
        Assert.True(txt.Enabled)
        For Each c As Char In typed
            txt.AppendText(c)
            Pump(15)
        Next
    End Sub

    <Fact()>
    Public Sub SentenceTwoWithOneWrongWord_ShowsCountsWpmAndMarkedSentence()
        gintTargetWPM = 25
        Dim frm As Form = OpenLesson()
        Assert.Equal("The quick brown fox jumps over the lazy dog.", Ctl(frm, "rtfSentence").Text)
        Dim tmr As Timer = AnswerMessageBoxes("Yes")
        TypeSentence(frm, 2, "Practice a littel every day and your speed will grow.")
        tmr.Stop()

        Assert.Equal(1, CType(Ctl(frm, "tbSentencePractice"), TabControl).SelectedIndex)
        Assert.Equal("9", Ctl(frm, "lblCorrectWords").Text)
        Assert.Equal("1", Ctl(frm, "lblIncorrectWords").Text)
        Assert.Equal("90.00%", Ctl(frm, "lblCorrectWordPercent").Text)
        Assert.Equal("9", Ctl(frm, "lblSentenceCorrectWords").Text)
        Assert.True(CInt(Ctl(frm, "lblWPM").Text) > 25)
        Assert.True(Ctl(frm, "picAchievedWPM").Visible)
        Assert.StartsWith(Sentence2, Ctl(frm, "rtfExpected").Text)
        Dim rtfEntered As RichTextBox = Ctl(frm, "rtfEntered")
        rtfEntered.Select(11, 6)
        Assert.Equal("littel", rtfEntered.SelectedText)
        Assert.Equal(Drawing.Color.FromArgb(192, 0, 0).ToArgb, rtfEntered.SelectionColor.ToArgb)
        Dim dt As DataTable = CType(Ctl(frm, "dgWordSummary"), DataGrid).DataSource
        Assert.Equal(10, dt.Rows.Count)
        Assert.True(CType(Ctl(frm, "cmdSave"), Button).Enabled)
    End Sub

    <Fact()>
    Public Sub StopPartWay_CountsTheExpectedSentenceAgainstWhatWasTyped()
        Dim frm As Form = OpenLesson()
        Dim tmr As Timer = AnswerMessageBoxes("Yes")
        TypeSentence(frm, 2, "Practice a")
        CType(Ctl(frm, "cmdStop"), Button).PerformClick()
        tmr.Stop()

        Assert.StartsWith(Sentence2, Ctl(frm, "rtfExpected").Text)
        Assert.Equal("1", Ctl(frm, "lblCorrectWords").Text)
        Assert.Equal("9", Ctl(frm, "lblIncorrectWords").Text)
    End Sub

    <Fact()>
    Public Sub MarkSentence_ColoursEachWordAndSetsWpm()
        Dim rtf As New RichTextBox
        rtf.Text = "the cat sat"
        For Each expected As String In {"the cat sat", rtf.Rtf}
            Dim objSentences As New Sentences
            rtf.Rtf = objSentences.MarkSentence("the cat sad", expected, rtf.Font, 6, expected.StartsWith("{\rtf"))
            ' 11 characters are 2.2 words, less 1 for the wrong character, in a tenth of a minute.
            Assert.Equal(12, objSentences.WPM)
            rtf.Select(4, 3)
            Assert.Equal(Drawing.Color.FromArgb(0, 0, 192).ToArgb, rtf.SelectionColor.ToArgb)
            rtf.Select(8, 3)
            Assert.Equal(Drawing.Color.FromArgb(192, 0, 0).ToArgb, rtf.SelectionColor.ToArgb)
        Next
    End Sub

    <Fact()>
    Public Sub Save_AppendsThePracticeUnderTheProfile()
        Dim dsEarlier As New SaveResults_Sentence
        Dim rowProfile As SaveResults_Sentence.ProfileRow = dsEarlier.Profile.NewProfileRow
        rowProfile.ProfileName = "Bob"
        dsEarlier.Profile.AddProfileRow(rowProfile)
        dsEarlier.WriteXml(DataPath("Results\TutorResults_Sentence.xml"))
        Dim frm As Form = OpenLesson()
        Dim tmr As Timer = AnswerMessageBoxes("Yes")
        TypeSentence(frm, 2, "Practice a littel every day and your speed will grow.")
        CType(Ctl(frm, "cmdSave"), Button).PerformClick()
        tmr.Stop()

        Assert.True(Ctl(frm, "lblPracticeSaved").Visible)
        Assert.False(CType(Ctl(frm, "cmdSave"), Button).Enabled)
        Dim ds As SaveResults_Sentence = New Sentences().Load_SavedProfileSentences()
        Dim rows As DataRow() = ds.Profile.Select("ProfileName='Ann'")
        Assert.Equal(2, ds.Profile.Rows.Count)
        Assert.Single(rows)
        Dim rowPractice As SaveResults_Sentence.PracticeRow = rows(0).GetChildRows("Profile_Practice")(0)
        Assert.Equal(9, rowPractice.CorrectWordCount)
        Assert.Equal(1, rowPractice.IncorrectWordCount)
        Assert.True(rowPractice.WPM > 0)
        Dim rowSentence As SaveResults_Sentence.SentencesRow = rowPractice.GetChildRows("Practice_Sentences")(0)
        Assert.StartsWith(Sentence2, rowSentence.ExpectedSentence)
        Dim words As DataRow() = rowSentence.GetChildRows("Sentences_Words")
        Assert.Equal(10, words.Length)
        Assert.Equal("little", CType(words(2), SaveResults_Sentence.WordsRow).ExpectedWord)
        Assert.False(CType(words(2), SaveResults_Sentence.WordsRow).Correct)
    End Sub

    <Fact()>
    Public Sub Editor_SentenceAddedIsOfferedAndOneDeletedIsGone()
        mMain.Menu.MenuItems(4).MenuItems(0).PerformClick()
        Dim frmEdit As Form = mMain.ActiveMdiChild
        Assert.Equal(New Drawing.Point(0, 0), frmEdit.Location)
        Dim dg As DataGrid = Ctl(frmEdit, "dgEditSentence")
        Dim tmr As Timer = AnswerMessageBoxes("Yes")
        CType(Ctl(frmEdit, "cmdNewSentence"), Button).PerformClick()
        Assert.Equal(2, dg.CurrentCell.RowNumber)
        ' A sentence typed into the new row, and the edit ended as when the grid loses the focus.
        dg(dg.CurrentCell) = "Home row keys are where your fingers rest."
        dg.BindingContext(dg.DataSource).EndCurrentEdit()
        CType(Ctl(frmEdit, "cmdSave"), Button).PerformClick()
        dg.CurrentCell = New DataGridCell(0, 0)
        CType(Ctl(frmEdit, "cmdDelete"), Button).PerformClick()
        tmr.Stop()
        frmEdit.Close()

        Dim frm As Form = OpenLesson()
        Dim ud As NumericUpDown = Ctl(frm, "udNumberofSentences")
        Assert.Equal(2, ud.Maximum)
        Assert.Equal(Sentence2, Ctl(frm, "rtfSentence").Text)
        ud.Value = 2
        Assert.Equal("Home row keys are where your fingers rest.", Ctl(frm, "rtfSentence").Text)
    End Sub

End Class
