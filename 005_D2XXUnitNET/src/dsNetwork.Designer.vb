'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsNetwork"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsNetwork
    Inherits Global.System.Data.DataSet
    
    Private tabletbl2800 As tbl2800DataTable
    
    Private tabletblComputer As tblComputerDataTable

    Private tabletblSys As tblSysDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tbl2800")) Is Nothing) Then
                MyBase.Tables.Add(New tbl2800DataTable(ds.Tables("tbl2800")))
            End If
            If (Not (ds.Tables("tblComputer")) Is Nothing) Then
                MyBase.Tables.Add(New tblComputerDataTable(ds.Tables("tblComputer")))
            End If
            If (Not (ds.Tables("tblSys")) Is Nothing) Then
                MyBase.Tables.Add(New tblSysDataTable(ds.Tables("tblSys")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl2800() As tbl2800DataTable
        Get
            Return Me.tabletbl2800
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblComputer() As tblComputerDataTable
        Get
            Return Me.tabletblComputer
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSys() As tblSysDataTable
        Get
            Return Me.tabletblSys
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsNetwork = CType(MyBase.Clone,dsNetwork)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tbl2800")) Is Nothing) Then
                MyBase.Tables.Add(New tbl2800DataTable(ds.Tables("tbl2800")))
            End If
            If (Not (ds.Tables("tblComputer")) Is Nothing) Then
                MyBase.Tables.Add(New tblComputerDataTable(ds.Tables("tblComputer")))
            End If
            If (Not (ds.Tables("tblSys")) Is Nothing) Then
                MyBase.Tables.Add(New tblSysDataTable(ds.Tables("tblSys")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletbl2800 = CType(MyBase.Tables("tbl2800"),tbl2800DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl2800) Is Nothing) Then
                Me.tabletbl2800.InitVars
            End If
        End If
        Me.tabletblComputer = CType(MyBase.Tables("tblComputer"),tblComputerDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblComputer) Is Nothing) Then
                Me.tabletblComputer.InitVars
            End If
        End If
        Me.tabletblSys = CType(MyBase.Tables("tblSys"),tblSysDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSys) Is Nothing) Then
                Me.tabletblSys.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsNetwork"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsNetwork.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletbl2800 = New tbl2800DataTable()
        MyBase.Tables.Add(Me.tabletbl2800)
        Me.tabletblComputer = New tblComputerDataTable()
        MyBase.Tables.Add(Me.tabletblComputer)
        Me.tabletblSys = New tblSysDataTable()
        MyBase.Tables.Add(Me.tabletblSys)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl2800() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblComputer() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblSys() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsNetwork = New dsNetwork()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        Do While ((s1.Position <> s1.Length) _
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

    Public Delegate Sub tbl2800RowChangeEventHandler(ByVal sender As Object, ByVal e As tbl2800RowChangeEvent)

    Public Delegate Sub tblComputerRowChangeEventHandler(ByVal sender As Object, ByVal e As tblComputerRowChangeEvent)

    Public Delegate Sub tblSysRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSysRowChangeEvent)
    
    '<summary>
    'Represents the strongly named DataTable class.
    '</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tbl2800DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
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
                RaiseEvent tbl2800RowChanged(Me, New tbl2800RowChangeEvent(CType(e.Row, tbl2800Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl2800RowChangingEvent) Is Nothing) Then
                RaiseEvent tbl2800RowChanging(Me, New tbl2800RowChangeEvent(CType(e.Row, tbl2800Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl2800RowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl2800RowDeleted(Me, New tbl2800RowChangeEvent(CType(e.Row, tbl2800Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl2800RowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl2800RowDeleting(Me, New tbl2800RowChangeEvent(CType(e.Row, tbl2800Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl2800Row(ByVal row As tbl2800Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsNetwork = New dsNetwork()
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
            attribute2.FixedValue = "tbl2800DataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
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
    
    '<summary>
    'Represents the strongly named DataTable class.
    '</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblComputerDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnComputerName As Global.System.Data.DataColumn
        
        Private columnIndex As Global.System.Data.DataColumn
        
        Private columnLogicalName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblComputer"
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
        Public ReadOnly Property IndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LogicalNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogicalName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblComputerRow
            Get
                Return CType(Me.Rows(index),tblComputerRow)
            End Get
        End Property

        Public Event tblComputerRowChanging As tblComputerRowChangeEventHandler

        Public Event tblComputerRowChanged As tblComputerRowChangeEventHandler

        Public Event tblComputerRowDeleting As tblComputerRowChangeEventHandler

        Public Event tblComputerRowDeleted As tblComputerRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblComputerRow(ByVal row As tblComputerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblComputerRow(ByVal ComputerName As String, ByVal Index As Short, ByVal LogicalName As String) As tblComputerRow
            Dim rowtblComputerRow As tblComputerRow = CType(Me.NewRow,tblComputerRow)
            Dim columnValuesArray() As Object = New Object() {ComputerName, Index, LogicalName}
            rowtblComputerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblComputerRow)
            Return rowtblComputerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIndex(ByVal Index As Short) As tblComputerRow
            Return CType(Me.Rows.Find(New Object() {Index}),tblComputerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblComputerDataTable = CType(MyBase.Clone,tblComputerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblComputerDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnComputerName = MyBase.Columns("ComputerName")
            Me.columnIndex = MyBase.Columns("Index")
            Me.columnLogicalName = MyBase.Columns("LogicalName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnComputerName = New Global.System.Data.DataColumn("ComputerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComputerName)
            Me.columnIndex = New Global.System.Data.DataColumn("Index", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndex)
            Me.columnLogicalName = New Global.System.Data.DataColumn("LogicalName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogicalName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIndex}, true))
            Me.columnComputerName.MaxLength = 50
            Me.columnIndex.AllowDBNull = false
            Me.columnIndex.Unique = true
            Me.columnLogicalName.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblComputerRow() As tblComputerRow
            Return CType(Me.NewRow,tblComputerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblComputerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblComputerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblComputerRowChangedEvent) Is Nothing) Then
                RaiseEvent tblComputerRowChanged(Me, New tblComputerRowChangeEvent(CType(e.Row,tblComputerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblComputerRowChangingEvent) Is Nothing) Then
                RaiseEvent tblComputerRowChanging(Me, New tblComputerRowChangeEvent(CType(e.Row,tblComputerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblComputerRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblComputerRowDeleted(Me, New tblComputerRowChangeEvent(CType(e.Row,tblComputerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblComputerRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblComputerRowDeleting(Me, New tblComputerRowChangeEvent(CType(e.Row,tblComputerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblComputerRow(ByVal row As tblComputerRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsNetwork = New dsNetwork()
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
            attribute2.FixedValue = "tblComputerDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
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


    '<summary>
    'Represents the strongly named DataTable class.
    '</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblSysDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnSysIndex As Global.System.Data.DataColumn

        Private columnDatabaseVersion As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSys"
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
        Public ReadOnly Property SysIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSysIndex
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatabaseVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatabaseVersion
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSysRow
            Get
                Return CType(Me.Rows(index),tblSysRow)
            End Get
        End Property

        Public Event tblSysRowChanging As tblSysRowChangeEventHandler

        Public Event tblSysRowChanged As tblSysRowChangeEventHandler

        Public Event tblSysRowDeleting As tblSysRowChangeEventHandler

        Public Event tblSysRowDeleted As tblSysRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblSysRow(ByVal row As tblSysRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblSysRow(ByVal DatabaseVersion As String) As tblSysRow
            Dim rowtblSysRow As tblSysRow = CType(Me.NewRow,tblSysRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, DatabaseVersion}
            rowtblSysRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblSysRow)
            Return rowtblSysRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySysIndex(ByVal SysIndex As Integer) As tblSysRow
            Return CType(Me.Rows.Find(New Object() {SysIndex}),tblSysRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSysDataTable = CType(MyBase.Clone,tblSysDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSysDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSysIndex = MyBase.Columns("SysIndex")
            Me.columnDatabaseVersion = MyBase.Columns("DatabaseVersion")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSysIndex = New Global.System.Data.DataColumn("SysIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysIndex)
            Me.columnDatabaseVersion = New Global.System.Data.DataColumn("DatabaseVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatabaseVersion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSysIndex}, true))
            Me.columnSysIndex.AutoIncrement = true
            Me.columnSysIndex.AutoIncrementSeed = -1
            Me.columnSysIndex.AutoIncrementStep = -1
            Me.columnSysIndex.AllowDBNull = false
            Me.columnSysIndex.Unique = true
            Me.columnDatabaseVersion.MaxLength = 5
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblSysRow() As tblSysRow
            Return CType(Me.NewRow, tblSysRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSysRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSysRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblSysRowChangedEvent) Is Nothing) Then
                RaiseEvent tblSysRowChanged(Me, New tblSysRowChangeEvent(CType(e.Row, tblSysRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblSysRowChangingEvent) Is Nothing) Then
                RaiseEvent tblSysRowChanging(Me, New tblSysRowChangeEvent(CType(e.Row, tblSysRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblSysRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblSysRowDeleted(Me, New tblSysRowChangeEvent(CType(e.Row, tblSysRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblSysRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblSysRowDeleting(Me, New tblSysRowChangeEvent(CType(e.Row, tblSysRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblSysRow(ByVal row As tblSysRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsNetwork = New dsNetwork()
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
            attribute2.FixedValue = "tblSysDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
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

    '<summary>
    'Represents strongly named DataRow class.
    '</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl2800Row
        Inherits Global.System.Data.DataRow

        Private tabletbl2800 As tbl2800DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl2800 = CType(Me.Table,tbl2800DataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PKey() As Integer
            Get
                Return CType(Me(Me.tabletbl2800.PKeyColumn),Integer)
            End Get
            Set(value As Integer)
                Me(Me.tabletbl2800.PKeyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerialNumber() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletbl2800.SerialNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerialNumber' in table 'tbl2800' is DBNull.", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tabletbl2800.SerialNumberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VersionNumber() As String
            Get
                Try
                    Return CType(Me(Me.tabletbl2800.VersionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VersionNumber' in table 'tbl2800' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tabletbl2800.VersionNumberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LogicalName() As String
            Get
                Try
                    Return CType(Me(Me.tabletbl2800.LogicalNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LogicalName' in table 'tbl2800' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tabletbl2800.LogicalNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InOutEnable() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletbl2800.InOutEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InOutEnable' in table 'tbl2800' is DBNull.", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tabletbl2800.InOutEnableColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InOutTracking() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletbl2800.InOutTrackingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InOutTracking' in table 'tbl2800' is DBNull.", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tabletbl2800.InOutTrackingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OnSiteOffSiteEnable() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletbl2800.OnSiteOffSiteEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnSiteOffSiteEnable' in table 'tbl2800' is DBNull.", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tabletbl2800.OnSiteOffSiteEnableColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OnSiteTracking() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletbl2800.OnSiteTrackingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnSiteTracking' in table 'tbl2800' is DBNull.", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tabletbl2800.OnSiteTrackingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MessagingEnable() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletbl2800.MessagingEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MessagingEnable' in table 'tbl2800' is DBNull.", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tabletbl2800.MessagingEnableColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KeypadEnable() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletbl2800.KeypadEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeypadEnable' in table 'tbl2800' is DBNull.", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tabletbl2800.KeypadEnableColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PinNoEnable() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletbl2800.PinNoEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PinNoEnable' in table 'tbl2800' is DBNull.", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tabletbl2800.PinNoEnableColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisplayHoursEnable() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletbl2800.DisplayHoursEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayHoursEnable' in table 'tbl2800' is DBNull.", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tabletbl2800.DisplayHoursEnableColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ComputerName() As String
            Get
                Try
                    Return CType(Me(Me.tabletbl2800.ComputerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ComputerName' in table 'tbl2800' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tabletbl2800.ComputerNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LanguageSelection() As String
            Get
                Try
                    Return CType(Me(Me.tabletbl2800.LanguageSelectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LanguageSelection' in table 'tbl2800' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tabletbl2800.LanguageSelectionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerialNumberNull() As Boolean
            Return Me.IsNull(Me.tabletbl2800.SerialNumberColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerialNumberNull()
            Me(Me.tabletbl2800.SerialNumberColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVersionNumberNull() As Boolean
            Return Me.IsNull(Me.tabletbl2800.VersionNumberColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVersionNumberNull()
            Me(Me.tabletbl2800.VersionNumberColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogicalNameNull() As Boolean
            Return Me.IsNull(Me.tabletbl2800.LogicalNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogicalNameNull()
            Me(Me.tabletbl2800.LogicalNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInOutEnableNull() As Boolean
            Return Me.IsNull(Me.tabletbl2800.InOutEnableColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInOutEnableNull()
            Me(Me.tabletbl2800.InOutEnableColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInOutTrackingNull() As Boolean
            Return Me.IsNull(Me.tabletbl2800.InOutTrackingColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInOutTrackingNull()
            Me(Me.tabletbl2800.InOutTrackingColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOnSiteOffSiteEnableNull() As Boolean
            Return Me.IsNull(Me.tabletbl2800.OnSiteOffSiteEnableColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOnSiteOffSiteEnableNull()
            Me(Me.tabletbl2800.OnSiteOffSiteEnableColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOnSiteTrackingNull() As Boolean
            Return Me.IsNull(Me.tabletbl2800.OnSiteTrackingColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOnSiteTrackingNull()
            Me(Me.tabletbl2800.OnSiteTrackingColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMessagingEnableNull() As Boolean
            Return Me.IsNull(Me.tabletbl2800.MessagingEnableColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMessagingEnableNull()
            Me(Me.tabletbl2800.MessagingEnableColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKeypadEnableNull() As Boolean
            Return Me.IsNull(Me.tabletbl2800.KeypadEnableColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKeypadEnableNull()
            Me(Me.tabletbl2800.KeypadEnableColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPinNoEnableNull() As Boolean
            Return Me.IsNull(Me.tabletbl2800.PinNoEnableColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPinNoEnableNull()
            Me(Me.tabletbl2800.PinNoEnableColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisplayHoursEnableNull() As Boolean
            Return Me.IsNull(Me.tabletbl2800.DisplayHoursEnableColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisplayHoursEnableNull()
            Me(Me.tabletbl2800.DisplayHoursEnableColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComputerNameNull() As Boolean
            Return Me.IsNull(Me.tabletbl2800.ComputerNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComputerNameNull()
            Me(Me.tabletbl2800.ComputerNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLanguageSelectionNull() As Boolean
            Return Me.IsNull(Me.tabletbl2800.LanguageSelectionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLanguageSelectionNull()
            Me(Me.tabletbl2800.LanguageSelectionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '<summary>
    'Represents strongly named DataRow class.
    '</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblComputerRow
        Inherits Global.System.Data.DataRow

        Private tabletblComputer As tblComputerDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblComputer = CType(Me.Table,tblComputerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ComputerName() As String
            Get
                Try
                    Return CType(Me(Me.tabletblComputer.ComputerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ComputerName' in table 'tblComputer' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tabletblComputer.ComputerNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Index() As Short
            Get
                Return CType(Me(Me.tabletblComputer.IndexColumn),Short)
            End Get
            Set(value As Short)
                Me(Me.tabletblComputer.IndexColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LogicalName() As String
            Get
                Try
                    Return CType(Me(Me.tabletblComputer.LogicalNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LogicalName' in table 'tblComputer' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tabletblComputer.LogicalNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComputerNameNull() As Boolean
            Return Me.IsNull(Me.tabletblComputer.ComputerNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComputerNameNull()
            Me(Me.tabletblComputer.ComputerNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogicalNameNull() As Boolean
            Return Me.IsNull(Me.tabletblComputer.LogicalNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogicalNameNull()
            Me(Me.tabletblComputer.LogicalNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '<summary>
    'Represents strongly named DataRow class.
    '</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblSysRow
        Inherits Global.System.Data.DataRow

        Private tabletblSys As tblSysDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSys = CType(Me.Table, tblSysDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SysIndex() As Integer
            Get
                Return CType(Me(Me.tabletblSys.SysIndexColumn),Integer)
            End Get
            Set(value As Integer)
                Me(Me.tabletblSys.SysIndexColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatabaseVersion() As String
            Get
                Try
                    Return CType(Me(Me.tabletblSys.DatabaseVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatabaseVersion' in table 'tblSys' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tabletblSys.DatabaseVersionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatabaseVersionNull() As Boolean
            Return Me.IsNull(Me.tabletblSys.DatabaseVersionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatabaseVersionNull()
            Me(Me.tabletblSys.DatabaseVersionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '<summary>
    'Row event argument class
    '</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl2800RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl2800Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl2800Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl2800Row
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

    '<summary>
    'Row event argument class
    '</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblComputerRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblComputerRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblComputerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblComputerRow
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

    '<summary>
    'Row event argument class
    '</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblSysRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblSysRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblSysRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblSysRow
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
