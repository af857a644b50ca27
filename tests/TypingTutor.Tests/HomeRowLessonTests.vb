''' <summary>
''' Lesson 1 - Home Row, opened from the main window's Lessons menu and driven through its own
''' buttons, key handler and timers.
''' </summary>
Public Class HomeRowLessonTests

    ' Key codes of A S D F J K L ;, their characters and the names CharacterPercentages gives them.
    Private Shared ReadOnly HomeRow As Integer() = {65, 83, 68, 70, 74, 75, 76, 186}
    Private Shared ReadOnly HomeRowChars As String() = {"A", "S", "D", "F", "J", "K", "L", ";"}
    Private Shared ReadOnly HomeRowNames As String() = {"A", "S", "D", "F", "J", "K", "L", "Semi"}

    ''' <summary>
    ''' Opens the lesson from the menu; an error shown in a message box while it loads fails the test.
    ''' </summary>
    Private Shared Function OpenLesson(ByVal main As frmMain) As frmHomeRowLesson
        Using objAnswer As New MessageBoxAnswerer(DialogResult.OK)
            main.mnuHomeRowLesson.PerformClick()
            Pump(200)
            Assert.Empty(objAnswer.Messages)
        End Using
        Return main.MdiChildren.Single
    End Function

    ''' <summary>
    ''' Start, wait out the 3-2-1 countdown, then type the target key, a wrong home-row key and the
    ''' new target. Returns the indexes in HomeRow of the three keys asked for.
    ''' </summary>
    Private Shared Function Drill(ByVal frm As frmHomeRowLesson) As Integer()
        Dim asked(2) As Integer
        Using objAnswer As New MessageBoxAnswerer(DialogResult.OK)
            frm.cmdStart.PerformClick()
            Pump(3600)
            Assert.True(frm.cmdStop.Enabled)
            For i As Integer = 0 To 2
                asked(i) = Array.IndexOf(HomeRow, frm.LastAscii)
                Assert.True(asked(i) >= 0)
                Dim key As Integer = If(i = 1, HomeRow((asked(i) + 1) Mod 8), frm.LastAscii)
                GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic) _
                    .Invoke(frm.gbKeyboard, New Object() {New KeyEventArgs(CType(key, Keys))})
            Next
            Pump(200)
            Assert.Empty(objAnswer.Messages)
        End Using
        Return asked
    End Function

    <Fact()>
    Public Sub Drill_FromStartToResults()
        Dim main As frmMain = NewMainWindow("Tester")
        Try
            Dim frm As frmHomeRowLesson = OpenLesson(main)
            Assert.Equal(Drawing.Color.Yellow, frm.l186.BackColor)
            Assert.Equal(5, frm.cboPracticeTime.Items.Count)

            Dim asked As Integer() = Drill(frm)
            Assert.Equal(60, main.StatusBar.progressBar.Maximum)
            Using objAnswer As New MessageBoxAnswerer(DialogResult.Yes)
                frm.cmdStop.PerformClick()
                Assert.EndsWith("Would you like to see your results?", objAnswer.Messages.Single)
            End Using

            Assert.Equal(1, frm.tbHomeRow.SelectedIndex)
            Assert.True(frm.cmdSave.Enabled)
            Assert.Equal(60, main.StatusBar.progressBar.Value)
            Assert.Equal(Drawing.Color.Yellow, frm.l65.BackColor)
            Dim rows As CharacterResults.CharacterResultsDataTable = frm.dgCharacterResults.DataSource
            Assert.Equal(3, rows.Count)
            For i As Integer = 0 To 2
                Assert.Equal(HomeRowChars(asked(i)), rows(i).ExpectedCharacter)
                Assert.Equal(i <> 1, rows(i).Result)
            Next
            Assert.Equal("2", frm.lblCorrect.Text)
            Assert.Equal("1", frm.lblIncorrect.Text)
            Assert.Equal("3", frm.lblTotal.Text)
            Assert.Equal(Format(2 / 3, "##0.00%"), frm.lblPercentageCorrect.Text)

            ' Per-key statistics: every key asked for is counted, the mistyped one not as correct.
            Dim pct As CharacterPercentages = frm.KeyStatisticDisplay.Character_Percentages
            For i As Integer = 0 To 2
                Dim count As Long = 0, correct As Long = 0
                For j As Integer = 0 To 2
                    If asked(j) = asked(i) Then count += 1
                    If asked(j) = asked(i) And j <> 1 Then correct += 1
                Next
                Assert.Equal(count, CallByName(pct, HomeRowNames(asked(i)) & "_Count", CallType.Get))
                Assert.Equal(correct, CallByName(pct, HomeRowNames(asked(i)) & "_Correct", CallType.Get))
            Next
        Finally
            main.Close()
        End Try
    End Sub

    ''' <summary>
    ''' With no profile chosen, Save asks for one through the profile dialog, then writes the
    ''' practice under it.
    ''' </summary>
    <Fact()>
    Public Sub Save_AsksForProfileThenWritesThePractice()
        ResetFile("Results\TutorResults.xml")
        ResetFile("Users\UserProfiles.xml")
        Dim main As frmMain = NewMainWindow("")
        Try
            Dim frm As frmHomeRowLesson = OpenLesson(main)
            Dim asked As Integer() = Drill(frm)
            Using New MessageBoxAnswerer(DialogResult.No)
                frm.cmdStop.PerformClick()
            End Using
            frm.tbHomeRow.SelectedIndex = 1

            Using objAnswer As New MessageBoxAnswerer(DialogResult.OK), objProfile As New ProfileFiller("Tester")
                frm.cmdSave.PerformClick()
                Assert.StartsWith("You have not set a profile", objAnswer.Messages.First)
                Assert.Equal("Results saved successfully!", objAnswer.Messages.Last)
            End Using

            Assert.Equal("Tester", main.UserName)
            Assert.True(frm.lblPracticeSaved.Visible)
            Assert.False(frm.cmdSave.Enabled)
            Dim ods As New SavedResults
            ods.ReadXml(DataPath("Results\TutorResults.xml"))
            Dim practice As SavedResults.PracticeRow = ods.Practice.Rows.Cast(Of SavedResults.PracticeRow).Single
            Assert.Equal("Tester", practice.GetParentRow("Profile_Practice")("ProfileName"))
            Assert.Equal("Home Row Lesson", practice.Type)
            Assert.Equal("Home Row", practice.Focus)
            Assert.Equal(2, practice.CorrectCount)
            Assert.Equal(3, practice.TotalKeys)
            Dim entries As Data.DataRow() = practice.GetChildRows("Practice_CharacterEntries")
            Assert.Equal(3, entries.Length)
            Assert.Equal(HomeRowChars(asked(1)), entries(1)("ExpectedChar"))
            Assert.Equal("False", entries(1)("Result"))
        Finally
            main.Close()
        End Try
    End Sub

End Class
