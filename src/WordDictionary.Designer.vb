''' <summary>
''' The Sky Divers word list (Configuration\WordDictionary.xml): table Words with each word and its length.
''' </summary>
<Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.ToolboxItem(True)> _
Public Class WordDictionary
    Inherits DataSet

    Private tableWords As WordsDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "WordDictionary"
        Me.Namespace = "http://tempuri.org/WordDictionary.xsd"
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.tableWords = New WordsDataTable()
        MyBase.Tables.Add(Me.tableWords)
    End Sub

    Public ReadOnly Property Words() As WordsDataTable
        Get
            Return Me.tableWords
        End Get
    End Property

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class WordsDataTable
        Inherits DataTable

        Private columnWord As DataColumn

        Friend Sub New()
            MyBase.New("Words")
            Me.columnWord = MyBase.Columns.Add("Word", GetType(System.String))
            MyBase.Columns.Add("Length", GetType(System.Int32))
        End Sub

        Friend ReadOnly Property WordColumn() As DataColumn
            Get
                Return Me.columnWord
            End Get
        End Property

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New WordsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(WordsRow)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class WordsRow
        Inherits DataRow

        Private tableWords As WordsDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableWords = CType(Me.Table, WordsDataTable)
        End Sub

        Public Property Word() As String
            Get
                Return CType(Me(Me.tableWords.WordColumn), System.String)
            End Get
            Set(ByVal Value As String)
                Me(Me.tableWords.WordColumn) = Value
            End Set
        End Property

    End Class

End Class
