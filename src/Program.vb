''' <summary>
''' Start-up: the trial splash first, then the main window unless the trial has expired.
''' </summary>
Module Program

    Public Const TRIAL_RUNS As Integer = 10

    Public Sub Main()
        Application.EnableVisualStyles()
        If ShowTrialSplash() Then Application.Run(New frmMain)
    End Sub

    ''' <summary>
    ''' Counts this run, shows the splash modally and returns False once the trial has expired.
    ''' </summary>
    Public Function ShowTrialSplash() As Boolean
        Dim objShareware As New HS.Utilities.Shareware
        Dim frmSplash As New frmSplashScreenEval
        frmSplash.Expired = objShareware.GetTrialExecutionCount > TRIAL_RUNS
        frmSplash.ShowDialog()
        ShowTrialSplash = Not frmSplash.Expired
        frmSplash.Dispose()
    End Function

End Module
