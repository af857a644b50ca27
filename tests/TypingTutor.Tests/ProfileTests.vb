''' <summary>
''' Choosing and creating profiles in frmProfile as the main window opens it.
''' </summary>
Public Class ProfileTests

    ''' <summary>
    ''' Path of the profile store, resolved through DataPath. All three tests reset it first, so the
    ''' offered names and the profile count start from nothing.
    ''' </summary>
    Private Const PROFILES As String = "Users\UserProfiles.xml"

    ''' <summary>
    ''' MDIForm ties the dialog to the main window before Show. That link is how the chosen name
    ''' reaches main.UserName and the window title, as the first test checks.
    ''' </summary>
    Private Function OpenProfile(ByVal main As frmMain) As frmProfile
        Dim frm As New frmProfile
        frm.MDIForm(main)
        frm.Show()
        Return frm
    End Function

    ''' <summary>
    ''' Reads the saved XML into a fresh UserProfile dataset, so the count reflects what was written
    ''' to disk rather than what the dialog holds.
    ''' </summary>
    Private Function CountProfiles() As Integer
        Dim objProfiles As New UserProfile
        objProfiles.ReadXml(DataPath(PROFILES))
        Return objProfiles.UserProfile.Rows.Count
    End Function

    <Fact()>
    Public Sub CreateThenChooseAProfile()
        ResetFile(PROFILES)
        Dim main As frmMain = NewMainWindow("")
        Dim frm As frmProfile = OpenProfile(main)
        Assert.True(frm.optNewUser.Checked)
        frm.txtProfileName.Text = "Ann"
        frm.tbTargetWPM.Value = 40
        frm.cmdOK.PerformClick()
        Assert.True(frm.IsDisposed)
        Assert.Equal("Ann", main.UserName)
        Assert.Contains("Ann", main.Text)

        ' Clearing both values means the asserts after the second OK pass only if choosing "Ann"
        ' restores the name and the 40 WPM target from the saved profile.
        main.UserName = ""
        gintTargetWPM = 0
        frm = OpenProfile(main)
        Assert.True(frm.optExistingUser.Checked)
        ' Only one profile has been saved, so the combo lists exactly that one name.
        Assert.Equal(New Object() {"Ann"}, frm.cboExistingUser.Items.Cast(Of Object).ToArray)
        frm.cboExistingUser.SelectedIndex = 0
        frm.cmdOK.PerformClick()
        Assert.Equal("Ann", main.UserName)
        Assert.Equal(40, gintTargetWPM)
        main.Close()
    End Sub

    <Fact()>
    Public Sub ADuplicateNameIsRefusedWithItsMessage()
        ResetFile(PROFILES)
        Dim main As frmMain = NewMainWindow("")
        Dim frm As frmProfile = OpenProfile(main)
        frm.txtProfileName.Text = "Ann"
        frm.cmdOK.PerformClick()

        frm = OpenProfile(main)
        frm.optNewUser.Checked = True
        frm.txtProfileName.Text = "Ann"
        Using objAnswer As New MessageBoxAnswerer(DialogResult.OK)
            frm.cmdOK.PerformClick()
            Assert.StartsWith("This user already exists.", objAnswer.Messages.Single)
        End Using
        ' The refusal leaves the dialog open, and the store still holds just the first "Ann".
        Assert.False(frm.IsDisposed)
        Assert.Equal(1, CountProfiles())
        frm.Close()
        main.Close()
    End Sub

    <Fact()>
    Public Sub AnEmptyNameIsRefusedAndTheProfileKept()
        ResetFile(PROFILES)
        Dim main As frmMain = NewMainWindow("")
        Dim frm As frmProfile = OpenProfile(main)
        frm.txtProfileName.Text = ""
        Using objAnswer As New MessageBoxAnswerer(DialogResult.OK)
            frm.cmdOK.PerformClick()
            Assert.Equal("Please enter a name for the new user.", objAnswer.Messages.Single)
        End Using
        ' A refused empty name writes nothing, so no profile file exists yet after the reset.
        Assert.False(File.Exists(DataPath(PROFILES)))
        frm.txtProfileName.Text = "Ann"
        frm.cmdOK.PerformClick()

        ' The list of existing users opens with no name picked.
        frm = OpenProfile(main)
        Using objAnswer As New MessageBoxAnswerer(DialogResult.OK)
            frm.cmdOK.PerformClick()
            Assert.Equal("Please select a user.", objAnswer.Messages.Single)
        End Using
        Assert.False(frm.IsDisposed)
        ' The refused OK leaves the user chosen by the earlier OK in place.
        Assert.Equal("Ann", main.UserName)
        frm.Close()
        main.Close()
    End Sub

End Class
