' Lets the user view, add and delete sentences kept in a SentenceCollection XML file under the
' application's startup folder, edited through a bound DataGrid. Loading reads the file into a
' fresh typed dataset, binds its Sentences table to the grid, styles the grid once per table name
' and sets the button states. Save and Delete both copy the bound table into a new dataset,
' overwrite the file and then reload from disk, so the grid is rebound to what was just written.
' The helper methods rethrow their errors, and the click and load handlers show them in a message
' box.
Imports System.ComponentModel

Public Class frmChangeSentences

    ''' <summary>
    ''' Set by the caller before the form is shown; when true, Load moves the form to position 0,0.
    ''' </summary>
    Private mFromMDI As Boolean
    ''' <summary>
    ''' Set when New is clicked and cleared after a successful save or delete.
    ''' </summary>
    Private mblnNewSentence As Boolean

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Property FromMDI() As Boolean
        Get
            Return mFromMDI
        End Get
        Set(ByVal Value As Boolean)
            mFromMDI = Value
        End Set
    End Property

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Try
            Dim strPath As String = Application.StartupPath & "\Sentences\SentenceCollection.xml"
            ' The grid's data source is the typed table bound by LoadSentencesFromFile, so this
            ' cast holds once the form has loaded; Merge copies its rows into an empty dataset for
            ' writing.
            Dim dtSentences As SentenceCollection.SentenceCollectionDataTable = CType(dgEditSentence.DataSource, SentenceCollection.SentenceCollectionDataTable)
            Dim dsSentence As New SentenceCollection
            dsSentence.Merge(dtSentences)
            ' WriteXml replaces the whole file with the current table contents.
            dsSentence.WriteXml(strPath)
            ' Reloading rebinds the grid to a table read back from the file, so the grid shows
            ' what was saved.
            LoadSentencesFromFile()
            mblnNewSentence = False
            MsgBox("Changes saved!")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub frmChangeSentences_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If FromMDI Then
                Me.Left = 0
                Me.Top = 0
            End If
            LoadSentencesFromFile()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub LoadSentencesFromFile()
        Try
            Dim strPath As String = Application.StartupPath & "\Sentences\SentenceCollection.xml"
            Dim dsSentence As New SentenceCollection
            ' A missing file is not an error: the else branch binds the empty Sentences table so
            ' the user can start typing sentences.
            If System.IO.File.Exists(strPath) Then
                dsSentence.ReadXml(strPath)
                If IsNothing(dsSentence) = False Then
                    dgEditSentence.DataSource = dsSentence.Sentences
                    FormatSentenceGrid(dsSentence.Sentences.TableName)
                    ' Delete is enabled only when at least one row was read; with zero rows the
                    ' New button keeps whatever state it already had.
                    If dsSentence.Sentences.Rows.Count > 0 Then
                        cmdNewSentence.Enabled = True
                        cmdDelete.Enabled = True
                    Else
                        cmdDelete.Enabled = False
                    End If
                Else
                    cmdNewSentence.Enabled = False
                    cmdDelete.Enabled = False
                End If
            Else
                dgEditSentence.DataSource = dsSentence.Sentences
                FormatSentenceGrid(dsSentence.Sentences.TableName)
                If IsNothing(dsSentence) = False Then
                    dsSentence.Dispose()
                End If
                cmdDelete.Enabled = False
            End If

        Catch ex As Exception
            ' Errors go to the caller, whose handler shows them in a message box.
            Throw ex
        End Try
    End Sub

    Private Sub frmChangeSentences_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            ' RemoveForm is given this form before the form is disposed.
            RemoveForm(Me)
            Me.Dispose()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub cmdNewSentence_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNewSentence.Click
        Dim ds As SentenceCollection
        Dim dt As SentenceCollection.SentenceCollectionDataTable
        Try
            mblnNewSentence = True
            If IsNothing(ds) = True Then
                ds = New SentenceCollection
            End If
            If TypeOf dgEditSentence.DataSource Is SentenceCollection.SentenceCollectionDataTable Then
                dt = CType(dgEditSentence.DataSource, SentenceCollection.SentenceCollectionDataTable)
            End If
            ' Focus comes first so the grid takes keyboard input at the cell chosen below.
            dgEditSentence.Focus()
            If IsNothing(dt) = False Then
                If dt.Rows.Count > 0 Then
                    ' Row index Rows.Count is the grid's blank append line after the last row:
                    ' with 3 sentences at rows 0 to 2, cell (3, 0) puts the cursor where a new
                    ' sentence is typed.
                    dgEditSentence.CurrentCell = New DataGridCell(dt.Rows.Count, 0)
                Else
                    dgEditSentence.CurrentCell = New DataGridCell(0, 0)
                End If
            Else
                dgEditSentence.CurrentCell = New DataGridCell(0, 0)
            End If
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Dim dsSentence As SentenceCollection
        Dim dt As SentenceCollection.SentenceCollectionDataTable
        Try
            ' The confirmation shows the text of the selected cell so the user sees which sentence
            ' will go.
            If MsgBox("Are you sure you want to delete the following sentence?" & vbCrLf & vbCrLf & Me.dgEditSentence.Item(dgEditSentence.CurrentCell), MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Dim strPath As String = Application.StartupPath & "\Sentences\SentenceCollection.xml"
                If TypeOf dgEditSentence.DataSource Is SentenceCollection.SentenceCollectionDataTable Then
                    dt = CType(dgEditSentence.DataSource, SentenceCollection.SentenceCollectionDataTable)
                End If
                ' The grid shows the table's default view, which a click on a column header sorts,
                ' so the row is found through that view. Remove drops it from the table outright,
                ' so the file written below holds only the remaining rows.
                dt.Rows.Remove(dt.DefaultView(dgEditSentence.CurrentRowIndex).Row)
                ' As in Save, the remaining rows are copied into a new dataset, written over the
                ' file and reloaded, so the grid and the Delete button reflect the new row count.
                dsSentence = New SentenceCollection
                dsSentence.Merge(dt)
                dsSentence.WriteXml(strPath)
                LoadSentencesFromFile()
                mblnNewSentence = False
                MsgBox("Sentence deleted!")
            Else
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Public Sub FormatSentenceGrid(ByVal MappingTableName As String)

        Dim dgTable As DataGridTableStyle
        Dim blnTableExist As Boolean
        Dim newTableStyle As DataGridTableStyle
        Try
            'Creating a new DataGridTableStyle and add it to the DataGrid.
            newTableStyle = New DataGridTableStyle
            ' The grid keeps its table styles across reloads, and each save or delete calls this
            ' again, so a style is added only if none maps to this table name yet.
            For Each dgTable In dgEditSentence.TableStyles
                If dgTable.MappingName = MappingTableName Then
                    blnTableExist = True
                End If
            Next
            If blnTableExist = False Then
                newTableStyle.MappingName = MappingTableName
                dgEditSentence.TableStyles.Add(newTableStyle)

                'Setting the color property of the table 
                newTableStyle.SelectionBackColor = Color.Yellow
                newTableStyle.SelectionForeColor = Color.Black
                newTableStyle.AlternatingBackColor = Color.LightYellow

                ' Adding the style to a grid already bound to the matching table makes the grid
                ' create one column style per column, which is why callers set DataSource before
                ' calling; index 0 is the table's first column.
                newTableStyle.GridColumnStyles(0).HeaderText = "Sentence"
                newTableStyle.GridColumnStyles(0).Width = 465
                newTableStyle.GridColumnStyles(0).Alignment = HorizontalAlignment.Left
            End If
        Catch ex As Exception
            Throw ex
        Finally
            ' Only a style that was not added is disposed; an added one stays in use by the grid.
            If IsNothing(newTableStyle) = False And blnTableExist Then
                newTableStyle.Dispose()
            End If
        End Try
    End Sub

End Class
