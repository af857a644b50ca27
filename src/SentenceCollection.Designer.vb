''' <summary>
''' A typed dataset of one table, SentenceCollection (Sentence): the sentences offered by the sentence
''' lesson (Sentences\SentenceCollection.xml).
''' </summary>
<Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.ToolboxItem(True)> _
Public Class SentenceCollection
    Inherits DataSet

    Private tableSentenceCollection As SentenceCollectionDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "SentenceCollection"
        Me.Namespace = "http://tempuri.org/SentenceCollection.xsd"
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.tableSentenceCollection = New SentenceCollectionDataTable()
        MyBase.Tables.Add(Me.tableSentenceCollection)
    End Sub

    Public ReadOnly Property Sentences() As SentenceCollectionDataTable
        Get
            Return Me.tableSentenceCollection
        End Get
    End Property

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class SentenceCollectionDataTable
        Inherits DataTable

        Friend Sub New()
            MyBase.New("SentenceCollection")
            MyBase.Columns.Add("Sentence", GetType(System.String))
        End Sub

    End Class

End Class
