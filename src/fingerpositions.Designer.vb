<Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.ToolboxItem(True)> _
Public Class FingerPositions
    Inherits DataSet

    Private tableFingerPositions As FingerPositionsDataTable

    '''<summary>
    ''' Default Constructor. To modify dataset initialization code modify InitClass
    '''</summary>
    Public Sub New()
        MyBase.New()

        InitClass()

        Dim schemaChangedDelegate As System.ComponentModel.CollectionChangeEventHandler
        schemaChangedDelegate = New System.ComponentModel.CollectionChangeEventHandler(AddressOf SchemaChanged)

        ' Attach a handler for the Tables CollectionChanged event
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedDelegate

        ' Attach a handler for the Relations CollectionChanged event
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedDelegate
    End Sub

    '''<summary>
    ''' Constructor for serialization
    '''</summary>
    Protected Sub New( _
                      ByVal info As System.Runtime.Serialization.SerializationInfo, _
                      ByVal context As System.Runtime.Serialization.StreamingContext)

        MyBase.New()

        ' Either initialize a new DataSet from schema or manually, if the schema is
        ' not present.
        Dim schema As String
        schema = CStr(info.GetValue("XmlSchema", GetType(String)))
        If (Not (schema Is Nothing)) Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(schema)))

            ' Add all tables from the schema-based dataset to this strongly typed dataset
            If (Not (ds.Tables("FingerPositions")) Is Nothing) Then
                MyBase.Tables.Add(New FingerPositionsDataTable(ds.Tables("FingerPositions")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If

        Me.GetSerializationData(info, context)

        Dim schemaChangedDelegate As System.ComponentModel.CollectionChangeEventHandler
        schemaChangedDelegate = New System.ComponentModel.CollectionChangeEventHandler(AddressOf SchemaChanged)

        ' Attach a handler for the Tables CollectionChanged event
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedDelegate

        ' Attach a handler for the Relations CollectionChanged event
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedDelegate
    End Sub

    <System.ComponentModel.Browsable(False), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property FingerPositions() As FingerPositionsDataTable
        Get
            Return Me.tableFingerPositions
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim cln As FingerPositions = CType(MyBase.Clone, FingerPositions)
        cln.InitVars()
        Return cln
    End Function

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        Me.Reset()
        Dim ds As New DataSet()
        ds.ReadXml(reader)
        If (Not (ds.Tables("FingerPositions")) Is Nothing) Then
            MyBase.Tables.Add(New FingerPositionsDataTable(ds.Tables("FingerPositions")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        InitVars()
    End Sub

    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As New System.IO.MemoryStream()
        WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function

    Friend Sub InitVars()
        Me.tableFingerPositions = CType(Me.Tables("FingerPositions"), FingerPositionsDataTable)
        If (Not (Me.tableFingerPositions) Is Nothing) Then
            Me.tableFingerPositions.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "FingerPositions"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/FingerPositions.xsd"
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.CaseSensitive = False
        Me.EnforceConstraints = True

        Me.tableFingerPositions = New FingerPositionsDataTable()
        MyBase.Tables.Add(Me.tableFingerPositions)
    End Sub

    Private Function ShouldSerializeFingerPositions() As Boolean
        Return False
    End Function

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            InitVars()
        End If
    End Sub

    Public Delegate Sub FingerPositionsRowChangeEventHandler(ByVal sender As Object, ByVal e As FingerPositionsRowChangeEvent)

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class FingerPositionsDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Private columnKey As DataColumn

        Private columnFinger As DataColumn

        Friend Sub New()
            MyBase.New("FingerPositions")
            Me.InitClass()
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                MyBase.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                MyBase.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                MyBase.Namespace = table.Namespace
            End If
            MyBase.Prefix = table.Prefix
            MyBase.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property KeyColumn() As DataColumn
            Get
                Return Me.columnKey
            End Get
        End Property

        Friend ReadOnly Property FingerColumn() As DataColumn
            Get
                Return Me.columnFinger
            End Get
        End Property

        Public Event FingerPositionsRowChanged As FingerPositionsRowChangeEventHandler

        Public Event FingerPositionsRowDeleting As FingerPositionsRowChangeEventHandler

        Public Event FingerPositionsRowDeleted As FingerPositionsRowChangeEventHandler

        Public Event FingerPositionsRowChanging As FingerPositionsRowChangeEventHandler

        Public Default ReadOnly Property Item(ByVal index As Integer) As FingerPositionsRow
            Get
                Return CType(Me.Rows(index), FingerPositionsRow)
            End Get
        End Property

        Public Overloads Sub AddFingerPositionsRow(ByVal row As FingerPositionsRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddFingerPositionsRow(ByVal Key As String, ByVal Finger As String) As FingerPositionsRow
            Dim rowFingerPositionsRow As FingerPositionsRow
            rowFingerPositionsRow = CType(Me.NewRow, FingerPositionsRow)
            rowFingerPositionsRow.ItemArray = New Object() {Key, Finger}
            Me.Rows.Add(rowFingerPositionsRow)
            Return rowFingerPositionsRow
        End Function

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As FingerPositionsDataTable = CType(MyBase.Clone, FingerPositionsDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New FingerPositionsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnKey = MyBase.Columns("Key")
            Me.columnFinger = MyBase.Columns("Finger")
        End Sub

        Private Sub InitClass()
            Me.columnKey = New DataColumn("Key", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKey)
            Me.columnFinger = New DataColumn("Finger", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinger)
            Me.columnKey.AllowDBNull = False
            Me.columnFinger.AllowDBNull = False
        End Sub

        Public Function NewFingerPositionsRow() As FingerPositionsRow
            Return CType(Me.NewRow, FingerPositionsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New FingerPositionsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(FingerPositionsRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FingerPositionsRowChanged(Me, New FingerPositionsRowChangeEvent(CType(e.Row, FingerPositionsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FingerPositionsRowChanging(Me, New FingerPositionsRowChangeEvent(CType(e.Row, FingerPositionsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FingerPositionsRowDeleted(Me, New FingerPositionsRowChangeEvent(CType(e.Row, FingerPositionsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FingerPositionsRowDeleting(Me, New FingerPositionsRowChangeEvent(CType(e.Row, FingerPositionsRow), e.Action))
        End Sub

        Public Sub RemoveFingerPositionsRow(ByVal row As FingerPositionsRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class FingerPositionsRow
        Inherits DataRow

        Private tableFingerPositions As FingerPositionsDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableFingerPositions = CType(Me.Table, FingerPositionsDataTable)
        End Sub

        Public Property Key() As String
            Get
                Return CType(Me(Me.tableFingerPositions.KeyColumn), System.String)
            End Get
            Set(ByVal Value As String)
                Me(Me.tableFingerPositions.KeyColumn) = Value
            End Set
        End Property

        Public Property Finger() As String
            Get
                Return CType(Me(Me.tableFingerPositions.FingerColumn), System.String)
            End Get
            Set(ByVal Value As String)
                Me(Me.tableFingerPositions.FingerColumn) = Value
            End Set
        End Property

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class FingerPositionsRowChangeEvent
        Inherits EventArgs

        Private eventRow As FingerPositionsRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As FingerPositionsRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As FingerPositionsRow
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
