Option Strict Off
Option Explicit On

Partial Public Class dstpNetwork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl2634DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl2634Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSerial_Number = New Global.System.Data.DataColumn("Serial Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerial_Number)
            Me._columnIN_OUT_Enable = New Global.System.Data.DataColumn("IN/OUT Enable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIN_OUT_Enable.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIN_OUT_Enable")
            Me._columnIN_OUT_Enable.ExtendedProperties.Add("Generator_UserColumnName", "IN/OUT Enable")
            MyBase.Columns.Add(Me._columnIN_OUT_Enable)
            Me._columnONSite_OffSite_Enable = New Global.System.Data.DataColumn("ONSite/OffSite Enable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnONSite_OffSite_Enable.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnONSite_OffSite_Enable")
            Me._columnONSite_OffSite_Enable.ExtendedProperties.Add("Generator_UserColumnName", "ONSite/OffSite Enable")
            MyBase.Columns.Add(Me._columnONSite_OffSite_Enable)
            Me.columnMessaging_Enable = New Global.System.Data.DataColumn("Messaging Enable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMessaging_Enable)
            Me.columnKeypad_Enable = New Global.System.Data.DataColumn("Keypad Enable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeypad_Enable)
            Me._columnPin___Enable = New Global.System.Data.DataColumn("Pin # Enable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnPin___Enable.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnPin___Enable")
            Me._columnPin___Enable.ExtendedProperties.Add("Generator_UserColumnName", "Pin # Enable")
            MyBase.Columns.Add(Me._columnPin___Enable)
            Me.columnVersion_Number = New Global.System.Data.DataColumn("Version Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersion_Number)
            Me.column2802_SN = New Global.System.Data.DataColumn("2802 SN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column2802_SN.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2802_SN")
            Me.column2802_SN.ExtendedProperties.Add("Generator_UserColumnName", "2802 SN")
            MyBase.Columns.Add(Me.column2802_SN)
            Me.columnPosition = New Global.System.Data.DataColumn("Position", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosition)
            Me.columnLogical_Name = New Global.System.Data.DataColumn("Logical Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogical_Name)
            Me._columnIn_Out_Tracking_Enable = New Global.System.Data.DataColumn("In/Out Tracking Enable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIn_Out_Tracking_Enable.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIn_Out_Tracking_Enable")
            Me._columnIn_Out_Tracking_Enable.ExtendedProperties.Add("Generator_UserColumnName", "In/Out Tracking Enable")
            MyBase.Columns.Add(Me._columnIn_Out_Tracking_Enable)
            Me.columnOnSite_Tracking_Enable = New Global.System.Data.DataColumn("OnSite Tracking Enable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnSite_Tracking_Enable)
            Me.columnDisplay_Hours = New Global.System.Data.DataColumn("Display Hours", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplay_Hours)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSerial_Number}, true))
            Me.columnSerial_Number.AllowDBNull = false
            Me.columnSerial_Number.Unique = true
            Me.columnSerial_Number.MaxLength = 10
            Me.columnVersion_Number.MaxLength = 10
            Me.column2802_SN.MaxLength = 10
            Me.columnLogical_Name.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl2634Row() As tbl2634Row
            Return CType(Me.NewRow,tbl2634Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl2634Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl2634Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl2634RowChangedEvent) Is Nothing) Then
                RaiseEvent tbl2634RowChanged(Me, New tbl2634RowChangeEvent(CType(e.Row,tbl2634Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl2634RowChangingEvent) Is Nothing) Then
                RaiseEvent tbl2634RowChanging(Me, New tbl2634RowChangeEvent(CType(e.Row,tbl2634Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl2634RowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl2634RowDeleted(Me, New tbl2634RowChangeEvent(CType(e.Row,tbl2634Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl2634RowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl2634RowDeleting(Me, New tbl2634RowChangeEvent(CType(e.Row,tbl2634Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl2634Row(ByVal row As tbl2634Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dstpNetwork = New dstpNetwork()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tbl2634DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tbl2700DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl2700Row)
        
        Private columnComputerName As Global.System.Data.DataColumn
        
        Private columnProductNumber As Global.System.Data.DataColumn
        
        Private columnSerialNumber As Global.System.Data.DataColumn
        
        Private columnDateNumber As Global.System.Data.DataColumn
        
        Private columnVersionNumber As Global.System.Data.DataColumn
        
        Private columnClientNumber As Global.System.Data.DataColumn
        
        Private columnEnableIDEntry As Global.System.Data.DataColumn
        
        Private columnEnableiButtonPresenceOnly As Global.System.Data.DataColumn
        
        Private columnEnableInOut As Global.System.Data.DataColumn
        
        Private columnEnableKeypad As Global.System.Data.DataColumn
        
        Private columnEnableMinimize As Global.System.Data.DataColumn
        
        Private columnEnablePINEntry As Global.System.Data.DataColumn
        
        Private columnEnableOnSiteOffSite As Global.System.Data.DataColumn
        
        Private columnEnableOnStartup As Global.System.Data.DataColumn
        
        Private columnHotKey As Global.System.Data.DataColumn
        
        Private columnEnableBiometrics As Global.System.Data.DataColumn
        
        Private columnPassword As Global.System.Data.DataColumn
        
        Private columnEnableMessaging As Global.System.Data.DataColumn
        
        Private columnEnablePassword As Global.System.Data.DataColumn
        
        Private columnEnableViewTransactions As Global.System.Data.DataColumn
        
        Private columnEnableHoursDisplay As Global.System.Data.DataColumn
        
        Private columnFirstName As Global.System.Data.DataColumn
        
        Private columnLastName As Global.System.Data.DataColumn
        
        Private columnCompanyName As Global.System.Data.DataColumn
        
        Private columnRegisterDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl2700"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ComputerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComputerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SerialNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VersionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersionNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClientNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnableIDEntryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableIDEntry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnableiButtonPresenceOnlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableiButtonPresenceOnly
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnableInOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableInOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnableKeypadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableKeypad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnableMinimizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableMinimize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnablePINEntryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnablePINEntry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnableOnSiteOffSiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableOnSiteOffSite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnableOnStartupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableOnStartup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HotKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHotKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnableBiometricsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableBiometrics
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnableMessagingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableMessaging
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnablePasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnablePassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnableViewTransactionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableViewTransactions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnableHoursDisplayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableHoursDisplay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegisterDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegisterDate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl2700Row
            Get
                Return CType(Me.Rows(index),tbl2700Row)
            End Get
        End Property
        
        Public Event tbl2700RowChanging As tbl2700RowChangeEventHandler
        
        Public Event tbl2700RowChanged As tbl2700RowChangeEventHandler
        
        Public Event tbl2700RowDeleting As tbl2700RowChangeEventHandler
        
        Public Event tbl2700RowDeleted As tbl2700RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl2700Row(ByVal row As tbl2700Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl2700Row( _
                    ByVal ComputerName As String,  _
                    ByVal ProductNumber As String,  _
                    ByVal SerialNumber As String,  _
                    ByVal DateNumber As String,  _
                    ByVal VersionNumber As String,  _
                    ByVal ClientNumber As String,  _
                    ByVal EnableIDEntry As Boolean,  _
                    ByVal EnableiButtonPresenceOnly As Boolean,  _
                    ByVal EnableInOut As Boolean,  _
                    ByVal EnableKeypad As Boolean,  _
                    ByVal EnableMinimize As Boolean,  _
                    ByVal EnablePINEntry As Boolean,  _
                    ByVal EnableOnSiteOffSite As Boolean,  _
                    ByVal EnableOnStartup As Boolean,  _
                    ByVal HotKey As Short,  _
                    ByVal EnableBiometrics As Boolean,  _
                    ByVal Password As String,  _
                    ByVal EnableMessaging As Boolean,  _
                    ByVal EnablePassword As Boolean,  _
                    ByVal EnableViewTransactions As Boolean,  _
                    ByVal EnableHoursDisplay As Boolean,  _
                    ByVal FirstName As String,  _
                    ByVal LastName As String,  _
                    ByVal CompanyName As String,  _
                    ByVal RegisterDate As Date) As tbl2700Row
            Dim rowtbl2700Row As tbl2700Row = CType(Me.NewRow,tbl2700Row)
            Dim columnValuesArray() As Object = New Object() {ComputerName, ProductNumber, SerialNumber, DateNumber, VersionNumber, ClientNumber, EnableIDEntry, EnableiButtonPresenceOnly, EnableInOut, EnableKeypad, EnableMinimize, EnablePINEntry, EnableOnSiteOffSite, EnableOnStartup, HotKey, EnableBiometrics, Password, EnableMessaging, EnablePassword, EnableViewTransactions, EnableHoursDisplay, FirstName, LastName, CompanyName, RegisterDate}
            rowtbl2700Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl2700Row)
            Return rowtbl2700Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByComputerName(ByVal ComputerName As String) As tbl2700Row
            Return CType(Me.Rows.Find(New Object() {ComputerName}),tbl2700Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl2700DataTable = CType(MyBase.Clone,tbl2700DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl2700DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnComputerName = MyBase.Columns("ComputerName")
            Me.columnProductNumber = MyBase.Columns("ProductNumber")
            Me.columnSerialNumber = MyBase.Columns("SerialNumber")
            Me.columnDateNumber = MyBase.Columns("DateNumber")
            Me.columnVersionNumber = MyBase.Columns("VersionNumber")
            Me.columnClientNumber = MyBase.Columns("ClientNumber")
            Me.columnEnableIDEntry = MyBase.Columns("EnableIDEntry")
            Me.columnEnableiButtonPresenceOnly = MyBase.Columns("EnableiButtonPresenceOnly")
            Me.columnEnableInOut = MyBase.Columns("EnableInOut")
            Me.columnEnableKeypad = MyBase.Columns("EnableKeypad")
            Me.columnEnableMinimize = MyBase.Columns("EnableMinimize")
            Me.columnEnablePINEntry = MyBase.Columns("EnablePINEntry")
            Me.columnEnableOnSiteOffSite = MyBase.Columns("EnableOnSiteOffSite")
            Me.columnEnableOnStartup = MyBase.Columns("EnableOnStartup")
            Me.columnHotKey = MyBase.Columns("HotKey")
            Me.columnEnableBiometrics = MyBase.Columns("EnableBiometrics")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnEnableMessaging = MyBase.Columns("EnableMessaging")
            Me.columnEnablePassword = MyBase.Columns("EnablePassword")
            Me.columnEnableViewTransactions = MyBase.Columns("EnableViewTransactions")
            Me.columnEnableHoursDisplay = MyBase.Columns("EnableHoursDisplay")
            Me.columnFirstName = MyBase.Columns("FirstName")
            Me.columnLastName = MyBase.Columns("LastName")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnRegisterDate = MyBase.Columns("RegisterDate")
        End Sub
        
    End Class
    
End Class
