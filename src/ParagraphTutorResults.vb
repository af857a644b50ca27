Public Class ParagraphTutorResults

    ''' <summary>
    ''' An untyped list of ParagraphResult, one per run.
    ''' </summary>
    Public Class ParagraphResults
        Inherits ArrayList
    End Class

    ''' <summary>
    ''' One run: what was typed, the expected paragraph (as RTF) and when the run started and ended.
    ''' </summary>
    Public Class ParagraphResult
        Public Property EnteredParagraph As String
        Public Property ExpectedParagraph As String
        Public Property StartTime As Date
        Public Property EndTime As Date
    End Class

End Class
