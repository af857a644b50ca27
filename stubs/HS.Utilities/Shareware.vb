' Stand-in for the maker's HS.Utilities.Shareware (the original library can't be had): counts the
' program's executions for the current user in a file in the user's application-data folder.
Imports System.IO

Public Class Shareware

    ' One count per process: the first call adds this run, later calls return the same total.
    Private Shared mintCount As Integer

    Public Function GetTrialExecutionCount() As Integer
        If mintCount = 0 Then
            Dim strFolder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "TypingTutor")
            Dim strFile As String = Path.Combine(strFolder, "TrialExecutions.txt")
            Directory.CreateDirectory(strFolder)
            If File.Exists(strFile) Then Integer.TryParse(File.ReadAllText(strFile).Trim, mintCount)
            mintCount += 1
            File.WriteAllText(strFile, mintCount.ToString)
        End If
        Return mintCount
    End Function

End Class
