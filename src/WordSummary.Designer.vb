''' <summary>
''' A typed dataset of one table, WordSummary (Word, Result), shown in the word accuracy grids.
''' </summary>
<Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.ToolboxItem(True)> _
Public Class WordSummary
    Inherits DataSet

    Private tableWordSummary As WordSummaryDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "WordSummary"
        Me.Namespace = "http://tempuri.org/WordSummary.xsd"
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.tableWordSummary = New WordSummaryDataTable()
        MyBase.Tables.Add(Me.tableWordSummary)
    End Sub

    Public ReadOnly Property WordSummaryTable() As WordSummaryDataTable
        Get
            Return Me.tableWordSummary
        End Get
    End Property

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class WordSummaryDataTable
        Inherits DataTable

        Friend columnWord As DataColumn
        Friend columnResult As DataColumn

        Friend Sub New()
            MyBase.New("WordSummary")
            Me.columnWord = MyBase.Columns.Add("Word", GetType(System.String))
            Me.columnResult = MyBase.Columns.Add("Result", GetType(System.Boolean))
        End Sub

        Public Sub AddWordSummaryRow(ByVal row As WordSummaryRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewWordSummaryRow() As WordSummaryRow
            Return CType(Me.NewRow, WordSummaryRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New WordSummaryRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(WordSummaryRow)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class WordSummaryRow
        Inherits DataRow

        Private tableWordSummary As WordSummaryDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableWordSummary = CType(Me.Table, WordSummaryDataTable)
        End Sub

        Public Property Word() As String
            Get
                Return CType(Me(Me.tableWordSummary.columnWord), System.String)
            End Get
            Set(ByVal Value As String)
                Me(Me.tableWordSummary.columnWord) = Value
            End Set
        End Property

        Public Property Result() As Boolean
            Get
                Return CType(Me(Me.tableWordSummary.columnResult), System.Boolean)
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableWordSummary.columnResult) = Value
            End Set
        End Property

    End Class

End Class
