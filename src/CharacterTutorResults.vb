''' <summary>
''' Holds two nested types for per-character typing results. CharacterResult pairs the character the
''' user entered with the one that was expected. CharacterResults is an ArrayList subclass that adds
''' no members, so it accepts objects of any type.
''' </summary>
Public Class CharacterTutorResults

    Public Class CharacterResults
        Inherits ArrayList
    End Class

    Public Class CharacterResult

        Private mEnteredCharacter As String
        Private mExpectedCharacter As String

        Public Property EnteredCharacter() As String
            Get
                Return mEnteredCharacter
            End Get
            Set(ByVal Value As String)
                mEnteredCharacter = Value
            End Set
        End Property


        Public Property ExpectedCharacter() As String
            Get
                Return mExpectedCharacter
            End Get
            Set(ByVal Value As String)
                mExpectedCharacter = Value
            End Set
        End Property

    End Class

End Class
