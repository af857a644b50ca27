''' <summary>
''' Lesson 4 (frmParagraphLesson) and the paragraph manager (frmChangeParagraphs), opened from the main
''' window's menu and driven through their own controls; Paragraphs' marking and difficulty.
''' </summary>
Public Class ParagraphLessonTests
    Implements IDisposable

    ''' <summary>
    ''' Paragraph2 has 16 words, each appearing once, so a word's first occurrence is its only one.
    ''' Tests type it with "speed" changed to "spead".
    ''' </summary>
    Private Const Paragraph2 As String = "Practice a little every day and your speed will grow. Keep your eyes on the screen."
    Private Const COLLECTION As String = "Paragraphs\ParagraphCollection.xml"
    Private Const RESULTS As String = "Results\TutorResults_Paragraph.xml"
    Private mMain As frmMain

    ''' <summary>
    ''' Each test starts with a fresh collection of two easy paragraphs, an emptied paragraph
    ''' results file, and a main window for profile "Ann". Dispose undoes this afterwards.
    ''' </summary>
    Public Sub New()
        WriteParagraphs("The sun was warm and the sky was blue.", Paragraph2)
        ResetFile(RESULTS)
        mMain = NewMainWindow("Ann")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' gintTargetWPM is shared state. Setting it back to zero keeps a target set by one test
        ' from showing in the next.
        gintTargetWPM = 0
        mMain.Close()
        mMain.Dispose()
    End Sub

    ''' <summary>
    ''' Writes the texts in the order given and marks each one easy whatever its content. The folder
    ''' is created first, since WriteXml to a path in a missing directory would throw.
    ''' </summary>
    Private Sub WriteParagraphs(ByVal ParamArray texts() As String)
        Dim objParagraphs As New ParagraphCollection
        For Each strText As String In texts
            Dim objRow As ParagraphCollection.ParagraphCollectionRow = objParagraphs.Paragraphs.NewParagraphCollectionRow
            objRow.Paragraph = strText
            objRow.Difficulty = CONST_PARAGRAPH_EASY
            objParagraphs.Paragraphs.AddParagraphCollectionRow(objRow)
        Next
        Directory.CreateDirectory(DataPath("Paragraphs"))
        objParagraphs.WriteXml(DataPath(COLLECTION))
    End Sub

    Private Function ReadParagraphs() As ParagraphCollection
        Dim objParagraphs As New ParagraphCollection
        objParagraphs.ReadXml(DataPath(COLLECTION))
        Return objParagraphs
    End Function

    Private Function OpenLesson() As frmParagraphLesson
        ' The form is read back as the active MDI child, so the menu click must leave the lesson
        ' active.
        mMain.mnuParagraphLesson.PerformClick()
        Return CType(mMain.ActiveMdiChild, frmParagraphLesson)
    End Function

    Private Function OpenManager() As frmChangeParagraphs
        mMain.mnuManageParagraphs.PerformClick()
        Return CType(mMain.ActiveMdiChild, frmChangeParagraphs)
    End Function

    ''' <summary>
    ''' Picks the paragraph, starts, waits out the countdown and types the text one character at a time.
    ''' </summary>
    Private Sub TypeParagraph(ByVal frm As frmParagraphLesson, ByVal number As Integer, ByVal typed As String)
        ' Setting the number loads that paragraph. Pump(3300) waits out the countdown, so the
        ' status reads "Go!" and the entry box is enabled before any typing.
        frm.udParagraphNumber.Value = number
        frm.cmdStart.PerformClick()
        Pump(3300)
        Assert.Equal("Go!", frm.lblStatus.Text)
        Assert.True(frm.txtEnteredParagraph.Enabled)
        TypeMore(frm, typed)
    End Sub

    Private Sub TypeMore(ByVal frm As frmParagraphLesson, ByVal typed As String)
        For Each c As Char In typed
            ' Appending one character at a time lets the lesson react to each change as it would
            ' to separate keystrokes.
            frm.txtEnteredParagraph.AppendText(c)
        Next
    End Sub

    Private Function ColourOf(ByVal rtf As RichTextBox, ByVal word As String) As Drawing.Color
        ' Only the first occurrence of the word is selected and its colour read, so the word
        ' should be unique in the box's text.
        rtf.Select(rtf.Text.IndexOf(word), word.Length)
        Return rtf.SelectionColor
    End Function

    <Fact()>
    Public Sub ATypedParagraphWithOneWrongWordShowsItsCountsWPMAndMarking()
        ' A target of 50 WPM makes the target picture visible before the lesson starts.
        gintTargetWPM = 50
        Dim frm As frmParagraphLesson = OpenLesson()
        Assert.True(frm.picTargetWPM.Visible)
        Assert.False(frm.txtEnteredParagraph.Enabled)
        Dim strTyped As String = Paragraph2.Replace("speed", "spead")

        Using objAnswer As New MessageBoxAnswerer(DialogResult.Yes)
            ' The 41 characters end in "spea". Index 40 holds the typed 'a' where the paragraph
            ' has 'e', so that character turns red while typing goes on.
            TypeParagraph(frm, 2, strTyped.Substring(0, 41))
            Assert.Equal(Paragraph2, frm.rtfParagraph.Text)
            Assert.True(frm.picIncorrect.Visible)
            frm.rtfParagraph.Select(40, 1)
            Assert.Equal(Drawing.Color.Red.ToArgb, frm.rtfParagraph.SelectionColor.ToArgb)
            Assert.EndsWith(" WPM", frm.lblCurrentWPM.Text)
            TypeMore(frm, strTyped.Substring(41))
            Pump(300)
            ' Finishing the last character raises a single message, answered Yes, which moves the
            ' lesson to the results tab.
            Assert.StartsWith("Your finished!", objAnswer.Messages.Single)
        End Using

        Assert.Equal(1, frm.tbParagraph.SelectedIndex)
        Assert.Equal("15", frm.lblCorrectWords.Text)
        Assert.Equal("1", frm.lblIncorrectWords.Text)
        ' 15 correct out of 16 words: 15 / 16 = 93.75%.
        Assert.Equal("93.75%", frm.lblCorrectWordPercent.Text)
        Assert.Matches("^\d\d\.\d\d\d seconds$", frm.lblTotalTime.Text)
        Dim dt As DataTable = CType(frm.dgWordSummary.DataSource, DataTable)
        Assert.Equal(16, dt.Rows.Count)
        Assert.Equal({"speed"}, dt.Select("Result = False").Select(Function(r) CStr(r("Word"))).ToArray)
        Assert.Equal(Paragraph2, frm.rtfExpectedResults.Text.TrimEnd(ControlChars.Lf))
        ' The entered text marks wrong words dark red (192, 0, 0) and correct ones dark blue (0,
        ' 0, 192).
        Assert.Equal(Drawing.Color.FromArgb(192, 0, 0).ToArgb, ColourOf(frm.rtfEnteredResults, "spead").ToArgb)
        Assert.Equal(Drawing.Color.FromArgb(0, 0, 192).ToArgb, ColourOf(frm.rtfEnteredResults, "screen.").ToArgb)
        Assert.True(frm.lblWPM.Visible)
        ' The paragraph is typed far faster than 50 WPM, so the achieved picture is shown.
        Assert.True(CInt(frm.lblWPM.Text) > 50)
        Assert.True(frm.picAchievedWPM.Visible)
        Assert.True(frm.cmdSave.Enabled)
    End Sub

    <Fact()>
    Public Sub SaveWritesEachRunUnderTheProfileAndAStopBeforeAnyKeyLeavesNothingToSave()
        Dim frm As frmParagraphLesson = OpenLesson()
        Dim strTyped As String = Paragraph2.Replace("speed", "spead")
        Using objAnswer As New MessageBoxAnswerer(DialogResult.Yes)
            TypeParagraph(frm, 2, strTyped)
            Pump(200)
            frm.cmdSave.PerformClick()
            Assert.Equal("Results saved successfully!", objAnswer.Messages.Last)
            Assert.False(frm.cmdSave.Enabled)
            Assert.True(frm.lblPracticeSaved.Visible)

            ' A second run, stopped after a few keys, is added to the same file.
            frm.tbParagraph.SelectedIndex = 0
            TypeParagraph(frm, 2, "Practice a")
            frm.cmdStop.PerformClick()
            Pump(200)
            ' A run stopped after some keys still has something to save, so Save is enabled again.
            Assert.True(frm.cmdSave.Enabled)
            frm.cmdSave.PerformClick()

            ' Stopped before any key: nothing to save.
            frm.tbParagraph.SelectedIndex = 0
            TypeParagraph(frm, 1, "")
            frm.cmdStop.PerformClick()
            Pump(200)
            ' Stopping before any key leaves Save disabled, so this third run adds nothing to the
            ' file.
            Assert.False(frm.cmdSave.Enabled)
        End Using

        ' Each save adds its own Profile row named Ann, so two runs give two rows, each holding
        ' one practice.
        Dim objSaved As SavedResults_Paragraph = New Paragraphs().Load_SavedProfilePractices
        Dim objProfiles() As DataRow = objSaved.Profile.Select("ProfileName='Ann'")
        Assert.Equal(2, objProfiles.Length)
        Dim objPractice As SavedResults_Paragraph.PracticeRow = objProfiles(0).GetChildRows("Profile_Practice").Single
        Assert.Equal(15, objPractice.CorrectWordCount)
        Assert.Equal(1, objPractice.IncorrectWordCount)
        Dim objParagraph As SavedResults_Paragraph.ParagraphsRow = objPractice.GetChildRows("Practice_Paragraphs").Single
        Assert.Equal(strTyped, objParagraph.EnteredParagraph)
        Assert.Equal(Paragraph2, objParagraph.ExpectedParagraph.TrimEnd(ControlChars.Lf))
        ' WPM is stored as the string of Calculate_WPM, fed the entered length, 1 and the saved
        ' total seconds.
        Assert.Equal(CStr(Calculate_WPM(strTyped.Length, 1, CDbl(objParagraph.ParagraphTotalSeconds))), objPractice.WPM)
        Dim objWords() As DataRow = objParagraph.GetChildRows("Paragraphs_Words")
        Assert.Equal(16, objWords.Length)
        Assert.Equal({"speed"}, objWords.Cast(Of SavedResults_Paragraph.WordsRow).Where(Function(w) Not w.Correct).Select(Function(w) w.ExpectedWord).ToArray)
        objPractice = objProfiles(1).GetChildRows("Profile_Practice").Single
        Assert.Equal("Practice a", CType(objPractice.GetChildRows("Practice_Paragraphs").Single, SavedResults_Paragraph.ParagraphsRow).EnteredParagraph)
        Assert.Equal(1, objPractice.CorrectWordCount)
    End Sub

    <Fact()>
    Public Sub AParagraphAddedInTheManagerGetsADifficultyIsOfferedByTheLessonAndCanBeDeleted()
        ' The text holds digits, "$" and a comma.
        Const NEW_TEXT As String = "On 12 March 2007 the Committee approved a $4,500 budget."
        Dim frm As frmChangeParagraphs = OpenManager()
        ' The manager opens at the left edge with paragraph 1 loaded.
        Assert.Equal(0, frm.Left)
        Assert.Equal("The sun was warm and the sky was blue.", frm.txtParagraph.Text)
        Using objAnswer As New MessageBoxAnswerer(DialogResult.Yes)
            frm.cmdNewParagraph.PerformClick()
            Assert.Equal("", frm.txtParagraph.Text)
            frm.txtParagraph.Text = NEW_TEXT
            frm.cmdSave.PerformClick()
            Assert.Equal("Changes saved!", objAnswer.Messages.Last)
            Assert.Equal(3, frm.upParagraphNumber.Maximum)

            Dim objRow As ParagraphCollection.ParagraphCollectionRow = ReadParagraphs.Paragraphs.Rows(2)
            Assert.Equal(NEW_TEXT, objRow.Paragraph)
            ' Difficulty is worked out on save, giving HARD here, unlike the EASY that
            ' WriteParagraphs writes for every row.
            Assert.Equal(CONST_PARAGRAPH_HARD, objRow.Difficulty)

            Dim frmLesson As frmParagraphLesson = OpenLesson()
            ' A lesson opened after the save offers the new third paragraph.
            frmLesson.udParagraphNumber.Value = 3
            Assert.Equal(NEW_TEXT, frmLesson.rtfParagraph.Text)
            frmLesson.Close()

            ' Deleting paragraph 3 brings the file back to the two paragraphs written by the
            ' constructor.
            frm.upParagraphNumber.Value = 3
            frm.cmdDelete.PerformClick()
            Assert.Equal("Paragraph deleted!", objAnswer.Messages.Last)
        End Using
        Assert.Equal({"The sun was warm and the sky was blue.", Paragraph2}, ReadParagraphs.Paragraphs.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Paragraph"))).ToArray)
        Assert.Equal(2, frm.upParagraphNumber.Maximum)
    End Sub

    <Fact()>
    Public Sub AfterTheManagerOpenedFromTheLessonTheLessonShowsTheParagraphItsNumberNamesAndCanClose()
        Dim frm As frmParagraphLesson = OpenLesson()
        frm.udParagraphNumber.Value = 2
        Dim tmr As New Timer With {.Interval = 100}
        AddHandler tmr.Tick, Sub()
                                 For Each frmOpen As Form In Application.OpenForms
                                     If TypeOf frmOpen Is frmChangeParagraphs AndAlso frmOpen.Visible Then CType(frmOpen, frmChangeParagraphs).cmdClose.PerformClick() : Exit For
                                 Next
                             End Sub
        tmr.Start()
        frm.cmdChangeParagraphs.PerformClick()
        tmr.Dispose()
        ' Closing the manager keeps the chosen number and its paragraph in the lesson.
        Assert.Equal(2, frm.udParagraphNumber.Value)
        Assert.Equal(Paragraph2, frm.rtfParagraph.Text)
        ' The lesson is usable again once the dialog has closed.
        frm.cmdClose.PerformClick()
        Assert.False(FormLoaded(frm))
    End Sub

    <Fact()>
    Public Sub DeletingTheLastParagraphRemovesTheFileAndTheLessonCannotStart()
        ' Replaces the collection with a single paragraph, so one delete empties it.
        WriteParagraphs("Only one.")
        Dim frm As frmChangeParagraphs = OpenManager()
        Using objAnswer As New MessageBoxAnswerer(DialogResult.Yes)
            frm.cmdDelete.PerformClick()
        End Using
        ' Deleting the last paragraph removes the file itself. The manager then disables Delete
        ' and clears the text.
        Assert.False(File.Exists(DataPath(COLLECTION)))
        Assert.False(frm.cmdDelete.Enabled)
        Assert.Equal("", frm.txtParagraph.Text)
        Dim frmLesson As frmParagraphLesson = OpenLesson()
        ' With no paragraph file, the lesson cannot start and no paragraph number can be chosen.
        Assert.False(frmLesson.cmdStart.Enabled)
        Assert.False(frmLesson.udParagraphNumber.Enabled)
    End Sub

    <Fact()>
    Public Sub MarkParagraphColoursEachWordByItsPlaceAndCountsWrongCharactersInTheWPM()
        Dim objParagraphs As New Paragraphs
        Dim rtfResult As New RichTextBox
        Dim fnt As New Drawing.Font("Tahoma", 10)
        ' From the practice screen the expected paragraph comes as RTF.
        rtfResult.Text = "the cat sat"
        ' MarkParagraph returns RTF whose text is the entered paragraph, with each word coloured
        ' by comparing it with the word in the same place in the expected text.
        rtfResult.Rtf = objParagraphs.MarkParagraph("the bat sat", rtfResult.Rtf, fnt, 6, True)
        Assert.Equal("the bat sat", rtfResult.Text.TrimEnd(ControlChars.Lf))
        Assert.Equal(Drawing.Color.FromArgb(0, 0, 192).ToArgb, ColourOf(rtfResult, "the").ToArgb)
        Assert.Equal(Drawing.Color.FromArgb(192, 0, 0).ToArgb, ColourOf(rtfResult, "bat").ToArgb)
        Assert.Equal(Drawing.Color.FromArgb(0, 0, 192).ToArgb, ColourOf(rtfResult, "sat").ToArgb)
        ' 11 characters, 1 wrong, 6 seconds: (11 / 5 - 1) * 60 / 6 = 12.
        Assert.Equal(12, objParagraphs.WPM)

        ' From the saved results it is plain text; a word typed short shifts nothing after it.
        rtfResult.Rtf = objParagraphs.MarkParagraph("the ca sat", "the cat sat", fnt, 0, False)
        Assert.Equal(Drawing.Color.FromArgb(192, 0, 0).ToArgb, ColourOf(rtfResult, "ca").ToArgb)
        Assert.Equal(Drawing.Color.FromArgb(0, 0, 192).ToArgb, ColourOf(rtfResult, "sat").ToArgb)
        Assert.Equal(0, objParagraphs.WPM)
    End Sub

    <Fact()>
    Public Sub CalculateDifficultyRatesBySpecialCharactersAndWordLength()
        Dim objParagraphs As New Paragraphs
        ' Short everyday words with plain punctuation rate easy, and a colon with longer words
        ' rates medium. Digits, "$" and a comma rate hard, and so do very long words with no
        ' special characters at all.
        Assert.Equal(CONST_PARAGRAPH_EASY, objParagraphs.CalculateDifficulty("The sun was warm and the sky was blue. We sat by the lake and fed the ducks some bread."))
        Assert.Equal(CONST_PARAGRAPH_MEDIUM, objParagraphs.CalculateDifficulty("Typing well depends on rhythm more than raw speed: strike each key evenly."))
        Assert.Equal(CONST_PARAGRAPH_HARD, objParagraphs.CalculateDifficulty("On 12 March 2007, the Committee approved a $4,500 budget."))
        Assert.Equal(CONST_PARAGRAPH_HARD, objParagraphs.CalculateDifficulty("extraordinarily complicated implementation"))
    End Sub

End Class
