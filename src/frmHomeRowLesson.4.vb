Imports System.Threading
Imports System.IO
Partial Public Class frmHomeRowLesson
    Inherits System.Windows.Forms.Form


    'Handles the event when the expect user-input time has been exceeded
    Private Sub TimeElapsed_Tick(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles TimeElapsed.Tick
        ' Fires once, after the chosen practice length. The interval is set in StartPractice.
        Try
            FinishPractice()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    'TIMER CONTROL FOR ELAPSED TIME
    Private Sub ElapsedTime_Tick(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles ElapsedTime.Tick

        mElapsedTime += 1
        ' The value must stay within the Maximum set in StartPractice. The DirectCast requires
        ' the MDI parent to be frmMain.
        DirectCast(MdiParent, TypingTutor.frmMain).StatusBar.progressBar.Value = mElapsedTime

        ' The branches cover 0 to 359 seconds, so 125 shows "2 Minutes, 5 seconds". From 360
        ' on no branch matches and the label keeps its previous text.
        If mElapsedTime < 60 Then
            If mElapsedTime = 1 Then
                lblTimeElapsed.Text = mElapsedTime & " second"
            Else
                lblTimeElapsed.Text = mElapsedTime & " seconds"
            End If
        ElseIf mElapsedTime >= 60 And mElapsedTime < 120 Then
            If mElapsedTime - 60 = 0 Then
                lblTimeElapsed.Text = "1 Minute"
            ElseIf mElapsedTime - 60 = 1 Then
                lblTimeElapsed.Text = "1 Minute, " & (mElapsedTime - 60) & " second"
            Else
                lblTimeElapsed.Text = "1 Minute, " & (mElapsedTime - 60) & " seconds"
            End If
        ElseIf mElapsedTime >= 120 And mElapsedTime < 180 Then
            If mElapsedTime - 120 = 0 Then
                lblTimeElapsed.Text = "2 Minutes"
            ElseIf mElapsedTime - 120 = 1 Then
                lblTimeElapsed.Text = "2 Minutes, " & (mElapsedTime - 120) & " second"
            Else
                lblTimeElapsed.Text = "2 Minutes, " & (mElapsedTime - 120) & " seconds"
            End If
        ElseIf mElapsedTime >= 180 And mElapsedTime < 240 Then
            If mElapsedTime - 180 = 0 Then
                lblTimeElapsed.Text = "3 Minutes"
            ElseIf mElapsedTime - 180 = 1 Then
                lblTimeElapsed.Text = "3 Minutes, " & (mElapsedTime - 180) & " second"
            Else
                lblTimeElapsed.Text = "3 Minutes, " & (mElapsedTime - 180) & " seconds"
            End If
        ElseIf mElapsedTime >= 240 And mElapsedTime < 300 Then
            If mElapsedTime - 240 = 0 Then
                lblTimeElapsed.Text = "4 Minutes"
            ElseIf mElapsedTime - 240 = 1 Then
                lblTimeElapsed.Text = "4 Minutes, " & (mElapsedTime - 240) & " second"
            Else
                lblTimeElapsed.Text = "4 Minutes, " & (mElapsedTime - 240) & " seconds"
            End If
        ElseIf mElapsedTime >= 300 And mElapsedTime < 360 Then
            If mElapsedTime - 300 = 0 Then
                lblTimeElapsed.Text = "5 Minutes"
            ElseIf mElapsedTime - 300 = 1 Then
                lblTimeElapsed.Text = "5 Minutes, " & (mElapsedTime - 300) & " second"
            Else
                lblTimeElapsed.Text = "5 Minutes, " & (mElapsedTime - 300) & " seconds"
            End If
        End If

        ' Keeps the last text shown, because StartPractice clears the label when a new
        ' practice begins.
        mLast_ElapsedPracticeTime = lblTimeElapsed.Text
    End Sub


    Private Sub frmHomeRowLesson_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            ' Timers stop first so no tick runs against a disposed form. The progress bar
            ' belongs to the main form, so it is reset here.
            TimeElapsed.Stop()
            ElapsedTime.Stop()
            DirectCast(MdiParent, TypingTutor.frmMain).StatusBar.progressBar.Value = 0
            RemoveForm(Me)
            Me.Dispose()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' True marks the eight key labels yellow before practice, and False returns them to
    ''' Gainsboro. Text color and border are reset either way.
    ''' </summary>
    Private Sub Set_HomeRowBackground(ByVal blnHightlight As Boolean)
        If blnHightlight = True Then
            Me.l65.BackColor = Drawing.Color.Yellow
            Me.l83.BackColor = Drawing.Color.Yellow
            Me.l68.BackColor = Drawing.Color.Yellow
            Me.l70.BackColor = Drawing.Color.Yellow
            Me.l74.BackColor = Drawing.Color.Yellow
            Me.l75.BackColor = Drawing.Color.Yellow
            Me.l76.BackColor = Drawing.Color.Yellow
            Me.l186.BackColor = Drawing.Color.Yellow
        Else
            Me.l65.BackColor = Drawing.Color.Gainsboro
            Me.l83.BackColor = Drawing.Color.Gainsboro
            Me.l68.BackColor = Drawing.Color.Gainsboro
            Me.l70.BackColor = Drawing.Color.Gainsboro
            Me.l74.BackColor = Drawing.Color.Gainsboro
            Me.l75.BackColor = Drawing.Color.Gainsboro
            Me.l76.BackColor = Drawing.Color.Gainsboro
            Me.l186.BackColor = Drawing.Color.Gainsboro
        End If

        Me.l65.ForeColor = Drawing.Color.Black
        Me.l83.ForeColor = Drawing.Color.Black
        Me.l68.ForeColor = Drawing.Color.Black
        Me.l70.ForeColor = Drawing.Color.Black
        Me.l74.ForeColor = Drawing.Color.Black
        Me.l75.ForeColor = Drawing.Color.Black
        Me.l76.ForeColor = Drawing.Color.Black
        Me.l186.ForeColor = Drawing.Color.Black

        Me.l65.BorderStyle = BorderStyle.FixedSingle
        Me.l83.BorderStyle = BorderStyle.FixedSingle
        Me.l68.BorderStyle = BorderStyle.FixedSingle
        Me.l70.BorderStyle = BorderStyle.FixedSingle
        Me.l74.BorderStyle = BorderStyle.FixedSingle
        Me.l75.BorderStyle = BorderStyle.FixedSingle
        Me.l76.BorderStyle = BorderStyle.FixedSingle
        Me.l186.BorderStyle = BorderStyle.FixedSingle
    End Sub

    ''' <summary>
    ''' Exactly one of the two label sets is visible: instructions before practice, practice
    ''' messages during it.
    ''' </summary>
    Private Sub Set_Descriptions(ByVal blnPracticeInprogress As Boolean)
        If blnPracticeInprogress = True Then
            Me.lblPracticeMessage1.Visible = True
            Me.lblPracticeMessage2.Visible = True
            Me.lblPracticeMessage3.Visible = True
            Me.lblInitDescription1.Visible = False
            Me.lblInitDescription2.Visible = False
            Me.lblInitDescription3.Visible = False
        Else
            Me.lblInitDescription1.Visible = True
            Me.lblInitDescription2.Visible = True
            Me.lblInitDescription3.Visible = True
            Me.lblPracticeMessage1.Visible = False
            Me.lblPracticeMessage2.Visible = False
            Me.lblPracticeMessage3.Visible = False
        End If
    End Sub

    Private Sub frmHomeRowLesson_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Icon = Me.ParentForm.Icon
            ' The image list must hold at least 14 images for index 13.
            Me.pFingerPlacement.Image = Me.ilFingerPositioning.Images(13)
            Me.pFingerPlacement.Width = 192
            Me.pFingerPlacement.Height = 122

            Set_Descriptions(False)
            Load_Instructions()

            Me.Left = 0
            Me.Top = 0
            Set_HomeRowBackground(True)
            ' The default practice length is one minute (index 0), so the combo needs at least
            ' one item.
            Me.cboPracticeTime.SelectedIndex = 0
            Me.lblElapsed.Visible = False
            Me.lblTimeElapsed.Visible = False
            Me.lblStatus.Visible = False
            Me.picCorrect.Visible = False
            Me.picIncorrect.Visible = False
            ' Stop stays off until the countdown has started the practice.
            Me.cmdStop.Enabled = False

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    Private Sub cmdStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStart.Click
        Try
            ' Three ticks of CountToStart lead to StartPractice.
            mCountDown = 3

            lblStatus.Visible = True
            lblStatus.Text = "3"
            lblStatus.ForeColor = System.Drawing.Color.Black
            Me.lblPracticeSaved.Visible = False

            CountToStart.Start()

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try

    End Sub
    Private Sub StartPractice()
        Try
            ' Stopped first so the countdown starts the practice once. Left running, it would
            ' keep ticking and show negative numbers.
            CountToStart.Stop()
            Randomize()
            mblnPracticeSaved = False
            ' Keeps the results tab, and with it the Save button, unavailable while typing.
            tbHomeRow.TabPages(1).Enabled = False
            Set_HomeRowBackground(False)
            mElapsedTime = 0
            lblTimeElapsed.Text = ""
            Set_Descriptions(True)

            'First, clear all objects
            Me.TimeElapsed.Stop()
            Me.ElapsedTime.Stop()
            ' A fresh collection per practice, so keys from an earlier run are not counted.
            mCharacterResults = Nothing
            mCharacterResults = New CharacterTutorResults.CharacterResults()

            'Remember that the combobox index starts at zero!
            mlngTimeSettingInSeconds = (cboPracticeTime.SelectedIndex + 1) * 60 * 1000

            'For every minute, we add one (1000 miliseconds) in the ElapsedTime timer
            DirectCast(MdiParent, TypingTutor.frmMain).StatusBar.progressBar.Maximum = (cboPracticeTime.SelectedIndex + 1) * 60
            ' The maximum was just set to the practice length in seconds, and ElapsedTime adds
            ' one per second. A three-minute practice fills the bar at 180.
            DirectCast(MdiParent, TypingTutor.frmMain).StatusBar.progressBar.Value = 0

            'Initialize our collection
            LoadCharacters()

            ' The interval is in milliseconds despite the field name. For the third practice
            ' length, (2 + 1) * 60 * 1000 = 180000, so this timer ticks once after three
            ' minutes.
            TimeElapsed.Interval = mlngTimeSettingInSeconds
            TimeElapsed.Start()

            ElapsedTime.Interval = 1000
            ' One-second steps match the progress bar Maximum, which is counted in seconds.
            ElapsedTime.Start()

            'Bring the focus back to the Keyboard GroupBox to continue with timer
            gbKeyboard.Focus()

            lblElapsed.Visible = True
            lblTimeElapsed.Visible = True
            cmdStart.Enabled = False
            cmdStop.Enabled = True

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub cmdStop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdStop.Click
        FinishPractice()
    End Sub

    Private Sub gbKeyboard_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles gbKeyboard.KeyUp
        Try

            Dim oCharacterResult As New CharacterTutorResults.CharacterResult
            ' Entered and expected keys go through the same translation, so they compare on
            ' equal terms. Each key release adds exactly one result.
            oCharacterResult.EnteredCharacter = TranslateKeyToCharacter(e.KeyValue, True)
            oCharacterResult.ExpectedCharacter = TranslateKeyToCharacter(LastAscii, True)
            lblStatus.Visible = False

            If oCharacterResult.EnteredCharacter = oCharacterResult.ExpectedCharacter Then
                picCorrect.Visible = True
                picIncorrect.Visible = False
            Else
                picIncorrect.Visible = True
                picCorrect.Visible = False
            End If

            'Add the CharacterResult object into our CharacterResults collection....
            'i.e. mCharacterResults
            mCharacterResults.Add(oCharacterResult)
            oCharacterResult = Nothing

            'Re-load the datagrid with new results
            LoadCharacters()

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    'Close button
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Save is enabled only on tab 1 while that tab is enabled, the grid has data and the
    ''' practice is unsaved. Once saved, this handler leaves the button as it is.
    ''' </summary>
    Private Sub tbHomeRow_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbHomeRow.SelectedIndexChanged
        If tbHomeRow.SelectedIndex = 1 Then
            If tbHomeRow.TabPages(1).Enabled Then
                If IsNothing(dgCharacterResults.DataSource) Then
                    cmdSave.Enabled = False
                Else
                    If mblnPracticeSaved = False Then
                        cmdSave.Enabled = True
                    End If
                End If
            Else
                cmdSave.Enabled = False
            End If
        Else
            cmdSave.Enabled = False
        End If
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim blnContinue As Boolean
        Dim blnAlerted As Boolean
        Dim oProfiles As frmProfile
        Try
            If Not IsNothing(dgCharacterResults.DataSource) Then
                'Force the profile window to be set before saving

                If MdiParent.Name = "frmMain" Then

                    oProfiles = New frmProfile

                    blnContinue = True
                    ' Loops while no real profile is chosen. Only an empty name after the
                    ' dialog asks whether to retry. A "Guest" name reopens the dialog without
                    ' asking.
                    While (blnContinue = True And (DirectCast(MdiParent, TypingTutor.frmMain).UserName = "" Or DirectCast(MdiParent, TypingTutor.frmMain).UserName = "Guest"))
                        ' The first notice is shown once; later passes go straight to the
                        ' dialog.
                        If blnAlerted = False Then
                            MsgBox("You have not set a profile for this practice." & vbNewLine & vbNewLine & _
                                    "Please select and existing profile or create a new profile using the following screen.", MsgBoxStyle.Information)
                        End If
                        blnAlerted = True
                        oProfiles.MDIForm(MdiParent)
                        oProfiles.ShowDialog(Me)
                        If DirectCast(MdiParent, TypingTutor.frmMain).UserName = "" Then
                            If MsgBox("You have still not set a profile." & vbNewLine & vbNewLine & _
                                        "Would you like to try setting a profile?", MsgBoxStyle.YesNo, "No Profile") = MsgBoxResult.No Then
                                blnContinue = False
                            End If
                        End If
                    End While

                    ' Saves only with a real profile. Declining to retry leaves the practice
                    ' unsaved.
                    If DirectCast(MdiParent, TypingTutor.frmMain).UserName <> "" And _
                        DirectCast(MdiParent, TypingTutor.frmMain).UserName <> "Guest" Then
                        SaveResults()
                    End If

                End If
            End If


        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            ' Forms shown with ShowDialog are not disposed when closed, so the single dialog
            ' instance reused across the loop is released here.
            If Not IsNothing(oProfiles) Then
                oProfiles.Dispose()
            End If
        End Try
    End Sub

    Private Sub SaveResults()
        Try
            ' Guards against saving the same practice twice. StartPractice resets the flag.
            If mblnPracticeSaved = True Then
                Exit Sub
            End If
            If TypeOf dgCharacterResults.DataSource Is CharacterResults.CharacterResultsDataTable Then
                Dim odtDataTable As CharacterResults.CharacterResultsDataTable
                odtDataTable = DirectCast(dgCharacterResults.DataSource, CharacterResults.CharacterResultsDataTable)

                If odtDataTable.Rows.Count > 0 Then
                    'Perform Header Information
                    Dim ods As SavedResults = New SavedResults
                    ' Reading the existing file first makes the write below add this practice
                    ' instead of replacing earlier ones. With no file, the data set starts
                    ' empty.
                    If System.IO.File.Exists(Application.StartupPath & "\Results\TutorResults.xml") Then
                        ods.ReadXml(Application.StartupPath & "\Results\TutorResults.xml")
                    End If
                    Dim orProfile As SavedResults.ProfileRow
                    ' A new Profile row is added on every save, even when the same name was
                    ' saved before.
                    orProfile = ods.Profile.NewProfileRow()
                    orProfile.ProfileName = DirectCast(MdiParent, TypingTutor.frmMain).UserName
                    ods.Profile.AddProfileRow(orProfile)

                    Dim orPractice As SavedResults.PracticeRow
                    orPractice = ods.Practice.NewPracticeRow
                    orPractice.TotalKeys = lblTotal.Text
                    orPractice.TotalTime = lblTotalTime.Text
                    ' Round-tripping through the default string format drops fractions of a
                    ' second.
                    orPractice.PracticeDateTime = CDate(Now.ToString())
                    orPractice.CorrectCount = lblCorrect.Text
                    orPractice.IncorrectCount = lblIncorrect.Text
                    orPractice.CorrectPercent = lblPercentageCorrect.Text
                    orPractice.IncorrectPercent = lblPercentageIncorrect.Text
                    orPractice.Type = "Home Row Lesson"
                    orPractice.Focus = "Home Row"
                    orPractice.SetParentRow(orProfile)
                    ods.Practice.AddPracticeRow(orPractice)


                    For Each orRow As CharacterResults.CharacterResultsRow In odtDataTable.Rows
                        Dim orEntry As SavedResults.CharacterEntriesRow
                        orEntry = ods.CharacterEntries.NewCharacterEntriesRow
                        orEntry.EnteredChar = orRow.EnteredCharacter
                        orEntry.ExpectedChar = orRow.ExpectedCharacter
                        orEntry.Result = CStr(orRow.Result)
                        orEntry.SetParentRow(orPractice)
                        ods.CharacterEntries.AddCharacterEntriesRow(orEntry)
                    Next

                    ' Rewrites the whole file. The Results folder under the startup path must
                    ' already exist, or the write throws and the error reaches cmdSave_Click.
                    ods.WriteXml(Application.StartupPath & "\Results\TutorResults.xml")
                    MsgBox("Results saved successfully!", MsgBoxStyle.Information)
                    mblnPracticeSaved = True
                    Me.lblPracticeSaved.Visible = True

                Else
                    MsgBox("There are no results to save.", MsgBoxStyle.Information)

                End If

                ' Disabled after either outcome. Switching back to tab 1 re-enables it only
                ' while the practice is unsaved and the grid has data.
                cmdSave.Enabled = False

            End If


        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub Load_Instructions()
        Dim strInstructions As String = "1.  Place fingers of left hand on A S D F" & vbNewLine & _
                                        "2.  Place fingers of right hand on J K L ;" & vbNewLine & _
                                        "3.  Rest your right thumb lightly on the space bar (Your left thumb is free.)" & vbNewLine & vbNewLine & _
                                        "- The A S D F and J K L ; keys are known as home row."

        Me.rtfInstructions.Text = strInstructions

        Dim ofntHeader As New Font(Me.rtfInstructions.Font, FontStyle.Bold)

        Me.rtfInstructions.Find("1.")
        Me.rtfInstructions.SelectionFont = ofntHeader

        Me.rtfInstructions.Find("2.")
        Me.rtfInstructions.SelectionFont = ofntHeader

        Me.rtfInstructions.Find("3.")
        Me.rtfInstructions.SelectionFont = ofntHeader

        ' Reverse search matches the last "A S D F", the one in the closing home-row sentence,
        ' so that sentence is colored rather than step 1.
        Me.rtfInstructions.Find("A S D F", RichTextBoxFinds.Reverse)
        Me.rtfInstructions.SelectionFont = ofntHeader
        Me.rtfInstructions.SelectionColor = Color.Red

        ' As above, the reverse search colors the "J K L ;" in the closing sentence, not the
        ' one in step 2.
        Me.rtfInstructions.Find("J K L ;", RichTextBoxFinds.Reverse)
        Me.rtfInstructions.SelectionFont = ofntHeader
        Me.rtfInstructions.SelectionColor = Color.Red
    End Sub


    ''' <summary>
    ''' Starting at 3, the ticks show "2", then "1", then "Go!", and the last one starts the
    ''' practice.
    ''' </summary>
    Private Sub CountToStart_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CountToStart.Tick
        mCountDown = mCountDown - 1

        If mCountDown = 0 Then
            lblStatus.ForeColor = System.Drawing.Color.Green
            lblStatus.Text = "Go!"
            StartPractice()
        Else
            lblStatus.Text = mCountDown.ToString()
            ' Repaints the label at once so each count is visible.
            lblStatus.Refresh()
        End If
    End Sub

    Private Sub gbKeyboard_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gbKeyboard.Enter

    End Sub
End Class
