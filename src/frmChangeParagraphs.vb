' Lets the user browse, edit, add and delete paragraphs kept in ParagraphCollection.xml under the
' application's Paragraphs folder. LoadParagraphsFromFile reads that file into the shared
' mobjParagraphs dataset and sets the number selector's range and the enabled state of the
' buttons. ViewParagraph shows the row the selector points at. Save and delete change the dataset,
' write it back or remove the file, then reload and redisplay, so the selector range follows the
' new row count. Each saved paragraph also gets a difficulty value computed from its text.
Imports System.IO
Imports System.ComponentModel

Public Class frmChangeParagraphs
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When true at load time, the form is placed at position 0,0.
    ''' </summary>
    Private mFromMDI As Boolean
    ''' <summary>
    ''' In-memory copy of the paragraph file; it is Nothing when the file does not exist, which
    ''' sends saves into the create-new path.
    ''' </summary>
    Dim mobjParagraphs As ParagraphCollection
    ''' <summary>
    ''' Set by the New button and cleared after a save or delete; while true, saving appends a row
    ''' instead of overwriting the selected one.
    ''' </summary>
    Dim mblnNewParagraph As Boolean

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Public Property FromMDI() As Boolean
        Get
            Return mFromMDI
        End Get
        Set(ByVal Value As Boolean)
            mFromMDI = Value
        End Set
    End Property

    ''' <summary>
    ''' Writes the textbox contents as a new row or over the selected row, recomputing Difficulty
    ''' either way, then persists the whole collection and reloads it. The selector is 1-based, so a
    ''' value of 3 edits row index 2; a value of 0 maps to the first row rather than index -1.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim oData As ParagraphCollection.ParagraphCollectionRow
        Dim objParagraphs As Paragraphs
        Try
            If txtParagraph.Text.Length > 0 Then
                Dim strFile As String = Application.StartupPath & "\Paragraphs\ParagraphCollection.xml"
                If mblnNewParagraph = True Then
                    If IsNothing(mobjParagraphs) = True Then
                        mobjParagraphs = New ParagraphCollection
                    End If
                    oData = mobjParagraphs.Paragraphs.NewParagraphCollectionRow
                    oData.Paragraph = txtParagraph.Text
                    objParagraphs = New Paragraphs
                    oData.Difficulty = objParagraphs.CalculateDifficulty(txtParagraph.Text)
                    objParagraphs = Nothing
                    mobjParagraphs.Paragraphs.AddParagraphCollectionRow(oData)
                Else
                    ' With no collection loaded there is no row to edit, so a new one is created
                    ' instead; this is how the first paragraph gets saved, since the New button is
                    ' disabled until rows exist.
                    If IsNothing(mobjParagraphs) = False Then
                        If upParagraphNumber.Value = 0 Then
                            oData = DirectCast(mobjParagraphs.Paragraphs.Rows(System.Convert.ToInt32(upParagraphNumber.Value)), ParagraphCollection.ParagraphCollectionRow)
                        Else
                            oData = DirectCast(mobjParagraphs.Paragraphs.Rows(System.Convert.ToInt32(upParagraphNumber.Value - 1)), ParagraphCollection.ParagraphCollectionRow)
                        End If
                        oData.Paragraph = txtParagraph.Text
                        objParagraphs = New Paragraphs
                        oData.Difficulty = objParagraphs.CalculateDifficulty(txtParagraph.Text)
                        objParagraphs = Nothing
                    Else
                        If IsNothing(mobjParagraphs) = True Then
                            mobjParagraphs = New ParagraphCollection
                        End If
                        oData = mobjParagraphs.Paragraphs.NewParagraphCollectionRow
                        oData.Paragraph = txtParagraph.Text
                        objParagraphs = New Paragraphs
                        oData.Difficulty = objParagraphs.CalculateDifficulty(txtParagraph.Text)
                        objParagraphs = Nothing
                        mobjParagraphs.Paragraphs.AddParagraphCollectionRow(oData)
                    End If
                End If
                ' Reloading after the write raises the selector's Maximum so an appended row
                ' becomes reachable, and clearing the flag makes the next save edit rather than
                ' append again.
                mobjParagraphs.WriteXml(strFile)
                LoadParagraphsFromFile()
                ViewParagraph()
                mblnNewParagraph = False
                MsgBox("Changes saved!")
            Else
                MsgBox("You must enter a paragraph before attempting to save.", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly)
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub frmChangeParagraphs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If FromMDI = True Then
                Me.Left = 0
                Me.Top = 0
            End If
            ' Errors from loading are rethrown there and reported by the message box below.
            LoadParagraphsFromFile()
            txtParagraph.SelectionLength = 0
            txtParagraph.Select()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds mobjParagraphs from the file, enabling the selector, New and Delete only when at
    ''' least one row exists. Maximum equals the row count, so 4 rows allow selector values 1 to 4.
    ''' The first row's text is shown, but the selector value is not reset here. Exceptions pass up
    ''' to the caller.
    ''' </summary>
    Private Sub LoadParagraphsFromFile()
        Dim objRow As ParagraphCollection.ParagraphCollectionRow
        Try
            Dim strFile As String = Application.StartupPath & "\Paragraphs\ParagraphCollection.xml"
            If File.Exists(strFile) Then
                mobjParagraphs = Nothing
                mobjParagraphs = New ParagraphCollection
                mobjParagraphs.ReadXml(strFile)
                If Not IsNothing(mobjParagraphs) Then
                    If mobjParagraphs.Paragraphs.Rows.Count > 0 Then
                        upParagraphNumber.Enabled = True
                        upParagraphNumber.Maximum = mobjParagraphs.Paragraphs.Rows.Count
                        objRow = DirectCast(mobjParagraphs.Paragraphs.Rows(0), ParagraphCollection.ParagraphCollectionRow)
                        txtParagraph.Text = objRow.Paragraph
                        cmdNewParagraph.Enabled = True
                        cmdDelete.Enabled = True
                    Else
                        upParagraphNumber.Enabled = False
                        cmdNewParagraph.Enabled = False
                        cmdDelete.Enabled = False
                    End If
                Else
                    upParagraphNumber.Enabled = False
                    cmdNewParagraph.Enabled = False
                    cmdDelete.Enabled = False
                End If
            Else
                ' When the file is absent, the old dataset is released so a later save starts a
                ' fresh collection.
                If IsNothing(mobjParagraphs) = False Then
                    mobjParagraphs.Dispose()
                End If
                mobjParagraphs = Nothing
                upParagraphNumber.Enabled = False
                cmdNewParagraph.Enabled = False
                cmdDelete.Enabled = False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub frmChangeParagraphs_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            ' The form is disposed directly. Cancelling the close as well left the lesson behind the
            ' dialog disabled under Mono.
            RemoveForm(Me)
            Me.Dispose()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Only clears the box; nothing is stored until Save sees the flag.
    ''' </summary>
    Private Sub cmdNewParagraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNewParagraph.Click
        mblnNewParagraph = True
        txtParagraph.Text = ""
        txtParagraph.Focus()
    End Sub

    ''' <summary>
    ''' Also runs when a reload lowers Maximum below the current value, because the control then
    ''' pulls its value down.
    ''' </summary>
    Private Sub upParagraphNumber_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles upParagraphNumber.ValueChanged
        ViewParagraph()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Converts the 1-based selector value to a row index (value 2 shows row 1) and displays that
    ''' row, or blanks the box when there is no collection or it has no rows.
    ''' </summary>
    Private Sub ViewParagraph()
        Dim objRow As ParagraphCollection.ParagraphCollectionRow
        Try
            If IsNothing(mobjParagraphs) = False Then
                If mobjParagraphs.Paragraphs.Rows.Count > 0 Then
                    objRow = DirectCast(mobjParagraphs.Paragraphs.Rows(System.Convert.ToInt32(upParagraphNumber.Value - 1)), ParagraphCollection.ParagraphCollectionRow)
                    txtParagraph.Text = objRow.Paragraph
                Else
                    txtParagraph.Text = ""
                End If
            Else
                txtParagraph.Text = ""
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' After confirmation, removes the selected row, then writes the rest back, or deletes the file
    ''' when the row count is zero. It then reloads so the selector range and buttons match what is
    ''' left.
    ''' </summary>
    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Try
            Dim strFile As String = Application.StartupPath & "\Paragraphs\ParagraphCollection.xml"
            If IsNothing(mobjParagraphs.Paragraphs.Rows(System.Convert.ToInt32(upParagraphNumber.Value - 1))) = False Then
                If MsgBox("Are you sure you want to delete this paragraph?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    mobjParagraphs.Paragraphs.Rows(System.Convert.ToInt32(upParagraphNumber.Value - 1)).Delete()
                    If mobjParagraphs.Paragraphs.Rows.Count > 0 Then
                        mobjParagraphs.WriteXml(strFile)
                    Else
                        ' With the file gone, the next load leaves mobjParagraphs as Nothing and
                        ' disables the selector, New and Delete.
                        File.Delete(strFile)
                    End If
                    LoadParagraphsFromFile()
                    ViewParagraph()
                    mblnNewParagraph = False
                    MsgBox("Paragraph deleted!")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

End Class
