<Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.ToolboxItem(True)> _
Public Class SavedSentencePracticeDisplay
    Inherits DataSet

    Private tableSavedSentencePractice As SavedSentencePracticeDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "SavedSentencePracticeDisplay"
        Me.Namespace = "http://tempuri.org/SavedSentencePracticeDisplay.xsd"
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.tableSavedSentencePractice = New SavedSentencePracticeDataTable()
        MyBase.Tables.Add(Me.tableSavedSentencePractice)
    End Sub

    Public ReadOnly Property SavedSentencePractice() As SavedSentencePracticeDataTable
        Get
            Return Me.tableSavedSentencePractice
        End Get
    End Property

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class SavedSentencePracticeDataTable
        Inherits DataTable

        Private columnPracticeTime As DataColumn
        Private columnTotalTime As DataColumn
        Private columnTotalWordsCorrect As DataColumn
        Private columnTotalWordsIncorrect As DataColumn
        Private columnTotalWords As DataColumn
        Private columnWPM As DataColumn

        Friend Sub New()
            MyBase.New("SavedSentencePractice")
            Me.columnPracticeTime = MyBase.Columns.Add("PracticeTime", GetType(System.String))
            Me.columnTotalTime = MyBase.Columns.Add("TotalTime", GetType(System.String))
            Me.columnTotalWordsCorrect = MyBase.Columns.Add("TotalWordsCorrect", GetType(System.Int32))
            Me.columnTotalWordsIncorrect = MyBase.Columns.Add("TotalWordsIncorrect", GetType(System.Int32))
            Me.columnTotalWords = MyBase.Columns.Add("TotalWords", GetType(System.Int32))
            Me.columnWPM = MyBase.Columns.Add("WPM", GetType(System.Int32))
        End Sub

        Friend ReadOnly Property PracticeTimeColumn() As DataColumn
            Get
                Return Me.columnPracticeTime
            End Get
        End Property

        Friend ReadOnly Property TotalTimeColumn() As DataColumn
            Get
                Return Me.columnTotalTime
            End Get
        End Property

        Friend ReadOnly Property TotalWordsCorrectColumn() As DataColumn
            Get
                Return Me.columnTotalWordsCorrect
            End Get
        End Property

        Friend ReadOnly Property TotalWordsIncorrectColumn() As DataColumn
            Get
                Return Me.columnTotalWordsIncorrect
            End Get
        End Property

        Friend ReadOnly Property TotalWordsColumn() As DataColumn
            Get
                Return Me.columnTotalWords
            End Get
        End Property

        Friend ReadOnly Property WPMColumn() As DataColumn
            Get
                Return Me.columnWPM
            End Get
        End Property

        Public Sub AddSavedSentencePracticeRow(ByVal row As SavedSentencePracticeRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewSavedSentencePracticeRow() As SavedSentencePracticeRow
            Return CType(Me.NewRow, SavedSentencePracticeRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New SavedSentencePracticeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(SavedSentencePracticeRow)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class SavedSentencePracticeRow
        Inherits DataRow

        Private tableSavedSentencePractice As SavedSentencePracticeDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableSavedSentencePractice = CType(Me.Table, SavedSentencePracticeDataTable)
        End Sub

        Public Property PracticeTime() As String
            Get
                Return CType(Me(Me.tableSavedSentencePractice.PracticeTimeColumn), System.String)
            End Get
            Set(ByVal Value As String)
                Me(Me.tableSavedSentencePractice.PracticeTimeColumn) = Value
            End Set
        End Property

        Public Property TotalTime() As String
            Get
                Return CType(Me(Me.tableSavedSentencePractice.TotalTimeColumn), System.String)
            End Get
            Set(ByVal Value As String)
                Me(Me.tableSavedSentencePractice.TotalTimeColumn) = Value
            End Set
        End Property

        Public Property TotalWordsCorrect() As Integer
            Get
                Return CType(Me(Me.tableSavedSentencePractice.TotalWordsCorrectColumn), System.Int32)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableSavedSentencePractice.TotalWordsCorrectColumn) = Value
            End Set
        End Property

        Public Property TotalWordsIncorrect() As Integer
            Get
                Return CType(Me(Me.tableSavedSentencePractice.TotalWordsIncorrectColumn), System.Int32)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableSavedSentencePractice.TotalWordsIncorrectColumn) = Value
            End Set
        End Property

        Public Property TotalWords() As Integer
            Get
                Return CType(Me(Me.tableSavedSentencePractice.TotalWordsColumn), System.Int32)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableSavedSentencePractice.TotalWordsColumn) = Value
            End Set
        End Property

        Public Property WPM() As Integer
            Get
                Return CType(Me(Me.tableSavedSentencePractice.WPMColumn), System.Int32)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableSavedSentencePractice.WPMColumn) = Value
            End Set
        End Property

    End Class

End Class
