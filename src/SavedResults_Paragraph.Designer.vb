''' <summary>
''' The saved paragraph practices (Results\TutorResults_Paragraph.xml): Profile > Practice > Paragraphs >
''' Words, nested in the file through hidden *_Id columns.
''' </summary>
<Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.ToolboxItem(True)> _
Public Class SavedResults_Paragraph
    Inherits DataSet

    Private tableProfile As ProfileDataTable
    Private tablePractice As PracticeDataTable
    Private tableParagraphs As ParagraphsDataTable
    Private tableWords As WordsDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "SavedResults_Paragraph"
        Me.Namespace = "http://tempuri.org/SavedResults_Paragraph.xsd"
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.tableProfile = New ProfileDataTable()
        Me.tablePractice = New PracticeDataTable()
        Me.tableParagraphs = New ParagraphsDataTable()
        Me.tableWords = New WordsDataTable()
        MyBase.Tables.Add(Me.tableProfile)
        MyBase.Tables.Add(Me.tablePractice)
        MyBase.Tables.Add(Me.tableParagraphs)
        MyBase.Tables.Add(Me.tableWords)
        AddNested("Profile_Practice", Me.tableProfile, Me.tablePractice)
        AddNested("Practice_Paragraphs", Me.tablePractice, Me.tableParagraphs)
        AddNested("Paragraphs_Words", Me.tableParagraphs, Me.tableWords)
    End Sub

    ''' <summary>
    ''' Links child to parent through parent's hidden auto-numbered "Parent_Id" column, copied into the child.
    ''' </summary>
    Private Sub AddNested(ByVal name As String, ByVal parent As DataTable, ByVal child As DataTable)
        Dim strId As String = parent.TableName & "_Id"
        If Not parent.Columns.Contains(strId) Then
            With parent.Columns.Add(strId, GetType(System.Int32))
                .AutoIncrement = True
                .ColumnMapping = MappingType.Hidden
            End With
        End If
        child.Columns.Add(strId, GetType(System.Int32)).ColumnMapping = MappingType.Hidden
        Me.Relations.Add(name, parent.Columns(strId), child.Columns(strId), False).Nested = True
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

    Public ReadOnly Property Paragraphs() As ParagraphsDataTable
        Get
            Return Me.tableParagraphs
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

    ''' <summary>
    ''' WPM is text: the lesson stores "N/A" when it has no number to show.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class PracticeDataTable
        Inherits DataTable

        Friend Sub New()
            MyBase.New("Practice")
            MyBase.Columns.Add("TotalTime", GetType(System.String))
            MyBase.Columns.Add("PracticeDateTime", GetType(System.DateTime))
            MyBase.Columns.Add("CorrectWordCount", GetType(System.Int64))
            MyBase.Columns.Add("IncorrectWordCount", GetType(System.Int64))
            MyBase.Columns.Add("WPM", GetType(System.String))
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

        Public Property WPM() As String
            Get
                Return CType(Me("WPM"), System.String)
            End Get
            Set(ByVal Value As String)
                Me("WPM") = Value
            End Set
        End Property

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class ParagraphsDataTable
        Inherits DataTable

        Friend Sub New()
            MyBase.New("Paragraphs")
            MyBase.Columns.Add("EnteredParagraph", GetType(System.String))
            MyBase.Columns.Add("ExpectedParagraph", GetType(System.String))
            MyBase.Columns.Add("ParagraphTime", GetType(System.String))
            MyBase.Columns.Add("ParagraphTotalSeconds", GetType(System.String))
        End Sub

        Public Sub AddParagraphsRow(ByVal row As ParagraphsRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewParagraphsRow() As ParagraphsRow
            Return CType(Me.NewRow, ParagraphsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New ParagraphsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(ParagraphsRow)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class ParagraphsRow
        Inherits DataRow

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property EnteredParagraph() As String
            Get
                Return CType(Me("EnteredParagraph"), System.String)
            End Get
            Set(ByVal Value As String)
                Me("EnteredParagraph") = Value
            End Set
        End Property

        Public Property ExpectedParagraph() As String
            Get
                Return CType(Me("ExpectedParagraph"), System.String)
            End Get
            Set(ByVal Value As String)
                Me("ExpectedParagraph") = Value
            End Set
        End Property

        Public Property ParagraphTime() As String
            Get
                Return CType(Me("ParagraphTime"), System.String)
            End Get
            Set(ByVal Value As String)
                Me("ParagraphTime") = Value
            End Set
        End Property

        Public Property ParagraphTotalSeconds() As String
            Get
                Return CType(Me("ParagraphTotalSeconds"), System.String)
            End Get
            Set(ByVal Value As String)
                Me("ParagraphTotalSeconds") = Value
            End Set
        End Property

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
