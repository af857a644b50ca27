' Shows which finger to use for a key the user presses. On load it sizes the placement picture,
' stacks the panel, keyboard display and Close button below it, and sizes the form to fit. Each
' key release that passes AsciiValidator shows the character, updates the finger picture and sets
' the keyboard display's current key. Closing passes the form to Common.RemoveForm, then disposes
' it.
Option Explicit On

Imports System.ComponentModel

Public Class frmReviewFingerPositions

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub frmReviewFingerPositions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            Me.Icon = Me.ParentForm.Icon
            Me.Left = 0
            Me.Top = 0
            ' The controls below are placed from this picture's bottom edge, so changing its size
            ' moves all of them.
            pFingerPlacement.Width = 192
            pFingerPlacement.Height = 122
            Me.Panel1.Top = Me.pFingerPlacement.Top + Me.pFingerPlacement.Height + 5
            Me.KeyBoardDisplay.Top = Me.Panel1.Top + Me.Panel1.Height + 10
            Me.cmdClose.Top = Me.KeyBoardDisplay.Top + Me.KeyBoardDisplay.Height + 10
            ' For example, a button at top 400 and height 25 gives a form height of 455.
            Me.Height = Me.cmdClose.Top + Me.cmdClose.Height + 30
            ' Image 13 is shown until a key is pressed.
            pFingerPlacement.Image = ilFingerPositioning.Images(13)
            txtKey.Focus()
        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    Private Sub txtKey_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtKey.KeyUp
        Dim oAscii As AsciiValidator
        Dim strKeyCharacter As String
        Try
            oAscii = New AsciiValidator
            ' Keys that fail validation leave the text, picture and keyboard display unchanged.
            If oAscii.Validate(e.KeyValue, AsciiValidator.PracticeFocus.All) Then
                strKeyCharacter = Common.TranslateKeyToCharacter(e.KeyValue, e.Shift)
                txtKey.Text = strKeyCharacter.ToUpper
                Common.Set_FingerPosition(pFingerPlacement, ilFingerPositioning, e.KeyValue)
                Me.KeyBoardDisplay.CurrentKey = e.KeyValue
            End If
            oAscii = Nothing
        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    Private Sub cmdClose_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClose.LostFocus
        ' Sends focus back to txtKey so typing keeps reaching the KeyUp handler.
        Me.txtKey.Focus()
    End Sub

    Private Sub frmReviewFingerPositions_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        'called RemoveForm after closing form
        'because the code needs and uses the calling form
        'while closing.
        Try
            Common.RemoveForm(Me)
            Me.Dispose()
        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub
End Class
