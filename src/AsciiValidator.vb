''' <summary>
''' Decides whether an integer code belongs to the set chosen by a practice focus. Each set is
''' stored as a comma-separated string constant. Validate picks the string for the focus, splits it
''' and scans the entries in order, stopping at the first one equal to the given code.
''' </summary>
Public Class AsciiValidator

#Region "Enum declaration"

    ''' <summary>
    ''' Each member selects which constant string Validate searches.
    ''' </summary>
    Public Enum PracticeFocus
        TopRow
        MiddleRow
        BottomRow
        Letters
        LettersNumbers
        Numbers
        All
        HomeRow
    End Enum

#End Region

#Region "Ascii Declarations"
    ''' <summary>
    ''' Validate converts each entry with CInt, so entries must stay numeric and be separated only
    ''' by commas.
    ''' </summary>
    Const VALID_ASCII_ALL As String = "13,16,17,18,20,32,48,49,50,51,52,53,54,55,56,57,65,66,67,68,69,70,71,72,73,74,75,76,77,78,79,80,81,82,83,84,85,86,87,88,89,90,186,187,188,189,190,191,192,219,220,221,222"
    Const VALID_ASCII_LETTERS As String = "65,66,67,68,69,70,71,72,73,74,75,76,77,78,79,80,81,82,83,84,85,86,87,88,89,90"
    Const VALID_ASCII_LETTERS_NUMBERS As String = "48,49,50,51,52,53,54,55,56,57,65,66,67,68,69,70,71,72,73,74,75,76,77,78,79,80,81,82,83,84,85,86,87,88,89,90"
    Const VALID_ASCII_NUMBERS As String = "48,49,50,51,52,53,54,55,56,57"
    Const VALID_ASCII_HOMEROW As String = "65,83,68,70,74,75,76,186"
    Const VALID_ASCII_TOPROW As String = "81,87,69,82,84,89,85,73,79,80"
    Const VALID_ASCII_MIDDLEROW As String = "65,83,68,70,71,72,74,75,76"
    Const VALID_ASCII_BOTTOMROW As String = "90,88,67,86,66,78,77"
#End Region

    Public Function Validate(ByVal intAscii As Integer, _
                             ByVal ePracticeFocus As PracticeFocus) As Boolean

        Dim asciiValues() As String
        Dim i As Integer
        Dim blnValid As Boolean
        Try

            blnValid = False
            ' Maps the focus to its list, so asciiValues holds one string per code.
            Select Case ePracticeFocus

                Case PracticeFocus.TopRow
                    asciiValues = Split(VALID_ASCII_TOPROW, ",")
                Case PracticeFocus.MiddleRow
                    asciiValues = Split(VALID_ASCII_MIDDLEROW, ",")
                Case PracticeFocus.BottomRow
                    asciiValues = Split(VALID_ASCII_BOTTOMROW, ",")
                Case PracticeFocus.HomeRow
                    asciiValues = Split(VALID_ASCII_HOMEROW, ",")
                Case PracticeFocus.All
                    asciiValues = Split(VALID_ASCII_ALL, ",")
                Case PracticeFocus.Letters
                    asciiValues = Split(VALID_ASCII_LETTERS, ",")
                Case PracticeFocus.LettersNumbers
                    asciiValues = Split(VALID_ASCII_LETTERS_NUMBERS, ",")
                Case PracticeFocus.Numbers
                    asciiValues = Split(VALID_ASCII_NUMBERS, ",")
            End Select

            'Loop thru and check to see if Ascii is valid
            Do While i <= UBound(asciiValues) And Not blnValid
                If CInt(asciiValues(i)) = intAscii Then
                    blnValid = True
                End If
                i = i + 1
            Loop

            ' False means no entry equalled intAscii.
            Return blnValid

        Catch ex As Exception
            ' Any failure, such as an entry CInt cannot convert, is passed on to the caller.
            Throw (ex)
        End Try
    End Function
End Class
