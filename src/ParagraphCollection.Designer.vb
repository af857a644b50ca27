''' <summary>
''' The paragraphs to practise (Paragraphs\ParagraphCollection.xml), each with its difficulty; the
''' table is reached as Paragraphs.
''' </summary>
<Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.ToolboxItem(True)> _
Public Class ParagraphCollection
    Inherits DataSet

    Private tableParagraphCollection As ParagraphCollectionDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "ParagraphCollection"
        Me.Namespace = "http://tempuri.org/ParagraphCollection.xsd"
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.tableParagraphCollection = New ParagraphCollectionDataTable()
        MyBase.Tables.Add(Me.tableParagraphCollection)
    End Sub

    Public ReadOnly Property Paragraphs() As ParagraphCollectionDataTable
        Get
            Return Me.tableParagraphCollection
        End Get
    End Property

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class ParagraphCollectionDataTable
        Inherits DataTable

        Friend Sub New()
            MyBase.New("ParagraphCollection")
            MyBase.Columns.Add("Paragraph", GetType(System.String))
            MyBase.Columns.Add("Difficulty", GetType(System.String))
        End Sub

        Public Sub AddParagraphCollectionRow(ByVal row As ParagraphCollectionRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewParagraphCollectionRow() As ParagraphCollectionRow
            Return CType(Me.NewRow, ParagraphCollectionRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New ParagraphCollectionRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(ParagraphCollectionRow)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class ParagraphCollectionRow
        Inherits DataRow

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property Paragraph() As String
            Get
                Return CType(Me("Paragraph"), System.String)
            End Get
            Set(ByVal Value As String)
                Me("Paragraph") = Value
            End Set
        End Property

        Public Property Difficulty() As String
            Get
                Return CType(Me("Difficulty"), System.String)
            End Get
            Set(ByVal Value As String)
                Me("Difficulty") = Value
            End Set
        End Property

    End Class

End Class
