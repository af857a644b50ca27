Public Class SentenceTutorResults

    ''' <summary>
    ''' An untyped list of SentenceResult.
    ''' </summary>
    Public Class SentenceResults
        Inherits ArrayList
    End Class

    ''' <summary>
    ''' One typed sentence: what was entered, the expected sentence (RTF, as shown on the practice
    ''' screen), and when typing started and ended.
    ''' </summary>
    Public Class SentenceResult
        Public EnteredSentence As String
        Public ExpectedSentence As String
        Public StartTime As Date
        Public EndTime As Date
    End Class

End Class
