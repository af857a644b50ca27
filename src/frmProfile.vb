' Lets the user pick an existing typing profile or create a new one, stored as the UserProfile
' dataset in Users\UserProfiles.xml under the application folder. On load, Load_Users reads that
' file into mobjUserProfiles to fill the name list and to choose which option starts checked. OK
' or Enter in the list runs SelectProfile, which checks the name against the loaded rows and has
' Write_NewUser append a new row to the file. It then copies the chosen name and target WPM into
' the global settings and the main window, and closes the dialog. The option and trackbar handlers
' keep the inputs and the WPM label in step with the chosen mode.
Imports System.ComponentModel
Imports System.IO

Public Class frmProfile
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the profiles read at load time; it stays Nothing when the file did not exist, and the
    ''' Closing handler disposes it.
    ''' </summary>
    Private mobjUserProfiles As UserProfile

    ' --- The main window, whose UserName is set to the chosen profile
    Private mMDIForm As frmMain
    ''' <summary>
    ''' If this is never called, SelectProfile still sets the globals but leaves the main window's
    ''' UserName untouched.
    ''' </summary>
    Public Sub MDIForm(ByRef frm As frmMain)
        mMDIForm = frm
    End Sub


    ''' <summary>
    ''' Closing here leaves the global profile settings as they were.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
    Private Sub SelectProfile()

        Try
            Dim bolCancel As Boolean
            Dim strUserProfile As String
            Dim intTargetWPM As Integer
            Dim strSkillLevel As String

            ' --- Evaluate if the user wishes to select the new user profile or an existing user profile
            If optNewUser.Checked Then

                ' An empty name keeps the dialog open, as Write_NewUser writes nothing for it.
                If txtProfileName.Text = "" Then
                    bolCancel = True
                    MsgBox("Please enter a name for the new user.")
                ' --- Determine if the selected profile already exists
                ElseIf Not IsNothing(mobjUserProfiles) Then
                    Dim adrUserData() As DataRow
                    ' Apostrophes are doubled so the name stays one literal in the Select filter;
                    ' for example, O'Neil becomes UserName='O''Neil'.
                    adrUserData = mobjUserProfiles.UserProfile.Select("UserName='" & txtProfileName.Text.Replace("'", "''") & "'")
                    If adrUserData.Length = 0 Then
                        Write_NewUser()
                        strUserProfile = txtProfileName.Text
                        intTargetWPM = tbTargetWPM.Value
                    Else
                        bolCancel = True
                        MsgBox("This user already exists." & vbCrLf & vbCrLf & _
                        "Please select this user or create a new user with a different name.")
                    End If
                Else
                    Write_NewUser()
                    strUserProfile = txtProfileName.Text
                    intTargetWPM = tbTargetWPM.Value
                End If
            ElseIf optExistingUser.Checked Then
                ' This branch is only reachable after Load_Users found the file, because the
                ' option is disabled otherwise, so mobjUserProfiles is set here.
                Dim adrUserData() As DataRow
                adrUserData = mobjUserProfiles.UserProfile.Select("UserName='" & cboExistingUser.Text.Replace("'", "''") & "'")
                ' If several rows share the name, the last one wins. If none match, as when no name
                ' was picked, the dialog stays open.
                For Each row As UserProfile.UserProfileRow In adrUserData
                    strUserProfile = row.UserName
                    intTargetWPM = row.TargetWPM
                Next
                If adrUserData.Length = 0 Then
                    bolCancel = True
                    MsgBox("Please select a user.")
                End If
            End If

            ' Any exception above, including one rethrown from Write_NewUser, lands in the Catch
            ' instead, so the dialog stays open and the globals stay unchanged.
            If Not bolCancel Then
                gstrProfile = strUserProfile
                gstrSkillLevel = strSkillLevel
                gintTargetWPM = intTargetWPM
                If Not IsNothing(mMDIForm) Then
                    mMDIForm.UserName = strUserProfile
                End If

                Me.Close()
            End If
        Catch ERR As Exception
            MsgBox(ERR.ToString)
        End Try

    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        SelectProfile()
    End Sub

    Private Sub Load_Users()
        Try
            ' --- Populate the cbo with existing user names
            If File.Exists(Application.StartupPath + "\Users\UserProfiles.xml") Then
                mobjUserProfiles = New TypingTutor.UserProfile
                mobjUserProfiles.ReadXml(Application.StartupPath + "\Users\UserProfiles.xml")
                For Each row As UserProfile.UserProfileRow In mobjUserProfiles.UserProfile.Rows
                    cboExistingUser.Items.Add(row.UserName)
                Next

                ' A file with no rows still forces new-user mode. Setting Value in code does not
                ' raise Scroll, so the label is filled in explicitly.
                If cboExistingUser.Items.Count > 0 Then
                    optExistingUser.Checked = True
                Else
                    optNewUser.Checked = True
                    lblTargetWPM.Text = tbTargetWPM.Value.ToString & " WPM"
                End If

            Else
                optNewUser.Checked = True
                ' With no file there are no names to choose from, so only the new-user path is
                ' offered.
                optExistingUser.Enabled = False
                lblTargetWPM.Text = tbTargetWPM.Value.ToString & " WPM"
                txtProfileName.Focus()

            End If
        Catch ERR As Exception
            Throw ERR
        End Try
    End Sub

    ''' <summary>
    ''' The file is read into a separate dataset, the row is appended, and the whole file is written
    ''' back. Because of this, mobjUserProfiles does not gain the new row until the dialog loads
    ''' again.
    ''' </summary>
    Private Sub Write_NewUser()
        Dim objUserProfiles As UserProfile
        Try
            If txtProfileName.Text <> "" Then

                objUserProfiles = New UserProfile
                If File.Exists(Application.StartupPath + "\Users\UserProfiles.xml") Then
                    objUserProfiles.ReadXml(Application.StartupPath + "\Users\UserProfiles.xml")
                End If

                Dim objRow As UserProfile.UserProfileRow = objUserProfiles.UserProfile.NewUserProfileRow
                objRow.UserName = txtProfileName.Text
                objRow.TargetWPM = tbTargetWPM.Value
                objRow.CreatedDate = Now
                objUserProfiles.UserProfile.AddUserProfileRow(objRow)
                ' Marks the added row as committed before the dataset is saved.
                objUserProfiles.AcceptChanges()
                objUserProfiles.WriteXml(Application.StartupPath + "\Users\UserProfiles.xml")

            End If

        Catch ERR As Exception
            Throw ERR
        Finally
            ' The dataset is local to this call, so it is disposed whether the write succeeded or
            ' threw.
            If Not IsNothing(objUserProfiles) Then objUserProfiles.Dispose()
        End Try

    End Sub

    Private Sub frmProfile_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Load_Users()
            SetToolTip(tbTargetWPM, "Slide the bar to select your target WPM")
        Catch ERR As Exception
            MsgBox(ERR.ToString)
        End Try
    End Sub
    Private Sub frmProfile_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            If Not IsNothing(mobjUserProfiles) Then mobjUserProfiles.Dispose()
            RemoveForm(Me)
        Catch ERR As Exception
            MsgBox(ERR.ToString)
        End Try
    End Sub

    Private Sub cboExistingUser_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboExistingUser.KeyUp
        ' Enter in the name list takes the same path as clicking OK.
        If e.KeyCode = Keys.Enter Then SelectProfile()
    End Sub

    ''' <summary>
    ''' Checking one option unchecks the other, so both handlers run on every switch. Each one sets
    ''' the full control state for both outcomes, and both reset the trackbar to its minimum.
    ''' </summary>
    Private Sub optExistingUser_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optExistingUser.CheckedChanged
        If optExistingUser.Checked Then
            cboExistingUser.Enabled = True
            txtProfileName.Enabled = False
            txtProfileName.Text = ""
            lblWPMQuestion.ForeColor = Color.Gray
            tbTargetWPM.Value = tbTargetWPM.Minimum
            tbTargetWPM.Enabled = False
            cboExistingUser.Focus()
        Else
            cboExistingUser.Enabled = False
            txtProfileName.Enabled = True
            lblWPMQuestion.ForeColor = Color.Black
            tbTargetWPM.Value = tbTargetWPM.Minimum
            tbTargetWPM.Enabled = True

        End If
    End Sub

    Private Sub optNewUser_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optNewUser.CheckedChanged
        If optNewUser.Checked Then
            ' Clearing the list text makes a later switch back to an existing user start with no
            ' name chosen.
            cboExistingUser.Text = ""
            cboExistingUser.Enabled = False
            txtProfileName.Enabled = True
            lblWPMQuestion.ForeColor = Color.Black
            tbTargetWPM.Value = tbTargetWPM.Minimum
            tbTargetWPM.Enabled = True
            txtProfileName.Focus()
        Else
            cboExistingUser.Enabled = True
            txtProfileName.Enabled = False
            lblWPMQuestion.ForeColor = Color.Gray
            tbTargetWPM.Value = tbTargetWPM.Minimum
            tbTargetWPM.Enabled = False
        End If
    End Sub

    Private Sub tbTargetWPM_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbTargetWPM.Scroll
        lblTargetWPM.Text = tbTargetWPM.Value.ToString & " WPM"
    End Sub

    ''' <summary>
    ''' This keeps the WPM label blank in existing-user mode and shows the current value again when
    ''' the trackbar is re-enabled.
    ''' </summary>
    Private Sub tbTargetWPM_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbTargetWPM.EnabledChanged
        If tbTargetWPM.Enabled Then
            lblTargetWPM.Text = tbTargetWPM.Value.ToString & " WPM"
        Else
            lblTargetWPM.Text = ""
        End If
    End Sub
End Class
