''' <summary>
''' Marks up a typed sentence against the expected one, and reads the saved sentence practices.
''' </summary>
Public Class Sentences

    Private mWPM As Integer

    ''' <summary>
    ''' The words per minute worked out by the last MarkSentence (0 when it had no time).
    ''' </summary>
    Public ReadOnly Property WPM() As Integer
        Get
            Return mWPM
        End Get
    End Property

    ''' <summary>
    ''' Returns the entered sentence as RTF in the given font, each word blue when it is the expected
    ''' word at the same place and red when not, and sets WPM by Calculate_WPM from the characters
    ''' typed, those that differ from the expected ones and the seconds taken. The practice screen
    ''' passes the expected sentence as RTF, the saved results as plain text.
    ''' </summary>
    Public Function MarkSentence(ByVal EnteredSentence As String, ByVal ExpectedSentence As String, ByVal SentenceFont As Font, ByVal TotalSeconds As Double, ByVal FromPracticeScreen As Boolean) As String
        Dim rtfMarked As New RichTextBox
        Try
            If FromPracticeScreen Then
                rtfMarked.Rtf = ExpectedSentence
                ExpectedSentence = rtfMarked.Text
            End If
            ' Under Mono the text read back from RTF ends in a line feed.
            ExpectedSentence = ExpectedSentence.TrimEnd(ControlChars.Cr, ControlChars.Lf)
            Dim intErrors As Integer
            For intPos As Integer = 0 To EnteredSentence.Length - 1
                If intPos >= ExpectedSentence.Length OrElse EnteredSentence.Chars(intPos) <> ExpectedSentence.Chars(intPos) Then intErrors += 1
            Next
            If TotalSeconds > 0 Then
                mWPM = Calculate_WPM(EnteredSentence.Length, intErrors, TotalSeconds)
            Else
                mWPM = 0
            End If

            rtfMarked.Text = EnteredSentence
            rtfMarked.SelectAll()
            rtfMarked.SelectionFont = SentenceFont
            Dim strExpectedWords() As String = ExpectedSentence.Split(" "c)
            Dim intStart As Integer
            Dim intWord As Integer
            For Each strWord As String In EnteredSentence.Split(" "c)
                rtfMarked.Select(intStart, strWord.Length)
                If intWord < strExpectedWords.Length AndAlso strExpectedWords(intWord) = strWord Then
                    rtfMarked.SelectionColor = Color.FromArgb(0, 0, 192)
                Else
                    rtfMarked.SelectionColor = Color.FromArgb(192, 0, 0)
                End If
                intStart += strWord.Length + 1
                intWord += 1
            Next
            Return rtfMarked.Rtf
        Finally
            rtfMarked.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' The saved sentence practices of every profile, or Nothing while none have been saved.
    ''' </summary>
    Public Function Load_SavedProfileSentences() As SaveResults_Sentence
        Dim strFileName As String = Application.StartupPath & "\Results\TutorResults_Sentence.xml"
        If Not System.IO.File.Exists(strFileName) Then Return Nothing
        Dim dsResults As New SaveResults_Sentence
        dsResults.ReadXml(strFileName)
        Return dsResults
    End Function

End Class
