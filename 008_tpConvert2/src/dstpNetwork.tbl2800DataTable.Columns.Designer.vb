Option Strict Off
Option Explicit On

Partial Public Class dstpNetwork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl2700DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl2700Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnComputerName = New Global.System.Data.DataColumn("ComputerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComputerName)
            Me.columnProductNumber = New Global.System.Data.DataColumn("ProductNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductNumber)
            Me.columnSerialNumber = New Global.System.Data.DataColumn("SerialNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialNumber)
            Me.columnDateNumber = New Global.System.Data.DataColumn("DateNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateNumber)
            Me.columnVersionNumber = New Global.System.Data.DataColumn("VersionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersionNumber)
            Me.columnClientNumber = New Global.System.Data.DataColumn("ClientNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientNumber)
            Me.columnEnableIDEntry = New Global.System.Data.DataColumn("EnableIDEntry", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableIDEntry)
            Me.columnEnableiButtonPresenceOnly = New Global.System.Data.DataColumn("EnableiButtonPresenceOnly", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableiButtonPresenceOnly)
            Me.columnEnableInOut = New Global.System.Data.DataColumn("EnableInOut", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableInOut)
            Me.columnEnableKeypad = New Global.System.Data.DataColumn("EnableKeypad", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableKeypad)
            Me.columnEnableMinimize = New Global.System.Data.DataColumn("EnableMinimize", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableMinimize)
            Me.columnEnablePINEntry = New Global.System.Data.DataColumn("EnablePINEntry", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnablePINEntry)
            Me.columnEnableOnSiteOffSite = New Global.System.Data.DataColumn("EnableOnSiteOffSite", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableOnSiteOffSite)
            Me.columnEnableOnStartup = New Global.System.Data.DataColumn("EnableOnStartup", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableOnStartup)
            Me.columnHotKey = New Global.System.Data.DataColumn("HotKey", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHotKey)
            Me.columnEnableBiometrics = New Global.System.Data.DataColumn("EnableBiometrics", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableBiometrics)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnEnableMessaging = New Global.System.Data.DataColumn("EnableMessaging", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableMessaging)
            Me.columnEnablePassword = New Global.System.Data.DataColumn("EnablePassword", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnablePassword)
            Me.columnEnableViewTransactions = New Global.System.Data.DataColumn("EnableViewTransactions", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableViewTransactions)
            Me.columnEnableHoursDisplay = New Global.System.Data.DataColumn("EnableHoursDisplay", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnableHoursDisplay)
            Me.columnFirstName = New Global.System.Data.DataColumn("FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstName)
            Me.columnLastName = New Global.System.Data.DataColumn("LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastName)
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnRegisterDate = New Global.System.Data.DataColumn("RegisterDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegisterDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnComputerName}, true))
            Me.columnComputerName.AllowDBNull = false
            Me.columnComputerName.Unique = true
            Me.columnComputerName.MaxLength = 50
            Me.columnProductNumber.MaxLength = 4
            Me.columnSerialNumber.MaxLength = 5
            Me.columnDateNumber.MaxLength = 5
            Me.columnVersionNumber.MaxLength = 4
            Me.columnClientNumber.MaxLength = 6
            Me.columnPassword.MaxLength = 50
            Me.columnFirstName.MaxLength = 50
            Me.columnLastName.MaxLength = 50
            Me.columnCompanyName.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl2700Row() As tbl2700Row
            Return CType(Me.NewRow,tbl2700Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl2700Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl2700Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl2700RowChangedEvent) Is Nothing) Then
                RaiseEvent tbl2700RowChanged(Me, New tbl2700RowChangeEvent(CType(e.Row,tbl2700Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl2700RowChangingEvent) Is Nothing) Then
                RaiseEvent tbl2700RowChanging(Me, New tbl2700RowChangeEvent(CType(e.Row,tbl2700Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl2700RowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl2700RowDeleted(Me, New tbl2700RowChangeEvent(CType(e.Row,tbl2700Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl2700RowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl2700RowDeleting(Me, New tbl2700RowChangeEvent(CType(e.Row,tbl2700Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl2700Row(ByVal row As tbl2700Row)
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
            attribute2.FixedValue = "tbl2700DataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl2800DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl2800Row)
        
        Private columnPKey As Global.System.Data.DataColumn
        
        Private columnSerialNumber As Global.System.Data.DataColumn
        
        Private columnVersionNumber As Global.System.Data.DataColumn
        
        Private columnLogicalName As Global.System.Data.DataColumn
        
        Private columnInOutEnable As Global.System.Data.DataColumn
        
        Private columnInOutTracking As Global.System.Data.DataColumn
        
        Private columnOnSiteOffSiteEnable As Global.System.Data.DataColumn
        
        Private columnOnSiteTracking As Global.System.Data.DataColumn
        
        Private columnMessagingEnable As Global.System.Data.DataColumn
        
        Private columnKeypadEnable As Global.System.Data.DataColumn
        
        Private columnPinNoEnable As Global.System.Data.DataColumn
        
        Private columnDisplayHoursEnable As Global.System.Data.DataColumn
        
        Private columnComputerName As Global.System.Data.DataColumn
        
        Private columnLanguageSelection As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl2800"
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
        Public ReadOnly Property PKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SerialNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VersionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersionNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LogicalNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogicalName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InOutEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInOutEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InOutTrackingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInOutTracking
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OnSiteOffSiteEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOnSiteOffSiteEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OnSiteTrackingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOnSiteTracking
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MessagingEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMessagingEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KeypadEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeypadEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PinNoEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPinNoEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DisplayHoursEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayHoursEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ComputerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComputerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LanguageSelectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLanguageSelection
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl2800Row
            Get
                Return CType(Me.Rows(index),tbl2800Row)
            End Get
        End Property
        
        Public Event tbl2800RowChanging As tbl2800RowChangeEventHandler
        
        Public Event tbl2800RowChanged As tbl2800RowChangeEventHandler
        
        Public Event tbl2800RowDeleting As tbl2800RowChangeEventHandler
        
        Public Event tbl2800RowDeleted As tbl2800RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl2800Row(ByVal row As tbl2800Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl2800Row( _
                    ByVal SerialNumber As Integer,  _
                    ByVal VersionNumber As String,  _
                    ByVal LogicalName As String,  _
                    ByVal InOutEnable As Boolean,  _
                    ByVal InOutTracking As Boolean,  _
                    ByVal OnSiteOffSiteEnable As Boolean,  _
                    ByVal OnSiteTracking As Boolean,  _
                    ByVal MessagingEnable As Boolean,  _
                    ByVal KeypadEnable As Boolean,  _
                    ByVal PinNoEnable As Boolean,  _
                    ByVal DisplayHoursEnable As Boolean,  _
                    ByVal ComputerName As String,  _
                    ByVal LanguageSelection As String) As tbl2800Row
            Dim rowtbl2800Row As tbl2800Row = CType(Me.NewRow,tbl2800Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, SerialNumber, VersionNumber, LogicalName, InOutEnable, InOutTracking, OnSiteOffSiteEnable, OnSiteTracking, MessagingEnable, KeypadEnable, PinNoEnable, DisplayHoursEnable, ComputerName, LanguageSelection}
            rowtbl2800Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl2800Row)
            Return rowtbl2800Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPKey(ByVal PKey As Integer) As tbl2800Row
            Return CType(Me.Rows.Find(New Object() {PKey}),tbl2800Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl2800DataTable = CType(MyBase.Clone,tbl2800DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl2800DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPKey = MyBase.Columns("PKey")
            Me.columnSerialNumber = MyBase.Columns("SerialNumber")
            Me.columnVersionNumber = MyBase.Columns("VersionNumber")
            Me.columnLogicalName = MyBase.Columns("LogicalName")
            Me.columnInOutEnable = MyBase.Columns("InOutEnable")
            Me.columnInOutTracking = MyBase.Columns("InOutTracking")
            Me.columnOnSiteOffSiteEnable = MyBase.Columns("OnSiteOffSiteEnable")
            Me.columnOnSiteTracking = MyBase.Columns("OnSiteTracking")
            Me.columnMessagingEnable = MyBase.Columns("MessagingEnable")
            Me.columnKeypadEnable = MyBase.Columns("KeypadEnable")
            Me.columnPinNoEnable = MyBase.Columns("PinNoEnable")
            Me.columnDisplayHoursEnable = MyBase.Columns("DisplayHoursEnable")
            Me.columnComputerName = MyBase.Columns("ComputerName")
            Me.columnLanguageSelection = MyBase.Columns("LanguageSelection")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPKey = New Global.System.Data.DataColumn("PKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPKey)
            Me.columnSerialNumber = New Global.System.Data.DataColumn("SerialNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialNumber)
            Me.columnVersionNumber = New Global.System.Data.DataColumn("VersionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersionNumber)
            Me.columnLogicalName = New Global.System.Data.DataColumn("LogicalName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogicalName)
            Me.columnInOutEnable = New Global.System.Data.DataColumn("InOutEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInOutEnable)
            Me.columnInOutTracking = New Global.System.Data.DataColumn("InOutTracking", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInOutTracking)
            Me.columnOnSiteOffSiteEnable = New Global.System.Data.DataColumn("OnSiteOffSiteEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnSiteOffSiteEnable)
            Me.columnOnSiteTracking = New Global.System.Data.DataColumn("OnSiteTracking", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnSiteTracking)
            Me.columnMessagingEnable = New Global.System.Data.DataColumn("MessagingEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMessagingEnable)
            Me.columnKeypadEnable = New Global.System.Data.DataColumn("KeypadEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeypadEnable)
            Me.columnPinNoEnable = New Global.System.Data.DataColumn("PinNoEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPinNoEnable)
            Me.columnDisplayHoursEnable = New Global.System.Data.DataColumn("DisplayHoursEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayHoursEnable)
            Me.columnComputerName = New Global.System.Data.DataColumn("ComputerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComputerName)
            Me.columnLanguageSelection = New Global.System.Data.DataColumn("LanguageSelection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLanguageSelection)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPKey}, true))
            Me.columnPKey.AutoIncrement = true
            Me.columnPKey.AutoIncrementSeed = -1
            Me.columnPKey.AutoIncrementStep = -1
            Me.columnPKey.AllowDBNull = false
            Me.columnPKey.Unique = true
            Me.columnVersionNumber.MaxLength = 5
            Me.columnLogicalName.MaxLength = 50
            Me.columnComputerName.MaxLength = 50
            Me.columnLanguageSelection.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl2800Row() As tbl2800Row
            Return CType(Me.NewRow,tbl2800Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl2800Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl2800Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl2800RowChangedEvent) Is Nothing) Then
                RaiseEvent tbl2800RowChanged(Me, New tbl2800RowChangeEvent(CType(e.Row,tbl2800Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl2800RowChangingEvent) Is Nothing) Then
                RaiseEvent tbl2800RowChanging(Me, New tbl2800RowChangeEvent(CType(e.Row,tbl2800Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl2800RowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl2800RowDeleted(Me, New tbl2800RowChangeEvent(CType(e.Row,tbl2800Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl2800RowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl2800RowDeleting(Me, New tbl2800RowChangeEvent(CType(e.Row,tbl2800Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl2800Row(ByVal row As tbl2800Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
