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
    ''' Returns the entered paragraph as RTF in the given font, each word (split on spaces) compared with
    ''' the expected word at the same place: right words green, wrong ones red. From the practice screen
    ''' the expected paragraph is RTF, from the saved results plain text. Sets WPM by Calculate_WPM from
    ''' the entered characters, one word off per wrong word, over the seconds taken.
    ''' </summary>
    Public Function MarkParagraph(ByVal strEntered As String, ByVal strExpected As String, ByVal fntText As Font, ByVal dblSeconds As Double, ByVal blnFromPracticeScreen As Boolean) As String
        Dim rtfMarked As New RichTextBox
        Dim astrExpected() As String
        Dim astrEntered() As String
        Dim intPos, intWrong As Integer
        Dim blnRight As Boolean

        Try
            If blnFromPracticeScreen Then
                rtfMarked.Rtf = strExpected
                strExpected = rtfMarked.Text
            End If
            ' The rich text box keeps line ends as a single LF, so the positions below count the same.
            strEntered = Replace(CStr(strEntered), vbCrLf, vbLf)
            astrExpected = Split(Replace(CStr(strExpected), vbCrLf, vbLf), " ")
            astrEntered = Split(strEntered, " ")

            rtfMarked.Text = strEntered
            rtfMarked.SelectAll()
            rtfMarked.SelectionFont = fntText

            For i As Integer = 0 To UBound(astrEntered)
                blnRight = i <= UBound(astrExpected) AndAlso astrEntered(i) = astrExpected(i)
                If Not blnRight Then intWrong += 1
                rtfMarked.Select(intPos, astrEntered(i).Length)
                rtfMarked.SelectionColor = If(blnRight, Color.Green, Color.Red)
                intPos += astrEntered(i).Length + 1
            Next

            If dblSeconds > 0 Then
                mWPM = Calculate_WPM(Len(strEntered), intWrong, dblSeconds)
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
    ''' digits, punctuation) and by its average word length: Easy up to 5% and 5 characters a word, Hard
    ''' over 10% or over 6 characters a word, otherwise Medium.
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
        If dblSpecial > 0.1 Or dblWordLength > 6 Then
            Return CONST_PARAGRAPH_HARD
        ElseIf dblSpecial <= 0.05 And dblWordLength <= 5 Then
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
