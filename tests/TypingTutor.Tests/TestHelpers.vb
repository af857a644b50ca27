''' <summary>
''' Helpers shared by the tests: the program folder is the test output folder (see the project file).
''' </summary>
Public Module TestHelpers

    Public Function DataPath(ByVal relative As String) As String
        Return Path.Combine(Application.StartupPath, relative.Replace("\", "/"))
    End Function

    ''' <summary>
    ''' Deletes a data file that an earlier test may have written.
    ''' </summary>
    Public Sub ResetFile(ByVal relative As String)
        If File.Exists(DataPath(relative)) Then File.Delete(DataPath(relative))
    End Sub

    ''' <summary>
    ''' Lets the form's timers and messages run for the given time.
    ''' </summary>
    Public Sub Pump(ByVal milliseconds As Integer)
        Dim dtEnd As Date = Now.AddMilliseconds(milliseconds)
        Do While Now < dtEnd
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' A main window with the given profile, shown, for a screen to open in.
    ''' </summary>
    Public Function NewMainWindow(ByVal userName As String) As frmMain
        Dim frm As New frmMain
        frm.Show()
        frm.UserName = userName
        Return frm
    End Function

    ''' <summary>
    ''' Raises KeyUp on the control as a key press would (its own handlers run).
    ''' </summary>
    Public Sub PressKey(ByVal ctl As Control, ByVal keyData As Keys)
        GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ctl, New Object() {New KeyEventArgs(keyData)})
    End Sub

End Module

''' <summary>
''' Answers each message box that the program shows while it is alive, as a user would: the text is kept in
''' Messages and the box is closed with the given answer.
''' </summary>
Public Class MessageBoxAnswerer
    Implements IDisposable

    Public ReadOnly Messages As New Collections.Generic.List(Of String)
    Private WithEvents mTimer As New Timer
    Private mAnswer As DialogResult

    Public Sub New(ByVal answer As DialogResult)
        mAnswer = answer
        mTimer.Interval = 50
        mTimer.Start()
    End Sub

    Private Sub mTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles mTimer.Tick
        For Each frm As Form In Application.OpenForms
            If frm.GetType.Name = "MessageBoxForm" Then
                Messages.Add(CStr(frm.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(frm)))
                frm.DialogResult = mAnswer
                Exit For
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        mTimer.Dispose()
    End Sub

End Class

''' <summary>
''' Fills frmProfile as a user would when a save opens it: a new profile of the given name, then OK.
''' </summary>
Public Class ProfileFiller
    Implements IDisposable

    Private WithEvents mTimer As New Timer With {.Interval = 50, .Enabled = True}
    Private mstrName As String

    Public Sub New(ByVal name As String)
        mstrName = name
    End Sub

    Private Sub mTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles mTimer.Tick
        For Each frm As frmProfile In Application.OpenForms.OfType(Of frmProfile).Where(Function(f) f.Visible).ToArray
            frm.optNewUser.Checked = True
            frm.txtProfileName.Text = mstrName
            frm.cmdOK.PerformClick()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        mTimer.Dispose()
    End Sub

End Class
