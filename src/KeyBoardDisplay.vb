''' <summary>
''' Marks the current key by colouring labels in gbKeyboard, red for the key that is set and black
''' for the rest, and keeps that code for the getter.
''' </summary>
Public Class KeyBoardDisplay
    Dim mCurrentKey As String

    Public Property CurrentKey() As String
        Get
            Return mCurrentKey
        End Get
        Set(ByVal Value As String)
            Dim lCtrl As Control
            ' A code with no matching label leaves every key black.
            For Each lCtrl In Me.gbKeyboard.Controls
                If TypeOf lCtrl Is Label Then
                    If lCtrl.Name = ("lbl" + Value) Then
                        lCtrl.ForeColor = Color.Red
                    ElseIf lCtrl.Name = ("lbl" + Value + "a") Then
                        lCtrl.ForeColor = Color.Red
                    Else
                        lCtrl.ForeColor = Color.Black
                    End If
                End If
            Next
            ' Stored even when no label matched.
            mCurrentKey = Value
        End Set
    End Property

End Class
