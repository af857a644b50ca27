''' <summary>
''' The program's start: Program.Main run as a new process would run it (in an application domain of its own, so
''' the trial count is asked afresh), with a user who closes the splash and then the main window.
''' </summary>
Public Class StartupTests

    <Serializable()>
    Public Class RunResult
        Public SplashText As String
        Public MainWindowShown As Boolean
    End Class

    Public Class ProgramRun
        Inherits MarshalByRefObject

        Private mResult As New RunResult
        Private mblnWaitForSplash As Boolean
        Private WithEvents mTimer As New Timer

        ''' <summary>
        ''' Runs Main; the user clicks Close on the splash unless waitForSplash, when it closes itself.
        ''' </summary>
        Public Function Run(ByVal waitForSplash As Boolean) As RunResult
            mblnWaitForSplash = waitForSplash
            mTimer.Interval = 100
            mTimer.Start()
            Program.Main()
            mTimer.Dispose()
            Return mResult
        End Function

        Private Sub mTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles mTimer.Tick
            For Each frm As Form In Application.OpenForms
                If TypeOf frm Is frmSplashScreenEval AndAlso frm.Visible Then
                    mResult.SplashText = DirectCast(frm, frmSplashScreenEval).lblTrialStatus.Text
                    If Not mblnWaitForSplash Then DirectCast(frm, frmSplashScreenEval).cmdClose.PerformClick()
                    Exit Sub
                ElseIf TypeOf frm Is frmMain AndAlso frm.Visible Then
                    mResult.MainWindowShown = DirectCast(frm, frmMain).IsMdiContainer
                    frm.Close()
                    Exit Sub
                End If
            Next
        End Sub
    End Class

    Private Function RunProgram(ByVal waitForSplash As Boolean) As RunResult
        ' The domain is left loaded: unloading one that ran Windows Forms can crash Mono later on.
        Dim objDomain As AppDomain = AppDomain.CreateDomain("run", Nothing, AppDomain.CurrentDomain.SetupInformation)
        Dim objRun As ProgramRun = DirectCast(objDomain.CreateInstanceAndUnwrap(GetType(ProgramRun).Assembly.FullName, GetType(ProgramRun).FullName), ProgramRun)
        Return objRun.Run(waitForSplash)
    End Function

    ''' <summary>
    ''' A fresh user folder for the trial count, for the length of one test.
    ''' </summary>
    Private Sub NewUserFolder()
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Path.Combine(Path.GetTempPath, Path.GetRandomFileName))
    End Sub

    <Fact()>
    Public Sub StartShowsTheTrialSplashThenTheMainWindow()
        NewUserFolder()
        Dim objRun As RunResult = RunProgram(True)
        Assert.Equal("Trial Execution 1 of 10", objRun.SplashText)
        Assert.True(objRun.MainWindowShown)
    End Sub

    <Fact()>
    Public Sub TheEleventhStartIsRefusedAfterTheSplash()
        NewUserFolder()
        For intRun As Integer = 1 To 10
            Dim objRun As RunResult = RunProgram(False)
            Assert.Equal("Trial Execution " & intRun & " of 10", objRun.SplashText)
            Assert.True(objRun.MainWindowShown)
        Next
        Dim objLast As RunResult = RunProgram(False)
        Assert.Equal("Trial period has expired", objLast.SplashText)
        Assert.False(objLast.MainWindowShown)
    End Sub

End Class
