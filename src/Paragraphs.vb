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
    ''' is the expected word at the same place and red when not, as Sentences.MarkSentence does. From the
    ''' practice screen the expected paragraph is RTF, from the saved results plain text. Sets WPM by
    ''' Calculate_WPM from the characters typed, those that differ from the expected ones and the seconds.
    ''' </summary>
    Public Function MarkParagraph(ByVal strEntered As String, ByVal strExpected As String, ByVal fntText As Font, ByVal dblSeconds As Double, ByVal blnFromPracticeScreen As Boolean) As String
        Dim rtfMarked As New RichTextBox
        Dim astrExpected() As String
        Dim astrEntered() As String
        Dim intPos, intErrors As Integer

        Try
            If blnFromPracticeScreen Then
                rtfMarked.Rtf = strExpected
                strExpected = rtfMarked.Text
            End If
            ' The rich text box keeps line ends as a single LF, so the positions below count the same.
            ' Under Mono the text read back from RTF also ends in a line feed.
            strEntered = Replace(CStr(strEntered), vbCrLf, vbLf)
            strExpected = Replace(CStr(strExpected), vbCrLf, vbLf).TrimEnd(ControlChars.Lf)
            astrExpected = Split(strExpected, " ")
            astrEntered = Split(strEntered, " ")

            rtfMarked.Text = strEntered
            rtfMarked.SelectAll()
            rtfMarked.SelectionFont = fntText

            For i As Integer = 0 To UBound(astrEntered)
                rtfMarked.Select(intPos, astrEntered(i).Length)
                If i <= UBound(astrExpected) AndAlso astrEntered(i) = astrExpected(i) Then
                    rtfMarked.SelectionColor = Color.FromArgb(0, 0, 192)
                Else
                    rtfMarked.SelectionColor = Color.FromArgb(192, 0, 0)
                End If
                intPos += astrEntered(i).Length + 1
            Next

            For i As Integer = 0 To strEntered.Length - 1
                If i >= strExpected.Length OrElse strEntered.Chars(i) <> strExpected.Chars(i) Then intErrors += 1
            Next
            If dblSeconds > 0 Then
                mWPM = Calculate_WPM(strEntered.Length, intErrors, dblSeconds)
            Else
                mWPM = 0
            End If

            Return rtfMarked.Rtf

        Finally
            rtfMarked.Dispose()
        End Try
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
