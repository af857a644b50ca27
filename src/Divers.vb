Namespace Divers

    ''' <summary>
    ''' One diver of the Sky Divers game: its word, where it is, how it sways, whether it was hit or
    ''' has finished, and its falling and parachute picture boxes on the sky.
    ''' </summary>
    Public Class SkyDiver
        Public Word As String
        Public Correct As Boolean
        Public DiverFinished As Boolean
        Public CreationDate As DateTime
        Public Diver_XPosition As Integer
        Public Diver_YPosition As Integer
        Public NegativeDiverXPosition As Boolean
        Public DiverXPositionCount As Integer
        Public Diver_PictureBox As PictureBox
        Public DiverParachute_PictureBox As PictureBox
    End Class

    ''' <summary>
    ''' A list of divers.
    ''' </summary>
    Public Class SkyDivers
        Inherits System.Collections.Generic.List(Of SkyDiver)
    End Class

End Namespace
