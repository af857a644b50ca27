''' <summary>
''' The words of an expected sentence or paragraph, each marked right or wrong against what was typed.
''' </summary>
Public Class ManageWords

    ''' <summary>
    ''' An untyped list of Word.
    ''' </summary>
    Public Class Words
        Inherits ArrayList
    End Class

    ''' <summary>
    ''' One expected word, whether it was typed correctly, and the plain text of the sentence (or
    ''' paragraph) it came from, by which it is matched to its sentence.
    ''' </summary>
    Public Class Word
        Public Word As String
        Public Correct As Boolean
        Public Sentence As String
    End Class

End Class
