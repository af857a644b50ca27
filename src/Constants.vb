''' <summary>
''' Holds shared constants: integer key codes for control, digit and punctuation keys, lesson type
''' and difficulty labels, and twelve small integer codes. A module's public constants can be used
''' anywhere in the project without qualification.
''' </summary>
Module Constants
#Region "Key Constants"
    'SHIFT KEYS
    Public Const CONST_TAB As Integer = 9
    ''' <summary>
    ''' These key codes equal the .NET Keys enumeration values, so they compare directly with a key
    ''' event's KeyValue.
    ''' </summary>
    Public Const CONST_ENTER As Integer = 13
    Public Const CONST_SHIFT As Integer = 16
    Public Const CONST_CTRL As Integer = 17
    Public Const CONST_ALT As Integer = 18
    Public Const CONST_CAPS As Integer = 20
    ' PRINTABLE KEYS
    Public Const CONST_SPACE As Integer = 32

    'NUMBER KEYS
    Public Const CONST_NUMERIC_ZERO As Integer = 48
    ''' <summary>
    ''' Each digit key code is 48 plus the digit; for example, seven gives 48 + 7 = 55.
    ''' </summary>
    Public Const CONST_NUMERIC_ONE As Integer = 49
    Public Const CONST_NUMERIC_TWO As Integer = 50
    Public Const CONST_NUMERIC_THREE As Integer = 51
    Public Const CONST_NUMERIC_FOUR As Integer = 52
    Public Const CONST_NUMERIC_FIVE As Integer = 53
    Public Const CONST_NUMERIC_SIX As Integer = 54
    Public Const CONST_NUMERIC_SEVEN As Integer = 55
    Public Const CONST_NUMERIC_EIGHT As Integer = 56
    Public Const CONST_NUMERIC_NINE As Integer = 57
    'LETTER KEYS
    'These are not written out, so there is no redundancy in code.
    'A-Z keys = 65-90

    'PUNCTUATION KEYS
    Public Const CONST_SEMICOLON As Integer = 186
    ''' <summary>
    ''' The punctuation codes run 186 to 192, then 219 to 222, so a range test must cover both runs.
    ''' </summary>
    Public Const CONST_EQUAL As Integer = 187
    Public Const CONST_COMMA As Integer = 188
    Public Const CONST_DASH As Integer = 189
    Public Const CONST_PERIOD As Integer = 190
    Public Const CONST_FORWARDSLASH As Integer = 191
    Public Const CONST_LEFT_APOSTROPHE As Integer = 192
    Public Const CONST_LEFT_SQUARE_BRACKET As Integer = 219
    Public Const CONST_BACKSLASH As Integer = 220
    Public Const CONST_RIGHT_SQUARE_BRACKET As Integer = 221
    Public Const CONST_APOSTROPHE As Integer = 222
#End Region

#Region "General Constants"
    Public Const CONST_HOMEROW_TYPE As String = "Home Row Lesson"
    Public Const CONST_RANDOM_TYPE As String = "Random Key Lesson"
    Public Const CONST_SENTENCE_TYPE As String = "Sentence Lesson"

    Public Const CONST_FOCUS_HOMEROW As String = "Home Row"

    Public Const CONST_LEFT1 As Integer = 0
    Public Const CONST_LEFT2 As Integer = 1
    Public Const CONST_LEFT3 As Integer = 2
    Public Const CONST_LEFT4 As Integer = 3
    Public Const CONST_LEFT5 As Integer = 4

    Public Const CONST_RIGHT1 As Integer = 6
    Public Const CONST_RIGHT2 As Integer = 7
    Public Const CONST_RIGHT3 As Integer = 8
    Public Const CONST_RIGHT4 As Integer = 9
    ''' <summary>
    ''' Value 5 sits between the left run 0 to 4 and the right run 6 to 9, so the ten single codes
    ''' use 0 to 9 exactly once each.
    ''' </summary>
    Public Const CONST_RIGHT5 As Integer = 5

    ''' <summary>
    ''' The two combined codes continue at 10 and 11, keeping all twelve distinct.
    ''' </summary>
    Public Const CONST_LEFT1RIGHT5 As Integer = 10
    Public Const CONST_LEFT5RIGHT1 As Integer = 11

    Public Const CONST_PARAGRAPH_HARD As String = "Hard"
    Public Const CONST_PARAGRAPH_MEDIUM As String = "Medium"
    Public Const CONST_PARAGRAPH_EASY As String = "Easy"
#End Region
End Module
