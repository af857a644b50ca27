''' <summary>
''' Sky Divers scores (Results\SkyDiver.xml): one row per saved game, numeric so the top scores sort
''' by value.
''' </summary>
<Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.ToolboxItem(True)> _
Public Class SkyDiverResults
    Inherits DataSet

    Private tableSkyDiverResults As SkyDiverResultsDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "SkyDiverResults"
        Me.Namespace = "http://tempuri.org/SkyDiverResults.xsd"
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.tableSkyDiverResults = New SkyDiverResultsDataTable()
        MyBase.Tables.Add(Me.tableSkyDiverResults)
    End Sub

    Public ReadOnly Property SkyDiverResults() As SkyDiverResultsDataTable
        Get
            Return Me.tableSkyDiverResults
        End Get
    End Property

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class SkyDiverResultsDataTable
        Inherits DataTable

        Private columnProfileName As DataColumn
        Private columnTotalRight As DataColumn
        Private columnTotalWrong As DataColumn
        Private columnTotalWords As DataColumn
        Private columnTotalPercent As DataColumn

        Friend Sub New()
            MyBase.New("SkyDiverResults")
            Me.columnProfileName = MyBase.Columns.Add("ProfileName", GetType(System.String))
            Me.columnTotalRight = MyBase.Columns.Add("TotalRight", GetType(System.Int32))
            Me.columnTotalWrong = MyBase.Columns.Add("TotalWrong", GetType(System.Int32))
            Me.columnTotalWords = MyBase.Columns.Add("TotalWords", GetType(System.Int32))
            Me.columnTotalPercent = MyBase.Columns.Add("TotalPercent", GetType(System.Int32))
        End Sub

        Friend ReadOnly Property ProfileNameColumn() As DataColumn
            Get
                Return Me.columnProfileName
            End Get
        End Property

        Friend ReadOnly Property TotalRightColumn() As DataColumn
            Get
                Return Me.columnTotalRight
            End Get
        End Property

        Friend ReadOnly Property TotalWrongColumn() As DataColumn
            Get
                Return Me.columnTotalWrong
            End Get
        End Property

        Friend ReadOnly Property TotalWordsColumn() As DataColumn
            Get
                Return Me.columnTotalWords
            End Get
        End Property

        Friend ReadOnly Property TotalPercentColumn() As DataColumn
            Get
                Return Me.columnTotalPercent
            End Get
        End Property

        Public Sub AddSkyDiverResultsRow(ByVal row As SkyDiverResultsRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewSkyDiverResultsRow() As SkyDiverResultsRow
            Return CType(Me.NewRow, SkyDiverResultsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New SkyDiverResultsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(SkyDiverResultsRow)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class SkyDiverResultsRow
        Inherits DataRow

        Private tableSkyDiverResults As SkyDiverResultsDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableSkyDiverResults = CType(Me.Table, SkyDiverResultsDataTable)
        End Sub

        Public Property ProfileName() As String
            Get
                Return CType(Me(Me.tableSkyDiverResults.ProfileNameColumn), System.String)
            End Get
            Set(ByVal Value As String)
                Me(Me.tableSkyDiverResults.ProfileNameColumn) = Value
            End Set
        End Property

        Public Property TotalRight() As Integer
            Get
                Return CType(Me(Me.tableSkyDiverResults.TotalRightColumn), System.Int32)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableSkyDiverResults.TotalRightColumn) = Value
            End Set
        End Property

        Public Property TotalWrong() As Integer
            Get
                Return CType(Me(Me.tableSkyDiverResults.TotalWrongColumn), System.Int32)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableSkyDiverResults.TotalWrongColumn) = Value
            End Set
        End Property

        Public Property TotalWords() As Integer
            Get
                Return CType(Me(Me.tableSkyDiverResults.TotalWordsColumn), System.Int32)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableSkyDiverResults.TotalWordsColumn) = Value
            End Set
        End Property

        Public Property TotalPercent() As Integer
            Get
                Return CType(Me(Me.tableSkyDiverResults.TotalPercentColumn), System.Int32)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableSkyDiverResults.TotalPercentColumn) = Value
            End Set
        End Property

    End Class

End Class
