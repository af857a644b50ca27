''' <summary>
''' A typed dataset of saved sentence practices (Results\TutorResults_Sentence.xml): Profile > Practice >
''' Sentences > Words, nested through the relations Profile_Practice, Practice_Sentences and
''' Sentences_Words on hidden key columns.
''' </summary>
<Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.ToolboxItem(True)> _
Public Class SaveResults_Sentence
    Inherits DataSet

    Private tableProfile As ProfileDataTable
    Private tablePractice As PracticeDataTable
    Private tableSentences As SentencesDataTable
    Private tableWords As WordsDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "SaveResults_Sentence"
        Me.Namespace = "http://tempuri.org/SaveResults_Sentence.xsd"
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.tableProfile = New ProfileDataTable()
        Me.tablePractice = New PracticeDataTable()
        Me.tableSentences = New SentencesDataTable()
        Me.tableWords = New WordsDataTable()
        MyBase.Tables.Add(Me.tableProfile)
        MyBase.Tables.Add(Me.tablePractice)
        MyBase.Tables.Add(Me.tableSentences)
        MyBase.Tables.Add(Me.tableWords)
        AddRelation("Profile_Practice", Me.tableProfile, Me.tablePractice)
        AddRelation("Practice_Sentences", Me.tablePractice, Me.tableSentences)
        AddRelation("Sentences_Words", Me.tableSentences, Me.tableWords)
    End Sub

    ''' <summary>
    ''' Links the child to the parent through a hidden key column named as the parent table with
    ''' "_Id", and nests the child's elements inside the parent's in the file.
    ''' </summary>
    Private Sub AddRelation(ByVal name As String, ByVal parent As DataTable, ByVal child As DataTable)
        Dim key As String = parent.TableName & "_Id"
        Dim parentKey As DataColumn = parent.Columns.Add(key, GetType(System.Int32))
        parentKey.AutoIncrement = True
        parentKey.AllowDBNull = False
        parentKey.ColumnMapping = MappingType.Hidden
        Dim childKey As DataColumn = child.Columns.Add(key, GetType(System.Int32))
        childKey.ColumnMapping = MappingType.Hidden
        Me.Relations.Add(name, parentKey, childKey).Nested = True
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

    Public ReadOnly Property Sentences() As SentencesDataTable
        Get
            Return Me.tableSentences
        End Get
    End Property

    Public ReadOnly Property Words() As WordsDataTable
        Get
            Return Me.tableWords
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
            MyBase.Columns.Add("TotalTime", GetType(System.String))
            MyBase.Columns.Add("PracticeDateTime", GetType(System.DateTime))
            MyBase.Columns.Add("CorrectWordCount", GetType(System.Int64))
            MyBase.Columns.Add("IncorrectWordCount", GetType(System.Int64))
            MyBase.Columns.Add("WPM", GetType(System.Int64))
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
    Public Class SentencesDataTable
        Inherits DataTable

        Friend Sub New()
            MyBase.New("Sentences")
            MyBase.Columns.Add("EnteredSentence", GetType(System.String))
            MyBase.Columns.Add("ExpectedSentence", GetType(System.String))
            MyBase.Columns.Add("SentenceTime", GetType(System.String))
            MyBase.Columns.Add("TotalSeconds", GetType(System.Double))
        End Sub

        Public Sub AddSentencesRow(ByVal row As SentencesRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewSentencesRow() As SentencesRow
            Return CType(Me.NewRow, SentencesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New SentencesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(SentencesRow)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class WordsDataTable
        Inherits DataTable

        Friend Sub New()
            MyBase.New("Words")
            MyBase.Columns.Add("ExpectedWord", GetType(System.String))
            MyBase.Columns.Add("Correct", GetType(System.Boolean))
        End Sub

        Public Sub AddWordsRow(ByVal row As WordsRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewWordsRow() As WordsRow
            Return CType(Me.NewRow, WordsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New WordsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(WordsRow)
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

        Public Property CorrectWordCount() As Long
            Get
                Return CType(Me("CorrectWordCount"), System.Int64)
            End Get
            Set(ByVal Value As Long)
                Me("CorrectWordCount") = Value
            End Set
        End Property

        Public Property IncorrectWordCount() As Long
            Get
                Return CType(Me("IncorrectWordCount"), System.Int64)
            End Get
            Set(ByVal Value As Long)
                Me("IncorrectWordCount") = Value
            End Set
        End Property

        Public Property WPM() As Long
            Get
                Return CType(Me("WPM"), System.Int64)
            End Get
            Set(ByVal Value As Long)
                Me("WPM") = Value
            End Set
        End Property

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class SentencesRow
        Inherits DataRow

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property EnteredSentence() As String
            Get
                Return CType(Me("EnteredSentence"), System.String)
            End Get
            Set(ByVal Value As String)
                Me("EnteredSentence") = Value
            End Set
        End Property

        Public Property ExpectedSentence() As String
            Get
                Return CType(Me("ExpectedSentence"), System.String)
            End Get
            Set(ByVal Value As String)
                Me("ExpectedSentence") = Value
            End Set
        End Property

        Public Property SentenceTime() As String
            Get
                Return CType(Me("SentenceTime"), System.String)
            End Get
            Set(ByVal Value As String)
                Me("SentenceTime") = Value
            End Set
        End Property

        Public Property TotalSeconds() As Double
            Get
                Return CType(Me("TotalSeconds"), System.Double)
            End Get
            Set(ByVal Value As Double)
                Me("TotalSeconds") = Value
            End Set
        End Property

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class WordsRow
        Inherits DataRow

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property ExpectedWord() As String
            Get
                Return CType(Me("ExpectedWord"), System.String)
            End Get
            Set(ByVal Value As String)
                Me("ExpectedWord") = Value
            End Set
        End Property

        Public Property Correct() As Boolean
            Get
                Return CType(Me("Correct"), System.Boolean)
            End Get
            Set(ByVal Value As Boolean)
                Me("Correct") = Value
            End Set
        End Property

    End Class

End Class
