<Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.ToolboxItem(True)> _
Public Class SavedParagraphPracticeDisplay
    Inherits DataSet

    Private tableSavedParagraphPracticeDisplay As SavedParagraphPracticeDisplayDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "SavedParagraphPracticeDisplay"
        Me.Namespace = "http://tempuri.org/SavedParagraphPracticeDisplay.xsd"
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.tableSavedParagraphPracticeDisplay = New SavedParagraphPracticeDisplayDataTable()
        MyBase.Tables.Add(Me.tableSavedParagraphPracticeDisplay)
    End Sub

    Public ReadOnly Property SavedParagraphPracticeDisplay() As SavedParagraphPracticeDisplayDataTable
        Get
            Return Me.tableSavedParagraphPracticeDisplay
        End Get
    End Property

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class SavedParagraphPracticeDisplayDataTable
        Inherits DataTable

        Private columnPracticeTime As DataColumn
        Private columnTotalTime As DataColumn
        Private columnTotalWordsCorrect As DataColumn
        Private columnTotalWordsIncorrect As DataColumn
        Private columnTotalWords As DataColumn
        Private columnWPM As DataColumn

        Friend Sub New()
            MyBase.New("SavedParagraphPracticeDisplay")
            Me.columnPracticeTime = MyBase.Columns.Add("PracticeTime", GetType(System.String))
            Me.columnTotalTime = MyBase.Columns.Add("TotalTime", GetType(System.String))
            Me.columnTotalWordsCorrect = MyBase.Columns.Add("TotalWordsCorrect", GetType(System.Int32))
            Me.columnTotalWordsIncorrect = MyBase.Columns.Add("TotalWordsIncorrect", GetType(System.Int32))
            Me.columnTotalWords = MyBase.Columns.Add("TotalWords", GetType(System.Int32))
            Me.columnWPM = MyBase.Columns.Add("WPM", GetType(System.String))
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

        Public Sub AddSavedParagraphPracticeDisplayRow(ByVal row As SavedParagraphPracticeDisplayRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewSavedParagraphPracticeDisplayRow() As SavedParagraphPracticeDisplayRow
            Return CType(Me.NewRow, SavedParagraphPracticeDisplayRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New SavedParagraphPracticeDisplayRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(SavedParagraphPracticeDisplayRow)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class SavedParagraphPracticeDisplayRow
        Inherits DataRow

        Private tableSavedParagraphPracticeDisplay As SavedParagraphPracticeDisplayDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableSavedParagraphPracticeDisplay = CType(Me.Table, SavedParagraphPracticeDisplayDataTable)
        End Sub

        Public Property PracticeTime() As String
            Get
                Return CType(Me(Me.tableSavedParagraphPracticeDisplay.PracticeTimeColumn), System.String)
            End Get
            Set(ByVal Value As String)
                Me(Me.tableSavedParagraphPracticeDisplay.PracticeTimeColumn) = Value
            End Set
        End Property

        Public Property TotalTime() As String
            Get
                Return CType(Me(Me.tableSavedParagraphPracticeDisplay.TotalTimeColumn), System.String)
            End Get
            Set(ByVal Value As String)
                Me(Me.tableSavedParagraphPracticeDisplay.TotalTimeColumn) = Value
            End Set
        End Property

        Public Property TotalWordsCorrect() As Integer
            Get
                Return CType(Me(Me.tableSavedParagraphPracticeDisplay.TotalWordsCorrectColumn), System.Int32)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableSavedParagraphPracticeDisplay.TotalWordsCorrectColumn) = Value
            End Set
        End Property

        Public Property TotalWordsIncorrect() As Integer
            Get
                Return CType(Me(Me.tableSavedParagraphPracticeDisplay.TotalWordsIncorrectColumn), System.Int32)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableSavedParagraphPracticeDisplay.TotalWordsIncorrectColumn) = Value
            End Set
        End Property

        Public Property TotalWords() As Integer
            Get
                Return CType(Me(Me.tableSavedParagraphPracticeDisplay.TotalWordsColumn), System.Int32)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableSavedParagraphPracticeDisplay.TotalWordsColumn) = Value
            End Set
        End Property

        Public Property WPM() As String
            Get
                Return CType(Me(Me.tableSavedParagraphPracticeDisplay.WPMColumn), System.String)
            End Get
            Set(ByVal Value As String)
                Me(Me.tableSavedParagraphPracticeDisplay.WPMColumn) = Value
            End Set
        End Property

    End Class

End Class
