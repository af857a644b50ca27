<Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.ToolboxItem(True)> _
Public Class UserProfile
    Inherits DataSet

    Private tableUserProfile As UserProfileDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "UserProfile"
        Me.Namespace = "http://tempuri.org/UserProfile.xsd"
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.tableUserProfile = New UserProfileDataTable()
        MyBase.Tables.Add(Me.tableUserProfile)
    End Sub

    Public ReadOnly Property UserProfile() As UserProfileDataTable
        Get
            Return Me.tableUserProfile
        End Get
    End Property

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class UserProfileDataTable
        Inherits DataTable

        Private columnUserName As DataColumn
        Private columnTargetWPM As DataColumn
        Private columnCreatedDate As DataColumn

        Friend Sub New()
            MyBase.New("UserProfile")
            Me.columnUserName = MyBase.Columns.Add("UserName", GetType(System.String))
            Me.columnTargetWPM = MyBase.Columns.Add("TargetWPM", GetType(System.Int32))
            Me.columnCreatedDate = MyBase.Columns.Add("CreatedDate", GetType(System.DateTime))
        End Sub

        Friend ReadOnly Property UserNameColumn() As DataColumn
            Get
                Return Me.columnUserName
            End Get
        End Property

        Friend ReadOnly Property TargetWPMColumn() As DataColumn
            Get
                Return Me.columnTargetWPM
            End Get
        End Property

        Friend ReadOnly Property CreatedDateColumn() As DataColumn
            Get
                Return Me.columnCreatedDate
            End Get
        End Property

        Public Sub AddUserProfileRow(ByVal row As UserProfileRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewUserProfileRow() As UserProfileRow
            Return CType(Me.NewRow, UserProfileRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New UserProfileRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(UserProfileRow)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class UserProfileRow
        Inherits DataRow

        Private tableUserProfile As UserProfileDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableUserProfile = CType(Me.Table, UserProfileDataTable)
        End Sub

        Public Property UserName() As String
            Get
                Return CType(Me(Me.tableUserProfile.UserNameColumn), System.String)
            End Get
            Set(ByVal Value As String)
                Me(Me.tableUserProfile.UserNameColumn) = Value
            End Set
        End Property

        Public Property TargetWPM() As Integer
            Get
                Return CType(Me(Me.tableUserProfile.TargetWPMColumn), System.Int32)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableUserProfile.TargetWPMColumn) = Value
            End Set
        End Property

        Public Property CreatedDate() As Date
            Get
                Return CType(Me(Me.tableUserProfile.CreatedDateColumn), System.DateTime)
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableUserProfile.CreatedDateColumn) = Value
            End Set
        End Property

    End Class

End Class
