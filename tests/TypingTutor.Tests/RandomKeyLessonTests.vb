''' <summary>
''' Lesson 2 - Random Keys as the main window opens it: the drill, its results and per-key statistics, and saving.
''' </summary>
Public Class RandomKeyLessonTests

    ''' <summary>
    ''' Relative path of the key-lesson results store that Save writes to.
    ''' </summary>
    Private Const RESULTS As String = "Results\TutorResults.xml"

    Private Function OpenLesson(ByVal main As frmMain) As frmRandomKeyLesson
        main.mnuRandomKeyLesson.PerformClick()
        ' Single fails the test unless the menu click produced exactly one lesson child.
        Return main.MdiChildren.OfType(Of frmRandomKeyLesson).Single
    End Function

    ''' <summary>
    ''' Chooses the focus, presses Start and waits out the 3-2-1 countdown.
    ''' </summary>
    Private Sub StartDrill(ByVal frm As frmRandomKeyLesson, ByVal focus As Integer)
        frm.tbRandomKey.SelectedIndex = 0
        frm.cboFocus.SelectedIndex = focus
        frm.cmdStart.PerformClick()
        Dim dtEnd As Date = Now.AddSeconds(6)
        ' Start stays enabled until the countdown ends. The loop pumps messages in 50 ms steps and
        ' gives up after 6 seconds, so a countdown that never ends fails the assert below instead
        ' of hanging the test.
        Do While frm.cmdStart.Enabled AndAlso Now < dtEnd
            Pump(50)
        Loop
        Assert.False(frm.cmdStart.Enabled)
    End Sub

    ''' <summary>
    ''' Stops the drill and answers Yes to "see your results?".
    ''' </summary>
    Private Sub StopDrill(ByVal frm As frmRandomKeyLesson)
        ' The answerer is disposed right after the click, so its Yes applies only to the question
        ' Stop raises.
        Using objAnswer As New MessageBoxAnswerer(DialogResult.Yes)
            frm.cmdStop.PerformClick()
        End Using
    End Sub

    <Fact()>
    Public Sub ALettersDrillEndsWithGridTotalsAndKeyStatistics()
        Dim main As frmMain = NewMainWindow("")
        Dim frm As frmRandomKeyLesson = OpenLesson(main)
        StartDrill(frm, 3)
        Assert.Equal(60, main.StatusBar.progressBar.Maximum)

        ' LastAscii holds the code of the key being asked for. The Letters focus gives codes 65 to
        ' 90, and the keyboard label named "l" plus that code is drawn red.
        Dim first As Integer = frm.LastAscii
        Assert.InRange(first, 65, 90)
        Assert.Equal(Color.Red, frm.gbKeyboard.Controls("l" & first).ForeColor)
        ' Casting the code straight to Keys works because Keys.A to Keys.Z use the same values, 65
        ' to 90.
        PressKey(frm.gbKeyboard, CType(first, Keys))
        Assert.True(frm.picCorrect.Visible)
        ' A correct press picks the next key, and it must differ from the one just typed.
        Dim second As Integer = frm.LastAscii
        Assert.NotEqual(first, second)
        PressKey(frm.gbKeyboard, Keys.Space)
        Assert.True(frm.picIncorrect.Visible)
        ' Waiting just over a second lets the timer move the progress bar by one or two steps.
        Pump(1100)
        Assert.InRange(main.StatusBar.progressBar.Value, 1, 2)
        StopDrill(frm)

        ' Answering Yes switches to the results tab and enables Save.
        Assert.Equal(1, frm.tbRandomKey.SelectedIndex)
        Assert.True(frm.cmdSave.Enabled)
        ' The grid rows follow the order of the presses. A pressed space shows as "Space Bar", and
        ' each row's expected key is the one asked for when that press was made.
        Dim rows As CharacterResults.CharacterResultsRow() = CType(frm.dgCharacterResults.DataSource, CharacterResults.CharacterResultsDataTable).Cast(Of CharacterResults.CharacterResultsRow).ToArray
        Assert.Equal(New String() {Chr(first), "Space Bar"}, rows.Select(Function(r) r.EnteredCharacter).ToArray)
        Assert.Equal(New String() {Chr(first), Chr(second)}, rows.Select(Function(r) r.ExpectedCharacter).ToArray)
        Assert.Equal(New Boolean() {True, False}, rows.Select(Function(r) r.Result).ToArray)
        Assert.Equal("2", frm.lblTotal.Text)
        Assert.Equal("1", frm.lblCorrect.Text)
        Assert.Equal("1", frm.lblIncorrect.Text)
        ' Formatting with the same pattern keeps the expected text in the same culture as the
        ' label: 1 correct of 2 gives 50.00%.
        Assert.Equal(Format(0.5, "##0.00%"), frm.lblPercentageCorrect.Text)

        ' CallByName reads the property named after the letter; for example, code 81 reads
        ' "Q_Correct".
        Dim objStats As CharacterPercentages = frm.ucKeyStatisticDisplay.Character_Percentages
        Assert.Equal(1L, CallByName(objStats, Chr(first) & "_Correct", CallType.Get))
        Assert.Equal(1L, CallByName(objStats, Chr(second) & "_Count", CallType.Get))
        Assert.Equal(0L, CallByName(objStats, Chr(second) & "_Correct", CallType.Get))
        main.Close()
    End Sub

    <Fact()>
    Public Sub SpacePeriodOneAndGraveAreCountedPerKey()
        Dim main As frmMain = NewMainWindow("")
        Dim frm As frmRandomKeyLesson = OpenLesson(main)
        StartDrill(frm, 6)
        ' The key shown is set before each press: Space, ".", "." (typed ","), 1 and `.
        For Each k As Keys() In New Keys()() {New Keys() {Keys.Space, Keys.Space}, New Keys() {Keys.OemPeriod, Keys.OemPeriod}, _
                New Keys() {Keys.OemPeriod, Keys.Oemcomma}, New Keys() {Keys.D1, Keys.D1}, New Keys() {Keys.Oemtilde, Keys.Oemtilde}}
            ' Overwriting LastAscii fixes the expected key before each press instead of leaving it
            ' random. k(0) is the key asked for and k(1) the key pressed.
            frm.LastAscii = k(0)
            PressKey(frm.gbKeyboard, k(1))
        Next
        StopDrill(frm)

        Dim objStats As CharacterPercentages = frm.ucKeyStatisticDisplay.Character_Percentages
        ' The period is counted twice with one correct, and the comma count stays 0. So a wrong
        ' press is charged to the expected key, not to the key typed; space, 1 and grave each
        ' score 1 of 1.
        Assert.Equal(New Long() {1, 1, 2, 1, 0, 1, 1, 1, 1}, New Long() {objStats.Space_Count, objStats.Space_Correct, objStats.Period_Count, _
            objStats.Period_Correct, objStats.Comma_Count, objStats.One_Count, objStats.One_Correct, objStats.LeftApostrophe_Count, objStats.LeftApostrophe_Correct})
        ' Calling the protected OnMouseMove on the period label acts as a hover, which writes that
        ' key's ratio, 1 correct of 2, into the display label.
        GetType(Control).GetMethod("OnMouseMove", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke( _
            frm.ucKeyStatisticDisplay.lblPeriod, New Object() {New MouseEventArgs(MouseButtons.None, 0, 1, 1, 0)})
        Assert.StartsWith("Key Period   1/2", frm.ucKeyStatisticDisplay.lblPercentDisplay.Text)
        main.Close()
    End Sub

    <Fact()>
    Public Sub SaveAsksForAProfileThenWritesAndAppends()
        ' Both stores are reset, so the first save has no profile to use and no earlier results to
        ' append to.
        ResetFile(RESULTS)
        ResetFile("Users\UserProfiles.xml")
        Dim main As frmMain = NewMainWindow("")
        Dim frm As frmRandomKeyLesson = OpenLesson(main)
        For intRun As Integer = 1 To 2
            StartDrill(frm, 3)
            PressKey(frm.gbKeyboard, CType(frm.LastAscii, Keys))
            PressKey(frm.gbKeyboard, Keys.Space)
            StopDrill(frm)
            ' ProfileFiller("Ann") supplies the name when Save asks for a profile.
            Using objAnswer As New MessageBoxAnswerer(DialogResult.OK), objProfile As New ProfileFiller("Ann")
                frm.cmdSave.PerformClick()
                ' The first run shows one message more than the second, because the profile is
                ' only missing the first time. Both runs end with the success message.
                Assert.Equal(If(intRun = 1, 2, 1), objAnswer.Messages.Count)
                Assert.Equal("Results saved successfully!", objAnswer.Messages.Last)
            End Using
            Assert.Equal("Ann", main.UserName)
            ' Save is disabled after each save, yet the next run can save again, so a new Stop
            ' enables it again.
            Assert.False(frm.cmdSave.Enabled)
        Next

        Dim objSaved As New SavedResults
        objSaved.ReadXml(DataPath(RESULTS))
        ' The code selects Ann's profile rows and flattens their Practice children through the
        ' Profile_Practice relation. Two rows here prove the second save appended rather than
        ' replaced.
        Dim objPractices As SavedResults.PracticeRow() = objSaved.Profile.Select("ProfileName='Ann'") _
            .SelectMany(Function(p) p.GetChildRows("Profile_Practice")).Cast(Of SavedResults.PracticeRow).ToArray
        Assert.Equal(2, objPractices.Length)
        For Each p As SavedResults.PracticeRow In objPractices
            Assert.Equal("Random Key Lesson", p.Type)
            Assert.Equal("Letters", p.Focus)
            Assert.Equal(2, p.TotalKeys)
            Assert.Equal(1, p.CorrectCount)
            ' Result is stored as the text "False", and in each run the only wrong entry was the
            ' space.
            Assert.Equal(New String() {"Space Bar"}, p.GetChildRows("Practice_CharacterEntries").Cast(Of SavedResults.CharacterEntriesRow) _
                .Where(Function(r) r.Result = "False").Select(Function(r) r.EnteredChar).ToArray)
        Next
        main.Close()
    End Sub

End Class
