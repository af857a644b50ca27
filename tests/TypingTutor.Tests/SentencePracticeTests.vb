''' <summary>
''' Lesson 3 (frmSentencePractice) and the sentence editor (frmChangeSentences), opened from the main
''' window's menu and driven through their own controls.
''' </summary>
Public Class SentencePracticeTests
    Implements IDisposable

    ''' <summary>
    ''' This is the second of the two sentences the constructor writes, so choosing sentence number
    ''' 2 shows it.
    ''' </summary>
    Private Const Sentence2 As String = "Practice a little every day and your speed will grow."
    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test owns at most one main window, which
    ''' Dispose closes.
    ''' </summary>
    Private mMain As frmMain

    ''' <summary>
    ''' Runs before each test. It writes a collection of exactly two sentences and resets the
    ''' sentence results store.
    ''' </summary>
    Public Sub New()
        Directory.CreateDirectory(DataPath("Sentences"))
        File.WriteAllText(DataPath("Sentences\SentenceCollection.xml"), "<SentenceCollection xmlns=""http://tempuri.org/SentenceCollection.xsd"">" &
            "<SentenceCollection><Sentence>The quick brown fox jumps over the lazy dog.</Sentence></SentenceCollection>" &
            "<SentenceCollection><Sentence>" & Sentence2 & "</Sentence></SentenceCollection></SentenceCollection>")
        ResetFile("Results\TutorResults_Sentence.xml")
    End Sub

    ''' <summary>
    ''' Clears the shared target speed so the 25 set in one test cannot affect the others.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        gintTargetWPM = 0
        If mMain IsNot Nothing Then mMain.Close()
    End Sub

    ''' <summary>
    ''' Opens the lesson from the menu; an error shown in a message box while it loads fails the test.
    ''' </summary>
    Private Function OpenLesson(ByVal userName As String) As frmSentencePractice
        ' A main window created earlier in the test is reused, so userName only counts when the
        ' window is first made.
        If mMain Is Nothing Then mMain = NewMainWindow(userName)
        Using objAnswer As New MessageBoxAnswerer(DialogResult.OK)
            mMain.mnuSentencePractice.PerformClick()
            Assert.Empty(objAnswer.Messages)
        End Using
        ' The lesson just opened from the menu is the active MDI child.
        Return mMain.ActiveMdiChild
    End Function

    ''' <summary>
    ''' Picks the sentence, starts, waits out the countdown and types the text one character at a time;
    ''' the question at the end is answered Yes (see the results).
    ''' </summary>
    Private Function TypeSentence(ByVal frm As frmSentencePractice, ByVal number As Integer, ByVal typed As String) As MessageBoxAnswerer
        ' The number chooses which sentence to type; 2 gives Sentence2.
        frm.udNumberofSentences.Value = number
        frm.cmdStart.PerformClick()
        ' 3.3 seconds outlasts the countdown, after which the entry box is enabled.
        Pump(3300)
        Assert.True(frm.txtEnteredSentence.Enabled)
        ' The answerer is created before typing so it answers Yes to the question raised when the
        ' sentence is finished. The caller disposes it.
        Dim objAnswer As New MessageBoxAnswerer(DialogResult.Yes)
        For Each c As Char In typed
            ' Appending one character at a time and pumping after each lets the form react to
            ' every keystroke, as it would to typing.
            frm.txtEnteredSentence.AppendText(c)
            Pump(15)
        Next
        Return objAnswer
    End Function

    <Fact()>
    Public Sub SentenceTwoWithOneWrongWord_ShowsCountsWpmAndMarkedSentence()
        gintTargetWPM = 25
        Dim frm As frmSentencePractice = OpenLesson("Ann")
        Assert.Equal("The quick brown fox jumps over the lazy dog.", frm.rtfSentence.Text)
        Using objAnswer As MessageBoxAnswerer = TypeSentence(frm, 2, "Practice a littel every day and your speed will grow.")
            Assert.EndsWith("Would you like to see your results?", objAnswer.Messages.Single)
        End Using

        Assert.Equal(1, frm.tbSentencePractice.SelectedIndex)
        Assert.Equal("9", frm.lblCorrectWords.Text)
        Assert.Equal("1", frm.lblIncorrectWords.Text)
        Assert.Equal("90.00%", frm.lblCorrectWordPercent.Text)
        Assert.Equal("9", frm.lblSentenceCorrectWords.Text)
        ' The WPM must beat the target of 25 set above, which makes the achieved picture visible.
        Assert.True(CInt(frm.lblWPM.Text) > 25)
        Assert.True(frm.picAchievedWPM.Visible)
        Assert.StartsWith(Sentence2, frm.rtfExpected.Text)
        ' "Practice a " is 11 characters long, so the six characters from index 11 are the
        ' mistyped word.
        frm.rtfEntered.Select(11, 6)
        Assert.Equal("littel", frm.rtfEntered.SelectedText)
        Assert.Equal(Drawing.Color.FromArgb(192, 0, 0).ToArgb, frm.rtfEntered.SelectionColor.ToArgb)
        Dim rows As WordSummary.WordSummaryDataTable = frm.dgWordSummary.DataSource
        Assert.Equal(10, rows.Rows.Count)
        ' Row 2 is the third word, "little", which was typed as "littel".
        Assert.False(CType(rows.Rows(2), WordSummary.WordSummaryRow).Result)
        Assert.True(frm.cmdSave.Enabled)
    End Sub

    <Fact()>
    Public Sub StopPartWay_CountsTheExpectedSentenceAgainstWhatWasTyped()
        Dim frm As frmSentencePractice = OpenLesson("Ann")
        Using TypeSentence(frm, 2, "Practice a")
            ' Six minutes of the practice clock.
            Dim onTick As Reflection.MethodInfo = GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            For intTick As Integer = 1 To 361
                onTick.Invoke(frm.ElapsedTime, New Object() {EventArgs.Empty})
            Next
            Assert.StartsWith("6 Minutes, ", frm.lblTimeElapsed.Text)
            frm.cmdStop.PerformClick()
        End Using
        Assert.StartsWith("6 Minutes, ", frm.lblTotalTime.Text)

        Assert.StartsWith(Sentence2, frm.rtfExpected.Text)
        ' Stopping early scores all ten expected words: one correct, and the other nine incorrect.
        Assert.Equal("1", frm.lblCorrectWords.Text)
        Assert.Equal("9", frm.lblIncorrectWords.Text)
    End Sub

    <Fact()>
    Public Sub MarkSentence_ColoursEachWordAndSetsWpm()
        Dim rtf As New RichTextBox
        rtf.Text = "the cat sat"
        ' MarkSentence runs twice, once with plain text and once with the box's RTF. The last
        ' argument tells it which form it received, judged by the "{\rtf" prefix.
        For Each expected As String In {"the cat sat", rtf.Rtf}
            Dim objSentences As New Sentences
            rtf.Rtf = objSentences.MarkSentence("the cat sad", expected, rtf.Font, 6, expected.StartsWith("{\rtf"))
            ' 11 characters are 2.2 words, less 1 for the wrong character, in a tenth of a minute.
            Assert.Equal(12, objSentences.WPM)
            ' "cat" starts at index 4 and matches, so it is blue (0, 0, 192); "sad" at index 8
            ' differs from "sat", so it is red.
            rtf.Select(4, 3)
            Assert.Equal(Drawing.Color.FromArgb(0, 0, 192).ToArgb, rtf.SelectionColor.ToArgb)
            rtf.Select(8, 3)
            Assert.Equal(Drawing.Color.FromArgb(192, 0, 0).ToArgb, rtf.SelectionColor.ToArgb)
        Next
    End Sub

    ''' <summary>
    ''' With no profile chosen, Save asks for one through the profile dialog, then adds the practice to
    ''' the saved ones.
    ''' </summary>
    <Fact()>
    Public Sub Save_AsksForProfileThenAddsThePractice()
        ' The profile store is empty and the results store holds only Bob, so saving must add Ann
        ' beside Bob.
        ResetFile("Users\UserProfiles.xml")
        Dim dsEarlier As New SaveResults_Sentence
        Dim rowProfile As SaveResults_Sentence.ProfileRow = dsEarlier.Profile.NewProfileRow
        rowProfile.ProfileName = "Bob"
        dsEarlier.Profile.AddProfileRow(rowProfile)
        dsEarlier.WriteXml(DataPath("Results\TutorResults_Sentence.xml"))
        Dim frm As frmSentencePractice = OpenLesson("")
        ' The answerer is disposed at once; it only had to answer Yes to the end-of-sentence
        ' question.
        TypeSentence(frm, 2, "Practice a littel every day and your speed will grow.").Dispose()

        Using objAnswer As New MessageBoxAnswerer(DialogResult.OK), objProfile As New ProfileFiller("Ann")
            frm.cmdSave.PerformClick()
            ' The first message reports that no profile is set, ProfileFiller then supplies "Ann",
            ' and the last message is the success message.
            Assert.StartsWith("You have not set a profile", objAnswer.Messages.First)
            Assert.Equal("Results saved successfully!", objAnswer.Messages.Last)
        End Using

        Assert.True(frm.lblPracticeSaved.Visible)
        Assert.False(frm.cmdSave.Enabled)
        Dim ds As SaveResults_Sentence = New Sentences().Load_SavedProfileSentences()
        ' Bob and Ann together make two profiles, which shows the earlier file was added to rather
        ' than replaced.
        Assert.Equal(2, ds.Profile.Rows.Count)
        Dim rowPractice As SaveResults_Sentence.PracticeRow = ds.Profile.Select("ProfileName='Ann'").Single.GetChildRows("Profile_Practice").Single
        Assert.Equal(9, rowPractice.CorrectWordCount)
        Assert.Equal(1, rowPractice.IncorrectWordCount)
        Assert.Equal(CLng(frm.lblWPM.Text), rowPractice.WPM)
        Dim rowSentence As SaveResults_Sentence.SentencesRow = rowPractice.GetChildRows("Practice_Sentences").Single
        Assert.StartsWith(Sentence2, rowSentence.ExpectedSentence)
        Dim words As SaveResults_Sentence.WordsRow() = rowSentence.GetChildRows("Sentences_Words").Cast(Of SaveResults_Sentence.WordsRow).ToArray
        Assert.Equal(10, words.Length)
        ' The word is saved under its expected spelling and marked incorrect.
        Assert.Equal("little", words(2).ExpectedWord)
        Assert.False(words(2).Correct)
    End Sub

    <Fact()>
    Public Sub Editor_SentenceAddedIsOfferedAndOneDeletedIsGone()
        ' Setting mMain here makes the later OpenLesson reuse this window.
        mMain = NewMainWindow("Ann")
        mMain.mnuEditSentences.PerformClick()
        Dim frmEdit As frmChangeSentences = mMain.ActiveMdiChild
        Assert.Equal(New Drawing.Point(0, 0), frmEdit.Location)
        Dim dg As DataGrid = frmEdit.dgEditSentence
        Using objAnswer As New MessageBoxAnswerer(DialogResult.Yes)
            frmEdit.cmdNewSentence.PerformClick()
            ' The new row comes after the two existing sentences, at index 2.
            Assert.Equal(2, dg.CurrentCell.RowNumber)
            ' A sentence typed into the new row, and the edit ended as when the grid loses the focus.
            dg(dg.CurrentCell) = "Home row keys are where your fingers rest."
            ' EndCurrentEdit commits the typed cell to the bound data before Save reads it.
            dg.BindingContext(dg.DataSource).EndCurrentEdit()
            frmEdit.cmdSave.PerformClick()
            ' A click on the column header sorts the grid, so the first sentence is shown last.
            Dim intY As Integer
            ' Steps down from the top at x = 60 until the hit test lands on the column header.
            Do Until dg.HitTest(60, intY).Type = DataGrid.HitTestType.ColumnHeader
                intY += 1
            Loop
            ' A mouse down followed by a mouse up, sent through the grid's protected handlers,
            ' acts as a left click on the header.
            For Each strMethod As String In {"OnMouseDown", "OnMouseUp"}
                GetType(DataGrid).GetMethod(strMethod, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dg, New Object() {New MouseEventArgs(MouseButtons.Left, 1, 60, intY, 0)})
            Next
            ' After sorting, "Home row…", "Practice…" and "The quick…" come in that order, so the
            ' first sentence is in row 2.
            Assert.Equal("The quick brown fox jumps over the lazy dog.", dg(2, 0))
            dg.CurrentCell = New DataGridCell(2, 0)
            frmEdit.cmdDelete.PerformClick()
            ' The Yes answers the delete question, and the three messages come in this order.
            Assert.Equal({"Changes saved!", "Are you sure you want to delete the following sentence?" & vbCrLf & vbCrLf &
                          "The quick brown fox jumps over the lazy dog.", "Sentence deleted!"}, objAnswer.Messages)
        End Using
        frmEdit.Close()

        Dim frm As frmSentencePractice = OpenLesson("Ann")
        ' One sentence was added and one deleted, so two remain: Sentence2 first, then the new
        ' one.
        Assert.Equal(2, frm.udNumberofSentences.Maximum)
        Assert.Equal(Sentence2, frm.rtfSentence.Text)
        frm.udNumberofSentences.Value = 2
        Assert.Equal("Home row keys are where your fingers rest.", frm.rtfSentence.Text)
    End Sub

End Class
