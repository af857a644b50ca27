''' <summary>
''' Marks an entered paragraph against the expected one, rates a paragraph's difficulty and reads the
''' saved paragraph practices.
''' </summary>
Public Class Paragraphs

    Private mWPM As Integer

    ''' <summary>
    ''' The speed found by the last MarkParagraph (0 when it had no time).
    ''' </summary>
    Public ReadOnly Property WPM() As Integer
        Get
            Return mWPM
        End Get
    End Property

    ''' <summary>
    ''' Returns the entered paragraph as RTF in the given font, each word (split on spaces) blue when it
    ''' is the expected word at the same place and red when not, through Sentences.MarkSentence. From the
    ''' practice screen the expected paragraph is RTF, from the saved results plain text. Sets WPM as
    ''' MarkSentence does.
    ''' </summary>
    Public Function MarkParagraph(ByVal strEntered As String, ByVal strExpected As String, ByVal fntText As Font, ByVal dblSeconds As Double, ByVal blnFromPracticeScreen As Boolean) As String
        Dim objSentences As New Sentences

        ' The rich text box keeps line ends as a single LF, so the positions count the same.
        MarkParagraph = objSentences.MarkSentence(Replace(strEntered, vbCrLf, vbLf), Replace(strExpected, vbCrLf, vbLf), fntText, dblSeconds, blnFromPracticeScreen)
        mWPM = objSentences.WPM
    End Function

    ''' <summary>
    ''' Rates a paragraph by the share of its characters that are not lower-case letters (capitals,
    ''' digits, punctuation) and by its average word length: Easy up to 8% and 4.5 characters a word,
    ''' Hard over 12% or over 6 characters a word, otherwise Medium.
    ''' </summary>
    Public Function CalculateDifficulty(ByVal strParagraph As String) As String
        Dim intChars, intSpecial As Integer
        Dim intWords As Integer = strParagraph.Split(New Char() {}, StringSplitOptions.RemoveEmptyEntries).Length
        Dim dblSpecial, dblWordLength As Double

        For Each c As Char In strParagraph
            If Not Char.IsWhiteSpace(c) Then
                intChars += 1
                If Not Char.IsLower(c) Then intSpecial += 1
            End If
        Next
        If intChars = 0 Then Return CONST_PARAGRAPH_EASY

        dblSpecial = intSpecial / intChars
        dblWordLength = intChars / intWords
        If dblSpecial > 0.12 Or dblWordLength > 6 Then
            Return CONST_PARAGRAPH_HARD
        ElseIf dblSpecial <= 0.08 And dblWordLength <= 4.5 Then
            Return CONST_PARAGRAPH_EASY
        Else
            Return CONST_PARAGRAPH_MEDIUM
        End If
    End Function

    ''' <summary>
    ''' All saved paragraph practices, or Nothing when none has been saved yet.
    ''' </summary>
    Public Function Load_SavedProfilePractices() As SavedResults_Paragraph
        Dim strFile As String = Application.StartupPath & "\Results\TutorResults_Paragraph.xml"
        Dim objResults As SavedResults_Paragraph

        If Not IO.File.Exists(strFile) Then Return Nothing
        objResults = New SavedResults_Paragraph
        objResults.ReadXml(strFile)
        Return objResults
    End Function

End Class
