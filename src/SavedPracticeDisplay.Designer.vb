<Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.ToolboxItem(True)> _
Public Class SavedPracticeDisplay
    Inherits DataSet

    Private tableSavedPractice As SavedPracticeDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "SavedPracticeDisplay"
        Me.Namespace = "http://tempuri.org/SavedPracticeDisplay.xsd"
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.tableSavedPractice = New SavedPracticeDataTable()
        MyBase.Tables.Add(Me.tableSavedPractice)
    End Sub

    Public ReadOnly Property SavedPractice() As SavedPracticeDataTable
        Get
            Return Me.tableSavedPractice
        End Get
    End Property

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class SavedPracticeDataTable
        Inherits DataTable

        Private columnPracticeTime As DataColumn
        Private columnFocus As DataColumn
        Private columnTotalTime As DataColumn
        Private columnTotalKeys As DataColumn
        Private columnAccuracy As DataColumn

        Friend Sub New()
            MyBase.New("SavedPractice")
            Me.columnPracticeTime = MyBase.Columns.Add("PracticeTime", GetType(System.String))
            Me.columnFocus = MyBase.Columns.Add("Focus", GetType(System.String))
            Me.columnTotalTime = MyBase.Columns.Add("TotalTime", GetType(System.String))
            Me.columnTotalKeys = MyBase.Columns.Add("TotalKeys", GetType(System.Int32))
            Me.columnAccuracy = MyBase.Columns.Add("Accuracy", GetType(System.String))
        End Sub

        Friend ReadOnly Property PracticeTimeColumn() As DataColumn
            Get
                Return Me.columnPracticeTime
            End Get
        End Property

        Friend ReadOnly Property FocusColumn() As DataColumn
            Get
                Return Me.columnFocus
            End Get
        End Property

        Friend ReadOnly Property TotalTimeColumn() As DataColumn
            Get
                Return Me.columnTotalTime
            End Get
        End Property

        Friend ReadOnly Property TotalKeysColumn() As DataColumn
            Get
                Return Me.columnTotalKeys
            End Get
        End Property

        Friend ReadOnly Property AccuracyColumn() As DataColumn
            Get
                Return Me.columnAccuracy
            End Get
        End Property

        Public Sub AddSavedPracticeRow(ByVal row As SavedPracticeRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewSavedPracticeRow() As SavedPracticeRow
            Return CType(Me.NewRow, SavedPracticeRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New SavedPracticeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(SavedPracticeRow)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class SavedPracticeRow
        Inherits DataRow

        Private tableSavedPractice As SavedPracticeDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableSavedPractice = CType(Me.Table, SavedPracticeDataTable)
        End Sub

        Public Property PracticeTime() As String
            Get
                Return CType(Me(Me.tableSavedPractice.PracticeTimeColumn), System.String)
            End Get
            Set(ByVal Value As String)
                Me(Me.tableSavedPractice.PracticeTimeColumn) = Value
            End Set
        End Property

        Public Property Focus() As String
            Get
                Return CType(Me(Me.tableSavedPractice.FocusColumn), System.String)
            End Get
            Set(ByVal Value As String)
                Me(Me.tableSavedPractice.FocusColumn) = Value
            End Set
        End Property

        Public Property TotalTime() As String
            Get
                Return CType(Me(Me.tableSavedPractice.TotalTimeColumn), System.String)
            End Get
            Set(ByVal Value As String)
                Me(Me.tableSavedPractice.TotalTimeColumn) = Value
            End Set
        End Property

        Public Property TotalKeys() As Integer
            Get
                Return CType(Me(Me.tableSavedPractice.TotalKeysColumn), System.Int32)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableSavedPractice.TotalKeysColumn) = Value
            End Set
        End Property

        Public Property Accuracy() As String
            Get
                Return CType(Me(Me.tableSavedPractice.AccuracyColumn), System.String)
            End Get
            Set(ByVal Value As String)
                Me(Me.tableSavedPractice.AccuracyColumn) = Value
            End Set
        End Property

    End Class

End Class
