<Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.ToolboxItem(True)> _
Public Class CharacterResults
    Inherits DataSet

    Private tableCharacterResults As CharacterResultsDataTable

    Public Sub New()
        MyBase.New()
        InitClass()
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler
        schemaChangedHandler = New System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler
    End Sub

    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not strSchema Is Nothing Then
            Dim ds As New DataSet
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not ds.Tables("CharacterResults") Is Nothing Then
                Me.Tables.Add(New CharacterResultsDataTable(ds.Tables("CharacterResults")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If

        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler
        schemaChangedHandler = New System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <System.ComponentModel.DesignerSerializationVisibility( _
        System.ComponentModel.DesignerSerializationVisibility.Content), _
         System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property CharacterResults() As CharacterResultsDataTable
        Get
            Return Me.tableCharacterResults
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim cln As CharacterResults = CType(MyBase.Clone, CharacterResults)
        cln.InitVars()
        Return cln
    End Function

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Xml.XmlReader)
        Me.Reset()
        Dim ds As New DataSet
        ds.ReadXml(reader)
        If Not ds.Tables("CharacterResults") Is Nothing Then
            Me.Tables.Add(New CharacterResultsDataTable(ds.Tables("CharacterResults")))
        End If

        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        Me.Merge(ds, False, MissingSchemaAction.Add)
        Me.InitVars()
    End Sub

    Protected Overrides Function GetSchemaSerializable() As Xml.Schema.XmlSchema
        Dim stream As New System.IO.MemoryStream()
        Me.WriteXmlSchema(New Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Xml.Schema.XmlSchema.Read(New Xml.XmlTextReader(stream), Nothing)
    End Function

    Friend Sub InitVars()
        Me.tableCharacterResults = CType(Me.Tables("CharacterResults"), CharacterResultsDataTable)
        If Not Me.tableCharacterResults Is Nothing Then
            Me.tableCharacterResults.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "CharacterResults"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CharacterResults.xsd"
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.CaseSensitive = False
        Me.EnforceConstraints = True

        Me.tableCharacterResults = New CharacterResultsDataTable
        Me.Tables.Add(Me.tableCharacterResults)
    End Sub

    Private Function ShouldSerializeCharacterResults() As Boolean
        Return False
    End Function

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If e.Action = System.ComponentModel.CollectionChangeAction.Remove Then
            Me.InitVars()
        End If
    End Sub

    Public Delegate Sub CharacterResultsRowChangeEventHandler(ByVal sender As Object, ByVal e As CharacterResultsRowChangeEvent)

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class CharacterResultsDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Public Event CharacterResultsRowChanged As CharacterResultsRowChangeEventHandler

        Public Event CharacterResultsRowChanging As CharacterResultsRowChangeEventHandler

        Public Event CharacterResultsRowDeleted As CharacterResultsRowChangeEventHandler

        Public Event CharacterResultsRowDeleting As CharacterResultsRowChangeEventHandler

        Private columnEnteredCharacter As DataColumn

        Private columnExpectedCharacter As DataColumn

        Private columnResult As DataColumn

        Friend Sub New()
            MyBase.New("CharacterResults")
            Me.InitClass()
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property EnteredCharacterColumn() As DataColumn
            Get
                Return Me.columnEnteredCharacter
            End Get
        End Property

        Friend ReadOnly Property ExpectedCharacterColumn() As DataColumn
            Get
                Return Me.columnExpectedCharacter
            End Get
        End Property

        Friend ReadOnly Property ResultColumn() As DataColumn
            Get
                Return Me.columnResult
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As CharacterResultsRow
            Get
                Return CType(Me.Rows(index), CharacterResultsRow)
            End Get
        End Property

        Public Overloads Sub AddCharacterResultsRow(ByVal row As CharacterResultsRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddCharacterResultsRow(ByVal EnteredCharacter As String, ByVal ExpectedCharacter As String, ByVal Result As Boolean) As CharacterResultsRow
            Dim rowCharacterResultsRow As CharacterResultsRow = CType(Me.NewRow, CharacterResultsRow)
            With rowCharacterResultsRow
                .ItemArray = New Object() {EnteredCharacter, ExpectedCharacter, Result}
            End With
            Me.Rows.Add(rowCharacterResultsRow)
            Return rowCharacterResultsRow
        End Function

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As CharacterResultsDataTable = CType(MyBase.Clone, CharacterResultsDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New CharacterResultsDataTable
        End Function

        Friend Sub InitVars()
            Me.columnEnteredCharacter = Me.Columns("EnteredCharacter")
            Me.columnExpectedCharacter = Me.Columns("ExpectedCharacter")
            Me.columnResult = Me.Columns("Result")
        End Sub

        Private Sub InitClass()
            Me.columnEnteredCharacter = New DataColumn("EnteredCharacter", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEnteredCharacter)
            Me.columnExpectedCharacter = New DataColumn("ExpectedCharacter", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnExpectedCharacter)
            Me.columnResult = New DataColumn("Result", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnResult)
            Me.columnEnteredCharacter.AllowDBNull = False
            Me.columnExpectedCharacter.AllowDBNull = False
            Me.columnResult.AllowDBNull = False
        End Sub

        Public Function NewCharacterResultsRow() As CharacterResultsRow
            Return CType(Me.NewRow, CharacterResultsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New CharacterResultsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(CharacterResultsRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CharacterResultsRowChanged(Me, New CharacterResultsRowChangeEvent(CType(e.Row, CharacterResultsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CharacterResultsRowChanging(Me, New CharacterResultsRowChangeEvent(CType(e.Row, CharacterResultsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CharacterResultsRowDeleted(Me, New CharacterResultsRowChangeEvent(CType(e.Row, CharacterResultsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CharacterResultsRowDeleting(Me, New CharacterResultsRowChangeEvent(CType(e.Row, CharacterResultsRow), e.Action))
        End Sub

        Public Sub RemoveCharacterResultsRow(ByVal row As CharacterResultsRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class CharacterResultsRow
        Inherits DataRow

        Private tableCharacterResults As CharacterResultsDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableCharacterResults = CType(Me.Table, CharacterResultsDataTable)
        End Sub

        Public Property EnteredCharacter() As String
            Get
                Return CType(Me(Me.tableCharacterResults.EnteredCharacterColumn), String)
            End Get
            Set(ByVal Value As String)
                Me(Me.tableCharacterResults.EnteredCharacterColumn) = Value
            End Set
        End Property

        Public Property ExpectedCharacter() As String
            Get
                Return CType(Me(Me.tableCharacterResults.ExpectedCharacterColumn), String)
            End Get
            Set(ByVal Value As String)
                Me(Me.tableCharacterResults.ExpectedCharacterColumn) = Value
            End Set
        End Property

        Public Property Result() As Boolean
            Get
                Return CType(Me(Me.tableCharacterResults.ResultColumn), Boolean)
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableCharacterResults.ResultColumn) = Value
            End Set
        End Property

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class CharacterResultsRowChangeEvent
        Inherits EventArgs

        Private eventRow As CharacterResultsRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As CharacterResultsRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CharacterResultsRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property

    End Class

End Class
