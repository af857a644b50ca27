<Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.ToolboxItem(True)> _
Public Class SavedResults
    Inherits DataSet

    Private tableProfile As ProfileDataTable
    Private tablePractice As PracticeDataTable
    Private tableCharacterEntries As CharacterEntriesDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "SavedResults"
        Me.Namespace = "http://tempuri.org/SavedResults.xsd"
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.tableProfile = New ProfileDataTable()
        Me.tablePractice = New PracticeDataTable()
        Me.tableCharacterEntries = New CharacterEntriesDataTable()
        MyBase.Tables.Add(Me.tableProfile)
        MyBase.Tables.Add(Me.tablePractice)
        MyBase.Tables.Add(Me.tableCharacterEntries)
        ' Nested relations over hidden auto-numbered keys, as the generator makes them for nested elements.
        AddNested("Profile_Practice", Me.tableProfile, Me.tablePractice, "Profile_Id")
        AddNested("Practice_CharacterEntries", Me.tablePractice, Me.tableCharacterEntries, "Practice_Id")
    End Sub

    Private Sub AddNested(ByVal name As String, ByVal parent As DataTable, ByVal child As DataTable, ByVal key As String)
        Dim pk As DataColumn = parent.Columns.Add(key, GetType(System.Int32))
        pk.AutoIncrement = True
        pk.AllowDBNull = False
        pk.ColumnMapping = MappingType.Hidden
        Dim fk As DataColumn = child.Columns.Add(key, GetType(System.Int32))
        fk.ColumnMapping = MappingType.Hidden
        Me.Relations.Add(name, pk, fk).Nested = True
    End Sub

    Public ReadOnly Property Profile() As ProfileDataTable
        Get
            Return Me.tableProfile
        End Get
    End Property

    Public ReadOnly Property Practice() As PracticeDataTable
        Get
            Return Me.tablePractice
        End Get
    End Property

    Public ReadOnly Property CharacterEntries() As CharacterEntriesDataTable
        Get
            Return Me.tableCharacterEntries
        End Get
    End Property

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class ProfileDataTable
        Inherits DataTable

        Friend Sub New()
            MyBase.New("Profile")
            MyBase.Columns.Add("ProfileName", GetType(System.String))
        End Sub

        Public Sub AddProfileRow(ByVal row As ProfileRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewProfileRow() As ProfileRow
            Return CType(Me.NewRow, ProfileRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New ProfileRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(ProfileRow)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class PracticeDataTable
        Inherits DataTable

        Friend Sub New()
            MyBase.New("Practice")
            MyBase.Columns.Add("TotalKeys", GetType(System.Int32))
            MyBase.Columns.Add("TotalTime", GetType(System.String))
            MyBase.Columns.Add("PracticeDateTime", GetType(System.DateTime))
            MyBase.Columns.Add("CorrectCount", GetType(System.Int32))
            MyBase.Columns.Add("IncorrectCount", GetType(System.Int32))
            MyBase.Columns.Add("CorrectPercent", GetType(System.String))
            MyBase.Columns.Add("IncorrectPercent", GetType(System.String))
            MyBase.Columns.Add("Type", GetType(System.String))
            MyBase.Columns.Add("Focus", GetType(System.String))
        End Sub

        Public Sub AddPracticeRow(ByVal row As PracticeRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewPracticeRow() As PracticeRow
            Return CType(Me.NewRow, PracticeRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New PracticeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(PracticeRow)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class CharacterEntriesDataTable
        Inherits DataTable

        Friend Sub New()
            MyBase.New("CharacterEntries")
            MyBase.Columns.Add("EnteredChar", GetType(System.String))
            MyBase.Columns.Add("ExpectedChar", GetType(System.String))
            MyBase.Columns.Add("Result", GetType(System.String))
        End Sub

        Public Sub AddCharacterEntriesRow(ByVal row As CharacterEntriesRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewCharacterEntriesRow() As CharacterEntriesRow
            Return CType(Me.NewRow, CharacterEntriesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New CharacterEntriesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(CharacterEntriesRow)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class ProfileRow
        Inherits DataRow

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property ProfileName() As String
            Get
                Return CType(Me("ProfileName"), System.String)
            End Get
            Set(ByVal Value As String)
                Me("ProfileName") = Value
            End Set
        End Property

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class PracticeRow
        Inherits DataRow

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property TotalKeys() As Integer
            Get
                Return CType(Me("TotalKeys"), System.Int32)
            End Get
            Set(ByVal Value As Integer)
                Me("TotalKeys") = Value
            End Set
        End Property

        Public Property TotalTime() As String
            Get
                Return CType(Me("TotalTime"), System.String)
            End Get
            Set(ByVal Value As String)
                Me("TotalTime") = Value
            End Set
        End Property

        Public Property PracticeDateTime() As Date
            Get
                Return CType(Me("PracticeDateTime"), System.DateTime)
            End Get
            Set(ByVal Value As Date)
                Me("PracticeDateTime") = Value
            End Set
        End Property

        Public Property CorrectCount() As Integer
            Get
                Return CType(Me("CorrectCount"), System.Int32)
            End Get
            Set(ByVal Value As Integer)
                Me("CorrectCount") = Value
            End Set
        End Property

        Public Property IncorrectCount() As Integer
            Get
                Return CType(Me("IncorrectCount"), System.Int32)
            End Get
            Set(ByVal Value As Integer)
                Me("IncorrectCount") = Value
            End Set
        End Property

        Public Property CorrectPercent() As String
            Get
                Return CType(Me("CorrectPercent"), System.String)
            End Get
            Set(ByVal Value As String)
                Me("CorrectPercent") = Value
            End Set
        End Property

        Public Property IncorrectPercent() As String
            Get
                Return CType(Me("IncorrectPercent"), System.String)
            End Get
            Set(ByVal Value As String)
                Me("IncorrectPercent") = Value
            End Set
        End Property

        Public Property Type() As String
            Get
                Return CType(Me("Type"), System.String)
            End Get
            Set(ByVal Value As String)
                Me("Type") = Value
            End Set
        End Property

        Public Property Focus() As String
            Get
                Return CType(Me("Focus"), System.String)
            End Get
            Set(ByVal Value As String)
                Me("Focus") = Value
            End Set
        End Property

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class CharacterEntriesRow
        Inherits DataRow

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property EnteredChar() As String
            Get
                Return CType(Me("EnteredChar"), System.String)
            End Get
            Set(ByVal Value As String)
                Me("EnteredChar") = Value
            End Set
        End Property

        Public Property ExpectedChar() As String
            Get
                Return CType(Me("ExpectedChar"), System.String)
            End Get
            Set(ByVal Value As String)
                Me("ExpectedChar") = Value
            End Set
        End Property

        Public Property Result() As String
            Get
                Return CType(Me("Result"), System.String)
            End Get
            Set(ByVal Value As String)
                Me("Result") = Value
            End Set
        End Property

    End Class

End Class
