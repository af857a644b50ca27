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

End Module
