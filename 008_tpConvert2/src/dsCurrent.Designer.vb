Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsCurrent"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsCurrent
    Inherits dsTPDataSet
    
    Private tabletblAccessUsers As tblAccessUsersDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "dsCurrent"
        Me.Namespace = "http://tempuri.org/dsCurrent.xsd"
        Me.tabletblAccessUsers = New tblAccessUsersDataTable()
        MyBase.Tables.Add(Me.tabletblAccessUsers)
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblAccessUsers() As tblAccessUsersDataTable
        Get
            Return Me.tabletblAccessUsers
        End Get
    End Property
    
    Public Delegate Sub tblAccessUsersRowChangeEventHandler(ByVal sender As Object, ByVal e As tblAccessUsersRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tblAccessUsersDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblAccessUsersRow)
        
        Private columnidxAccessUser As Global.System.Data.DataColumn
        
        Private columnLoginName As Global.System.Data.DataColumn
        
        Private columnPassword As Global.System.Data.DataColumn
        
        Private columnNameFirst As Global.System.Data.DataColumn
        
        Private columnNameLast As Global.System.Data.DataColumn
        
        Private columnAdminRights As Global.System.Data.DataColumn
        
        Private columnAccessHardware As Global.System.Data.DataColumn
        
        Private columnAccessCompany As Global.System.Data.DataColumn
        
        Private columnAccessDepartment As Global.System.Data.DataColumn
        
        Private columnAccessShift As Global.System.Data.DataColumn
        
        Private columnAccessLocation As Global.System.Data.DataColumn
        
        Private columnSortPriority As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblAccessUsers"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idxAccessUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidxAccessUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoginNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoginName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameFirstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameFirst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameLastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameLast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdminRightsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdminRights
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AccessHardwareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccessHardware
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AccessCompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccessCompany
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AccessDepartmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccessDepartment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AccessShiftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccessShift
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AccessLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccessLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SortPriorityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortPriority
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblAccessUsersRow
            Get
                Return CType(Me.Rows(index),tblAccessUsersRow)
            End Get
        End Property
        
        Public Event tblAccessUsersRowChanging As tblAccessUsersRowChangeEventHandler
        
        Public Event tblAccessUsersRowChanged As tblAccessUsersRowChangeEventHandler
        
        Public Event tblAccessUsersRowDeleting As tblAccessUsersRowChangeEventHandler
        
        Public Event tblAccessUsersRowDeleted As tblAccessUsersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblAccessUsersRow(ByVal row As tblAccessUsersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblAccessUsersRow() As tblAccessUsersRow
            Return CType(Me.NewRow,tblAccessUsersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidxAccessUser(ByVal idxAccessUser As Double) As tblAccessUsersRow
            Return CType(Me.Rows.Find(New Object() {idxAccessUser}),tblAccessUsersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblAccessUsersDataTable = CType(MyBase.Clone,tblAccessUsersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblAccessUsersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidxAccessUser = MyBase.Columns("idxAccessUser")
            Me.columnLoginName = MyBase.Columns("LoginName")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnNameFirst = MyBase.Columns("NameFirst")
            Me.columnNameLast = MyBase.Columns("NameLast")
            Me.columnAdminRights = MyBase.Columns("AdminRights")
            Me.columnAccessHardware = MyBase.Columns("AccessHardware")
            Me.columnAccessCompany = MyBase.Columns("AccessCompany")
            Me.columnAccessDepartment = MyBase.Columns("AccessDepartment")
            Me.columnAccessShift = MyBase.Columns("AccessShift")
            Me.columnAccessLocation = MyBase.Columns("AccessLocation")
            Me.columnSortPriority = MyBase.Columns("SortPriority")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidxAccessUser = New Global.System.Data.DataColumn("idxAccessUser", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxAccessUser)
            Me.columnLoginName = New Global.System.Data.DataColumn("LoginName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoginName)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnNameFirst = New Global.System.Data.DataColumn("NameFirst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameFirst)
            Me.columnNameLast = New Global.System.Data.DataColumn("NameLast", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameLast)
            Me.columnAdminRights = New Global.System.Data.DataColumn("AdminRights", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdminRights)
            Me.columnAccessHardware = New Global.System.Data.DataColumn("AccessHardware", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessHardware)
            Me.columnAccessCompany = New Global.System.Data.DataColumn("AccessCompany", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessCompany)
            Me.columnAccessDepartment = New Global.System.Data.DataColumn("AccessDepartment", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessDepartment)
            Me.columnAccessShift = New Global.System.Data.DataColumn("AccessShift", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessShift)
            Me.columnAccessLocation = New Global.System.Data.DataColumn("AccessLocation", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessLocation)
            Me.columnSortPriority = New Global.System.Data.DataColumn("SortPriority", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortPriority)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidxAccessUser}, true))
            Me.columnidxAccessUser.AllowDBNull = false
            Me.columnidxAccessUser.Unique = true
            Me.columnLoginName.MaxLength = 50
            Me.columnPassword.MaxLength = 50
            Me.columnNameFirst.MaxLength = 50
            Me.columnNameLast.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblAccessUsersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblAccessUsersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblAccessUsersRowChangedEvent) Is Nothing) Then
                RaiseEvent tblAccessUsersRowChanged(Me, New tblAccessUsersRowChangeEvent(CType(e.Row,tblAccessUsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblAccessUsersRowChangingEvent) Is Nothing) Then
                RaiseEvent tblAccessUsersRowChanging(Me, New tblAccessUsersRowChangeEvent(CType(e.Row,tblAccessUsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblAccessUsersRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblAccessUsersRowDeleted(Me, New tblAccessUsersRowChangeEvent(CType(e.Row,tblAccessUsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblAccessUsersRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblAccessUsersRowDeleting(Me, New tblAccessUsersRowChangeEvent(CType(e.Row,tblAccessUsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblAccessUsersRow(ByVal row As tblAccessUsersRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblAccessUsersRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblAccessUsers As tblAccessUsersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblAccessUsers = CType(Me.Table,tblAccessUsersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idxAccessUser() As Double
            Get
                Return CType(Me(Me.tabletblAccessUsers.idxAccessUserColumn),Double)
            End Get
            Set
                Me(Me.tabletblAccessUsers.idxAccessUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoginName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAccessUsers.LoginNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoginName' in table 'tblAccessUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAccessUsers.LoginNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Password() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAccessUsers.PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password' in table 'tblAccessUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAccessUsers.PasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NameFirst() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAccessUsers.NameFirstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameFirst' in table 'tblAccessUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAccessUsers.NameFirstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NameLast() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAccessUsers.NameLastColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameLast' in table 'tblAccessUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAccessUsers.NameLastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdminRights() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblAccessUsers.AdminRightsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdminRights' in table 'tblAccessUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAccessUsers.AdminRightsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AccessHardware() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblAccessUsers.AccessHardwareColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccessHardware' in table 'tblAccessUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAccessUsers.AccessHardwareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AccessCompany() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblAccessUsers.AccessCompanyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccessCompany' in table 'tblAccessUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAccessUsers.AccessCompanyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AccessDepartment() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblAccessUsers.AccessDepartmentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccessDepartment' in table 'tblAccessUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAccessUsers.AccessDepartmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AccessShift() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblAccessUsers.AccessShiftColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccessShift' in table 'tblAccessUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAccessUsers.AccessShiftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AccessLocation() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblAccessUsers.AccessLocationColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccessLocation' in table 'tblAccessUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAccessUsers.AccessLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SortPriority() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblAccessUsers.SortPriorityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SortPriority' in table 'tblAccessUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAccessUsers.SortPriorityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoginNameNull() As Boolean
            Return Me.IsNull(Me.tabletblAccessUsers.LoginNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoginNameNull()
            Me(Me.tabletblAccessUsers.LoginNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPasswordNull() As Boolean
            Return Me.IsNull(Me.tabletblAccessUsers.PasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPasswordNull()
            Me(Me.tabletblAccessUsers.PasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameFirstNull() As Boolean
            Return Me.IsNull(Me.tabletblAccessUsers.NameFirstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameFirstNull()
            Me(Me.tabletblAccessUsers.NameFirstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameLastNull() As Boolean
            Return Me.IsNull(Me.tabletblAccessUsers.NameLastColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameLastNull()
            Me(Me.tabletblAccessUsers.NameLastColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdminRightsNull() As Boolean
            Return Me.IsNull(Me.tabletblAccessUsers.AdminRightsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdminRightsNull()
            Me(Me.tabletblAccessUsers.AdminRightsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccessHardwareNull() As Boolean
            Return Me.IsNull(Me.tabletblAccessUsers.AccessHardwareColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccessHardwareNull()
            Me(Me.tabletblAccessUsers.AccessHardwareColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccessCompanyNull() As Boolean
            Return Me.IsNull(Me.tabletblAccessUsers.AccessCompanyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccessCompanyNull()
            Me(Me.tabletblAccessUsers.AccessCompanyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccessDepartmentNull() As Boolean
            Return Me.IsNull(Me.tabletblAccessUsers.AccessDepartmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccessDepartmentNull()
            Me(Me.tabletblAccessUsers.AccessDepartmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccessShiftNull() As Boolean
            Return Me.IsNull(Me.tabletblAccessUsers.AccessShiftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccessShiftNull()
            Me(Me.tabletblAccessUsers.AccessShiftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccessLocationNull() As Boolean
            Return Me.IsNull(Me.tabletblAccessUsers.AccessLocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccessLocationNull()
            Me(Me.tabletblAccessUsers.AccessLocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSortPriorityNull() As Boolean
            Return Me.IsNull(Me.tabletblAccessUsers.SortPriorityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSortPriorityNull()
            Me(Me.tabletblAccessUsers.SortPriorityColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblAccessUsersRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblAccessUsersRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblAccessUsersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblAccessUsersRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
