'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsNetwork"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class dsNetwork
    Inherits Global.System.Data.DataSet
    
    Private table2634 As _2634DataTable
    
    Private table2700 As _2700DataTable
    
    Private table2800 As _2800DataTable
    
    Private table2830 As _2830DataTable
    
    Private tableComputer As ComputerDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            If (Not (ds.Tables("2634")) Is Nothing) Then
                MyBase.Tables.Add(New _2634DataTable(ds.Tables("2634")))
            End If
            If (Not (ds.Tables("2700")) Is Nothing) Then
                MyBase.Tables.Add(New _2700DataTable(ds.Tables("2700")))
            End If
            If (Not (ds.Tables("2800")) Is Nothing) Then
                MyBase.Tables.Add(New _2800DataTable(ds.Tables("2800")))
            End If
            If (Not (ds.Tables("2830")) Is Nothing) Then
                MyBase.Tables.Add(New _2830DataTable(ds.Tables("2830")))
            End If
            If (Not (ds.Tables("Computer")) Is Nothing) Then
                MyBase.Tables.Add(New ComputerDataTable(ds.Tables("Computer")))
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
    Public ReadOnly Property _2634() As _2634DataTable
        Get
            Return Me.table2634
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _2700() As _2700DataTable
        Get
            Return Me.table2700
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _2800() As _2800DataTable
        Get
            Return Me.table2800
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _2830() As _2830DataTable
        Get
            Return Me.table2830
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Computer() As ComputerDataTable
        Get
            Return Me.tableComputer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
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
            If (Not (ds.Tables("2634")) Is Nothing) Then
                MyBase.Tables.Add(New _2634DataTable(ds.Tables("2634")))
            End If
            If (Not (ds.Tables("2700")) Is Nothing) Then
                MyBase.Tables.Add(New _2700DataTable(ds.Tables("2700")))
            End If
            If (Not (ds.Tables("2800")) Is Nothing) Then
                MyBase.Tables.Add(New _2800DataTable(ds.Tables("2800")))
            End If
            If (Not (ds.Tables("2830")) Is Nothing) Then
                MyBase.Tables.Add(New _2830DataTable(ds.Tables("2830")))
            End If
            If (Not (ds.Tables("Computer")) Is Nothing) Then
                MyBase.Tables.Add(New ComputerDataTable(ds.Tables("Computer")))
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
        Me.table2634 = CType(MyBase.Tables("2634"),_2634DataTable)
        If (initTable = true) Then
            If (Not (Me.table2634) Is Nothing) Then
                Me.table2634.InitVars
            End If
        End If
        Me.table2700 = CType(MyBase.Tables("2700"),_2700DataTable)
        If (initTable = true) Then
            If (Not (Me.table2700) Is Nothing) Then
                Me.table2700.InitVars
            End If
        End If
        Me.table2800 = CType(MyBase.Tables("2800"),_2800DataTable)
        If (initTable = true) Then
            If (Not (Me.table2800) Is Nothing) Then
                Me.table2800.InitVars
            End If
        End If
        Me.table2830 = CType(MyBase.Tables("2830"),_2830DataTable)
        If (initTable = true) Then
            If (Not (Me.table2830) Is Nothing) Then
                Me.table2830.InitVars
            End If
        End If
        Me.tableComputer = CType(MyBase.Tables("Computer"),ComputerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComputer) Is Nothing) Then
                Me.tableComputer.InitVars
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
        Me.table2634 = New _2634DataTable()
        MyBase.Tables.Add(Me.table2634)
        Me.table2700 = New _2700DataTable()
        MyBase.Tables.Add(Me.table2700)
        Me.table2800 = New _2800DataTable()
        MyBase.Tables.Add(Me.table2800)
        Me.table2830 = New _2830DataTable()
        MyBase.Tables.Add(Me.table2830)
        Me.tableComputer = New ComputerDataTable()
        MyBase.Tables.Add(Me.tableComputer)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize_2634() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize_2700() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize_2800() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize_2830() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeComputer() As Boolean
        Return false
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _2634DataTable
        Inherits Global.System.Data.TypedTableBase(Of _2634Row)
        
        Private columnSerial_Number As Global.System.Data.DataColumn
        
        Private _columnIN_OUT_Enable As Global.System.Data.DataColumn
        
        Private _columnONSite_OffSite_Enable As Global.System.Data.DataColumn
        
        Private columnMessaging_Enable As Global.System.Data.DataColumn
        
        Private columnKeypad_Enable As Global.System.Data.DataColumn
        
        Private _columnPin___Enable As Global.System.Data.DataColumn
        
        Private columnVersion_Number As Global.System.Data.DataColumn
        
        Private column2802_SN As Global.System.Data.DataColumn
        
        Private columnPosition As Global.System.Data.DataColumn
        
        Private columnLogical_Name As Global.System.Data.DataColumn
        
        Private _columnIn_Out_Tracking_Enable As Global.System.Data.DataColumn
        
        Private columnOnSite_Tracking_Enable As Global.System.Data.DataColumn
        
        Private columnDisplay_Hours As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "2634"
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
        Public ReadOnly Property Serial_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerial_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _IN_OUT_EnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnIN_OUT_Enable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _ONSite_OffSite_EnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnONSite_OffSite_Enable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Messaging_EnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMessaging_Enable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Keypad_EnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeypad_Enable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Pin___EnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnPin___Enable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Version_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersion_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _2802_SNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column2802_SN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Logical_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogical_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _In_Out_Tracking_EnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnIn_Out_Tracking_Enable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OnSite_Tracking_EnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOnSite_Tracking_Enable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Display_HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplay_Hours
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As _2634Row
            Get
                Return CType(Me.Rows(index),_2634Row)
            End Get
        End Property
        
        Public Event _2634RowChanging As _2634RowChangeEventHandler
        
        Public Event _2634RowChanged As _2634RowChangeEventHandler
        
        Public Event _2634RowDeleting As _2634RowChangeEventHandler
        
        Public Event _2634RowDeleted As _2634RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add_2634Row(ByVal row As _2634Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Add_2634Row(ByVal Serial_Number As String, ByVal _IN_OUT_Enable As Boolean, ByVal _ONSite_OffSite_Enable As Boolean, ByVal Messaging_Enable As Boolean, ByVal Keypad_Enable As Boolean, ByVal _Pin___Enable As Boolean, ByVal Version_Number As String, ByVal _2802_SN As String, ByVal Position As Short, ByVal Logical_Name As String, ByVal _In_Out_Tracking_Enable As Boolean, ByVal OnSite_Tracking_Enable As Boolean, ByVal Display_Hours As Boolean) As _2634Row
            Dim row2634Row As _2634Row = CType(Me.NewRow,_2634Row)
            Dim columnValuesArray() As Object = New Object() {Serial_Number, _IN_OUT_Enable, _ONSite_OffSite_Enable, Messaging_Enable, Keypad_Enable, _Pin___Enable, Version_Number, _2802_SN, Position, Logical_Name, _In_Out_Tracking_Enable, OnSite_Tracking_Enable, Display_Hours}
            row2634Row.ItemArray = columnValuesArray
            Me.Rows.Add(row2634Row)
            Return row2634Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySerial_Number(ByVal Serial_Number As String) As _2634Row
            Return CType(Me.Rows.Find(New Object() {Serial_Number}),_2634Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _2634DataTable = CType(MyBase.Clone,_2634DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New _2634DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSerial_Number = MyBase.Columns("Serial Number")
            Me._columnIN_OUT_Enable = MyBase.Columns("IN/OUT Enable")
            Me._columnONSite_OffSite_Enable = MyBase.Columns("ONSite/OffSite Enable")
            Me.columnMessaging_Enable = MyBase.Columns("Messaging Enable")
            Me.columnKeypad_Enable = MyBase.Columns("Keypad Enable")
            Me._columnPin___Enable = MyBase.Columns("Pin # Enable")
            Me.columnVersion_Number = MyBase.Columns("Version Number")
            Me.column2802_SN = MyBase.Columns("2802 SN")
            Me.columnPosition = MyBase.Columns("Position")
            Me.columnLogical_Name = MyBase.Columns("Logical Name")
            Me._columnIn_Out_Tracking_Enable = MyBase.Columns("In/Out Tracking Enable")
            Me.columnOnSite_Tracking_Enable = MyBase.Columns("OnSite Tracking Enable")
            Me.columnDisplay_Hours = MyBase.Columns("Display Hours")
        End Sub
        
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
            Me.ExtendedProperties.Add("Generator_TableVarName", "table2634")
            Me.ExtendedProperties.Add("Generator_UserTableName", "2634")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New_2634Row() As _2634Row
            Return CType(Me.NewRow,_2634Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _2634Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_2634Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent _2634RowChanged(Me, New _2634RowChangeEvent(CType(e.Row,_2634Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent _2634RowChanging(Me, New _2634RowChangeEvent(CType(e.Row,_2634Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent _2634RowDeleted(Me, New _2634RowChangeEvent(CType(e.Row,_2634Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent _2634RowDeleting(Me, New _2634RowChangeEvent(CType(e.Row,_2634Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Remove_2634Row(ByVal row As _2634Row)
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
            attribute2.FixedValue = "_2634DataTable"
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
    Public Class _2700DataTable
        Inherits Global.System.Data.TypedTableBase(Of _2700Row)
        
        Private columnComputer_Name As Global.System.Data.DataColumn
        
        Private columnProduct_Number As Global.System.Data.DataColumn
        
        Private columnSerial_Number As Global.System.Data.DataColumn
        
        Private columnDate_Number As Global.System.Data.DataColumn
        
        Private columnVersion_Number As Global.System.Data.DataColumn
        
        Private columnClient_Number As Global.System.Data.DataColumn
        
        Private columnFirst_Name As Global.System.Data.DataColumn
        
        Private columnLast_Name As Global.System.Data.DataColumn
        
        Private columnCompany_Name As Global.System.Data.DataColumn
        
        Private columnRegister_Date As Global.System.Data.DataColumn
        
        Private columnEnable_Four_Digit As Global.System.Data.DataColumn
        
        Private columnEnable_iButton_Momentary As Global.System.Data.DataColumn
        
        Private columnEnable_In_Out As Global.System.Data.DataColumn
        
        Private columnEnable_Keypad As Global.System.Data.DataColumn
        
        Private columnEnable_Minimize As Global.System.Data.DataColumn
        
        Private columnEnable_One_User As Global.System.Data.DataColumn
        
        Private columnEnable_OnSite_OffSite As Global.System.Data.DataColumn
        
        Private columnSingle_User_ID As Global.System.Data.DataColumn
        
        Private columnHot_Key As Global.System.Data.DataColumn
        
        Private columnBiometric_Enabled As Global.System.Data.DataColumn
        
        Private columnPassword As Global.System.Data.DataColumn
        
        Private columnMessaging_Enabled As Global.System.Data.DataColumn
        
        Private columnPassword_Enabled As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "2700"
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
        Public ReadOnly Property Computer_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComputer_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Product_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduct_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Serial_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerial_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Version_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersion_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Client_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClient_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property First_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirst_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Last_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLast_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Company_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompany_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Register_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegister_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Enable_Four_DigitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable_Four_Digit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Enable_iButton_MomentaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable_iButton_Momentary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Enable_In_OutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable_In_Out
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Enable_KeypadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable_Keypad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Enable_MinimizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable_Minimize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Enable_One_UserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable_One_User
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Enable_OnSite_OffSiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnable_OnSite_OffSite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Single_User_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSingle_User_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Hot_KeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHot_Key
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Biometric_EnabledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBiometric_Enabled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Messaging_EnabledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMessaging_Enabled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Password_EnabledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword_Enabled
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As _2700Row
            Get
                Return CType(Me.Rows(index),_2700Row)
            End Get
        End Property
        
        Public Event _2700RowChanging As _2700RowChangeEventHandler
        
        Public Event _2700RowChanged As _2700RowChangeEventHandler
        
        Public Event _2700RowDeleting As _2700RowChangeEventHandler
        
        Public Event _2700RowDeleted As _2700RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add_2700Row(ByVal row As _2700Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Add_2700Row(ByVal Computer_Name As String, ByVal Product_Number As String, ByVal Serial_Number As String, ByVal Date_Number As String, ByVal Version_Number As String, ByVal Client_Number As String, ByVal First_Name As String, ByVal Last_Name As String, ByVal Company_Name As String, ByVal Register_Date As Date, ByVal Enable_Four_Digit As Boolean, ByVal Enable_iButton_Momentary As Boolean, ByVal Enable_In_Out As Boolean, ByVal Enable_Keypad As Boolean, ByVal Enable_Minimize As Boolean, ByVal Enable_One_User As Boolean, ByVal Enable_OnSite_OffSite As Boolean, ByVal Single_User_ID As Short, ByVal Hot_Key As Short, ByVal Biometric_Enabled As Boolean, ByVal Password As String, ByVal Messaging_Enabled As Boolean, ByVal Password_Enabled As Boolean) As _2700Row
            Dim row2700Row As _2700Row = CType(Me.NewRow,_2700Row)
            Dim columnValuesArray() As Object = New Object() {Computer_Name, Product_Number, Serial_Number, Date_Number, Version_Number, Client_Number, First_Name, Last_Name, Company_Name, Register_Date, Enable_Four_Digit, Enable_iButton_Momentary, Enable_In_Out, Enable_Keypad, Enable_Minimize, Enable_One_User, Enable_OnSite_OffSite, Single_User_ID, Hot_Key, Biometric_Enabled, Password, Messaging_Enabled, Password_Enabled}
            row2700Row.ItemArray = columnValuesArray
            Me.Rows.Add(row2700Row)
            Return row2700Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByComputer_Name(ByVal Computer_Name As String) As _2700Row
            Return CType(Me.Rows.Find(New Object() {Computer_Name}),_2700Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _2700DataTable = CType(MyBase.Clone,_2700DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New _2700DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnComputer_Name = MyBase.Columns("Computer Name")
            Me.columnProduct_Number = MyBase.Columns("Product Number")
            Me.columnSerial_Number = MyBase.Columns("Serial Number")
            Me.columnDate_Number = MyBase.Columns("Date Number")
            Me.columnVersion_Number = MyBase.Columns("Version Number")
            Me.columnClient_Number = MyBase.Columns("Client Number")
            Me.columnFirst_Name = MyBase.Columns("First Name")
            Me.columnLast_Name = MyBase.Columns("Last Name")
            Me.columnCompany_Name = MyBase.Columns("Company Name")
            Me.columnRegister_Date = MyBase.Columns("Register Date")
            Me.columnEnable_Four_Digit = MyBase.Columns("Enable Four Digit")
            Me.columnEnable_iButton_Momentary = MyBase.Columns("Enable iButton Momentary")
            Me.columnEnable_In_Out = MyBase.Columns("Enable In Out")
            Me.columnEnable_Keypad = MyBase.Columns("Enable Keypad")
            Me.columnEnable_Minimize = MyBase.Columns("Enable Minimize")
            Me.columnEnable_One_User = MyBase.Columns("Enable One User")
            Me.columnEnable_OnSite_OffSite = MyBase.Columns("Enable OnSite OffSite")
            Me.columnSingle_User_ID = MyBase.Columns("Single User ID")
            Me.columnHot_Key = MyBase.Columns("Hot Key")
            Me.columnBiometric_Enabled = MyBase.Columns("Biometric Enabled")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnMessaging_Enabled = MyBase.Columns("Messaging Enabled")
            Me.columnPassword_Enabled = MyBase.Columns("Password Enabled")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnComputer_Name = New Global.System.Data.DataColumn("Computer Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComputer_Name)
            Me.columnProduct_Number = New Global.System.Data.DataColumn("Product Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct_Number)
            Me.columnSerial_Number = New Global.System.Data.DataColumn("Serial Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerial_Number)
            Me.columnDate_Number = New Global.System.Data.DataColumn("Date Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_Number)
            Me.columnVersion_Number = New Global.System.Data.DataColumn("Version Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersion_Number)
            Me.columnClient_Number = New Global.System.Data.DataColumn("Client Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClient_Number)
            Me.columnFirst_Name = New Global.System.Data.DataColumn("First Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirst_Name)
            Me.columnLast_Name = New Global.System.Data.DataColumn("Last Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLast_Name)
            Me.columnCompany_Name = New Global.System.Data.DataColumn("Company Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompany_Name)
            Me.columnRegister_Date = New Global.System.Data.DataColumn("Register Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegister_Date)
            Me.columnEnable_Four_Digit = New Global.System.Data.DataColumn("Enable Four Digit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnable_Four_Digit)
            Me.columnEnable_iButton_Momentary = New Global.System.Data.DataColumn("Enable iButton Momentary", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnable_iButton_Momentary)
            Me.columnEnable_In_Out = New Global.System.Data.DataColumn("Enable In Out", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnable_In_Out)
            Me.columnEnable_Keypad = New Global.System.Data.DataColumn("Enable Keypad", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnable_Keypad)
            Me.columnEnable_Minimize = New Global.System.Data.DataColumn("Enable Minimize", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnable_Minimize)
            Me.columnEnable_One_User = New Global.System.Data.DataColumn("Enable One User", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnable_One_User)
            Me.columnEnable_OnSite_OffSite = New Global.System.Data.DataColumn("Enable OnSite OffSite", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnable_OnSite_OffSite)
            Me.columnSingle_User_ID = New Global.System.Data.DataColumn("Single User ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSingle_User_ID)
            Me.columnHot_Key = New Global.System.Data.DataColumn("Hot Key", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHot_Key)
            Me.columnBiometric_Enabled = New Global.System.Data.DataColumn("Biometric Enabled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBiometric_Enabled)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnMessaging_Enabled = New Global.System.Data.DataColumn("Messaging Enabled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMessaging_Enabled)
            Me.columnPassword_Enabled = New Global.System.Data.DataColumn("Password Enabled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword_Enabled)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnComputer_Name}, true))
            Me.columnComputer_Name.AllowDBNull = false
            Me.columnComputer_Name.Unique = true
            Me.columnComputer_Name.MaxLength = 50
            Me.columnProduct_Number.MaxLength = 4
            Me.columnSerial_Number.MaxLength = 5
            Me.columnDate_Number.MaxLength = 5
            Me.columnVersion_Number.MaxLength = 4
            Me.columnClient_Number.MaxLength = 6
            Me.columnFirst_Name.MaxLength = 50
            Me.columnLast_Name.MaxLength = 50
            Me.columnCompany_Name.MaxLength = 50
            Me.columnPassword.MaxLength = 50
            Me.ExtendedProperties.Add("Generator_TableVarName", "table2700")
            Me.ExtendedProperties.Add("Generator_UserTableName", "2700")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New_2700Row() As _2700Row
            Return CType(Me.NewRow,_2700Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _2700Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_2700Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent _2700RowChanged(Me, New _2700RowChangeEvent(CType(e.Row,_2700Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent _2700RowChanging(Me, New _2700RowChangeEvent(CType(e.Row,_2700Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent _2700RowDeleted(Me, New _2700RowChangeEvent(CType(e.Row,_2700Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent _2700RowDeleting(Me, New _2700RowChangeEvent(CType(e.Row,_2700Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Remove_2700Row(ByVal row As _2700Row)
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
            attribute2.FixedValue = "_2700DataTable"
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
    Public Class _2800DataTable
        Inherits Global.System.Data.TypedTableBase(Of _2800Row)
        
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
            Me.TableName = "2800"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As _2800Row
            Get
                Return CType(Me.Rows(index),_2800Row)
            End Get
        End Property
        
        Public Event _2800RowChanging As _2800RowChangeEventHandler
        
        Public Event _2800RowChanged As _2800RowChangeEventHandler
        
        Public Event _2800RowDeleting As _2800RowChangeEventHandler
        
        Public Event _2800RowDeleted As _2800RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add_2800Row(ByVal row As _2800Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Add_2800Row(ByVal SerialNumber As Integer, ByVal VersionNumber As String, ByVal LogicalName As String, ByVal InOutEnable As Boolean, ByVal InOutTracking As Boolean, ByVal OnSiteOffSiteEnable As Boolean, ByVal OnSiteTracking As Boolean, ByVal MessagingEnable As Boolean, ByVal KeypadEnable As Boolean, ByVal PinNoEnable As Boolean, ByVal DisplayHoursEnable As Boolean, ByVal ComputerName As String, ByVal LanguageSelection As String) As _2800Row
            Dim row2800Row As _2800Row = CType(Me.NewRow,_2800Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, SerialNumber, VersionNumber, LogicalName, InOutEnable, InOutTracking, OnSiteOffSiteEnable, OnSiteTracking, MessagingEnable, KeypadEnable, PinNoEnable, DisplayHoursEnable, ComputerName, LanguageSelection}
            row2800Row.ItemArray = columnValuesArray
            Me.Rows.Add(row2800Row)
            Return row2800Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPKey(ByVal PKey As Integer) As _2800Row
            Return CType(Me.Rows.Find(New Object() {PKey}),_2800Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _2800DataTable = CType(MyBase.Clone,_2800DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New _2800DataTable()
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
            Me.ExtendedProperties.Add("Generator_TableVarName", "table2800")
            Me.ExtendedProperties.Add("Generator_UserTableName", "2800")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New_2800Row() As _2800Row
            Return CType(Me.NewRow,_2800Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _2800Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_2800Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent _2800RowChanged(Me, New _2800RowChangeEvent(CType(e.Row,_2800Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent _2800RowChanging(Me, New _2800RowChangeEvent(CType(e.Row,_2800Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent _2800RowDeleted(Me, New _2800RowChangeEvent(CType(e.Row,_2800Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent _2800RowDeleting(Me, New _2800RowChangeEvent(CType(e.Row,_2800Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Remove_2800Row(ByVal row As _2800Row)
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
            attribute2.FixedValue = "_2800DataTable"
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
    Public Class _2830DataTable
        Inherits Global.System.Data.TypedTableBase(Of _2830Row)
        
        Private columnPKey As Global.System.Data.DataColumn
        
        Private columnLogicalName As Global.System.Data.DataColumn
        
        Private columnSerialNumber As Global.System.Data.DataColumn
        
        Private columnCompanyName As Global.System.Data.DataColumn
        
        Private columnMfgDateTime As Global.System.Data.DataColumn
        
        Private columnFirmwareVersion As Global.System.Data.DataColumn
        
        Private columnResetDateTime As Global.System.Data.DataColumn
        
        Private columnLastImportDateTime As Global.System.Data.DataColumn
        
        Private columnHeadValue As Global.System.Data.DataColumn
        
        Private columnTailValue As Global.System.Data.DataColumn
        
        Private columnStnNotes As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "2830"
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
        Public ReadOnly Property LogicalNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogicalName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SerialNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MfgDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMfgDateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirmwareVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmwareVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ResetDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResetDateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastImportDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastImportDateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HeadValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeadValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TailValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTailValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StnNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStnNotes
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As _2830Row
            Get
                Return CType(Me.Rows(index),_2830Row)
            End Get
        End Property
        
        Public Event _2830RowChanging As _2830RowChangeEventHandler
        
        Public Event _2830RowChanged As _2830RowChangeEventHandler
        
        Public Event _2830RowDeleting As _2830RowChangeEventHandler
        
        Public Event _2830RowDeleted As _2830RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add_2830Row(ByVal row As _2830Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Add_2830Row(ByVal LogicalName As String, ByVal SerialNumber As String, ByVal CompanyName As String, ByVal MfgDateTime As String, ByVal FirmwareVersion As String, ByVal ResetDateTime As String, ByVal LastImportDateTime As String, ByVal HeadValue As Integer, ByVal TailValue As Integer, ByVal StnNotes As String) As _2830Row
            Dim row2830Row As _2830Row = CType(Me.NewRow,_2830Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, LogicalName, SerialNumber, CompanyName, MfgDateTime, FirmwareVersion, ResetDateTime, LastImportDateTime, HeadValue, TailValue, StnNotes}
            row2830Row.ItemArray = columnValuesArray
            Me.Rows.Add(row2830Row)
            Return row2830Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPKey(ByVal PKey As Integer) As _2830Row
            Return CType(Me.Rows.Find(New Object() {PKey}),_2830Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _2830DataTable = CType(MyBase.Clone,_2830DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New _2830DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPKey = MyBase.Columns("PKey")
            Me.columnLogicalName = MyBase.Columns("LogicalName")
            Me.columnSerialNumber = MyBase.Columns("SerialNumber")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnMfgDateTime = MyBase.Columns("MfgDateTime")
            Me.columnFirmwareVersion = MyBase.Columns("FirmwareVersion")
            Me.columnResetDateTime = MyBase.Columns("ResetDateTime")
            Me.columnLastImportDateTime = MyBase.Columns("LastImportDateTime")
            Me.columnHeadValue = MyBase.Columns("HeadValue")
            Me.columnTailValue = MyBase.Columns("TailValue")
            Me.columnStnNotes = MyBase.Columns("StnNotes")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPKey = New Global.System.Data.DataColumn("PKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPKey)
            Me.columnLogicalName = New Global.System.Data.DataColumn("LogicalName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogicalName)
            Me.columnSerialNumber = New Global.System.Data.DataColumn("SerialNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialNumber)
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnMfgDateTime = New Global.System.Data.DataColumn("MfgDateTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMfgDateTime)
            Me.columnFirmwareVersion = New Global.System.Data.DataColumn("FirmwareVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmwareVersion)
            Me.columnResetDateTime = New Global.System.Data.DataColumn("ResetDateTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResetDateTime)
            Me.columnLastImportDateTime = New Global.System.Data.DataColumn("LastImportDateTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastImportDateTime)
            Me.columnHeadValue = New Global.System.Data.DataColumn("HeadValue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeadValue)
            Me.columnTailValue = New Global.System.Data.DataColumn("TailValue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTailValue)
            Me.columnStnNotes = New Global.System.Data.DataColumn("StnNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStnNotes)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPKey}, true))
            Me.columnPKey.AutoIncrement = true
            Me.columnPKey.AutoIncrementSeed = -1
            Me.columnPKey.AutoIncrementStep = -1
            Me.columnPKey.AllowDBNull = false
            Me.columnPKey.Unique = true
            Me.columnLogicalName.MaxLength = 16
            Me.columnSerialNumber.MaxLength = 10
            Me.columnCompanyName.MaxLength = 16
            Me.columnMfgDateTime.MaxLength = 30
            Me.columnFirmwareVersion.MaxLength = 6
            Me.columnResetDateTime.MaxLength = 30
            Me.columnLastImportDateTime.MaxLength = 30
            Me.columnStnNotes.MaxLength = 255
            Me.ExtendedProperties.Add("Generator_TableVarName", "table2830")
            Me.ExtendedProperties.Add("Generator_UserTableName", "2830")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New_2830Row() As _2830Row
            Return CType(Me.NewRow,_2830Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _2830Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_2830Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent _2830RowChanged(Me, New _2830RowChangeEvent(CType(e.Row,_2830Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent _2830RowChanging(Me, New _2830RowChangeEvent(CType(e.Row,_2830Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent _2830RowDeleted(Me, New _2830RowChangeEvent(CType(e.Row,_2830Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent _2830RowDeleting(Me, New _2830RowChangeEvent(CType(e.Row,_2830Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Remove_2830Row(ByVal row As _2830Row)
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
            attribute2.FixedValue = "_2830DataTable"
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
    Public Class ComputerDataTable
        Inherits Global.System.Data.TypedTableBase(Of ComputerRow)
        
        Private columnComputer_Name As Global.System.Data.DataColumn
        
        Private columnIndex As Global.System.Data.DataColumn
        
        Private columnLogical_Name As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Computer"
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
        Public ReadOnly Property Computer_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComputer_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Logical_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogical_Name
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ComputerRow
            Get
                Return CType(Me.Rows(index),ComputerRow)
            End Get
        End Property
        
        Public Event ComputerRowChanging As ComputerRowChangeEventHandler
        
        Public Event ComputerRowChanged As ComputerRowChangeEventHandler
        
        Public Event ComputerRowDeleting As ComputerRowChangeEventHandler
        
        Public Event ComputerRowDeleted As ComputerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddComputerRow(ByVal row As ComputerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddComputerRow(ByVal Computer_Name As String, ByVal Index As Short, ByVal Logical_Name As String) As ComputerRow
            Dim rowComputerRow As ComputerRow = CType(Me.NewRow,ComputerRow)
            Dim columnValuesArray() As Object = New Object() {Computer_Name, Index, Logical_Name}
            rowComputerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowComputerRow)
            Return rowComputerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIndex(ByVal Index As Short) As ComputerRow
            Return CType(Me.Rows.Find(New Object() {Index}),ComputerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ComputerDataTable = CType(MyBase.Clone,ComputerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ComputerDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnComputer_Name = MyBase.Columns("Computer Name")
            Me.columnIndex = MyBase.Columns("Index")
            Me.columnLogical_Name = MyBase.Columns("Logical Name")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnComputer_Name = New Global.System.Data.DataColumn("Computer Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComputer_Name)
            Me.columnIndex = New Global.System.Data.DataColumn("Index", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndex)
            Me.columnLogical_Name = New Global.System.Data.DataColumn("Logical Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogical_Name)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIndex}, true))
            Me.columnComputer_Name.MaxLength = 50
            Me.columnIndex.AllowDBNull = false
            Me.columnIndex.Unique = true
            Me.columnLogical_Name.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewComputerRow() As ComputerRow
            Return CType(Me.NewRow,ComputerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ComputerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ComputerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ComputerRowChanged(Me, New ComputerRowChangeEvent(CType(e.Row,ComputerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ComputerRowChanging(Me, New ComputerRowChangeEvent(CType(e.Row,ComputerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ComputerRowDeleted(Me, New ComputerRowChangeEvent(CType(e.Row,ComputerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ComputerRowDeleting(Me, New ComputerRowChangeEvent(CType(e.Row,ComputerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveComputerRow(ByVal row As ComputerRow)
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
            attribute2.FixedValue = "ComputerDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _2634Row
        Inherits Global.System.Data.DataRow
        
        Private table2634 As _2634DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table2634 = CType(Me.Table,_2634DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_Number() As String
            Get
                Return CType(Me(Me.table2634.Serial_NumberColumn),String)
            End Get
            Set
                Me(Me.table2634.Serial_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _IN_OUT_Enable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table2634._IN_OUT_EnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IN/OUT Enable' in table '2634' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2634._IN_OUT_EnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _ONSite_OffSite_Enable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table2634._ONSite_OffSite_EnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ONSite/OffSite Enable' in table '2634' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2634._ONSite_OffSite_EnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Messaging_Enable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table2634.Messaging_EnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Messaging Enable' in table '2634' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2634.Messaging_EnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Keypad_Enable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table2634.Keypad_EnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Keypad Enable' in table '2634' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2634.Keypad_EnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Pin___Enable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table2634._Pin___EnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pin # Enable' in table '2634' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2634._Pin___EnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Version_Number() As String
            Get
                Try 
                    Return CType(Me(Me.table2634.Version_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Version Number' in table '2634' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2634.Version_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _2802_SN() As String
            Get
                Try 
                    Return CType(Me(Me.table2634._2802_SNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '2802 SN' in table '2634' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2634._2802_SNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Position() As Short
            Get
                Try 
                    Return CType(Me(Me.table2634.PositionColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Position' in table '2634' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2634.PositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logical_Name() As String
            Get
                Try 
                    Return CType(Me(Me.table2634.Logical_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logical Name' in table '2634' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2634.Logical_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _In_Out_Tracking_Enable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table2634._In_Out_Tracking_EnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'In/Out Tracking Enable' in table '2634' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2634._In_Out_Tracking_EnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OnSite_Tracking_Enable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table2634.OnSite_Tracking_EnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnSite Tracking Enable' in table '2634' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2634.OnSite_Tracking_EnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Display_Hours() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table2634.Display_HoursColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Display Hours' in table '2634' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2634.Display_HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_IN_OUT_EnableNull() As Boolean
            Return Me.IsNull(Me.table2634._IN_OUT_EnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_IN_OUT_EnableNull()
            Me(Me.table2634._IN_OUT_EnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_ONSite_OffSite_EnableNull() As Boolean
            Return Me.IsNull(Me.table2634._ONSite_OffSite_EnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_ONSite_OffSite_EnableNull()
            Me(Me.table2634._ONSite_OffSite_EnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMessaging_EnableNull() As Boolean
            Return Me.IsNull(Me.table2634.Messaging_EnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMessaging_EnableNull()
            Me(Me.table2634.Messaging_EnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKeypad_EnableNull() As Boolean
            Return Me.IsNull(Me.table2634.Keypad_EnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKeypad_EnableNull()
            Me(Me.table2634.Keypad_EnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Pin___EnableNull() As Boolean
            Return Me.IsNull(Me.table2634._Pin___EnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Pin___EnableNull()
            Me(Me.table2634._Pin___EnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVersion_NumberNull() As Boolean
            Return Me.IsNull(Me.table2634.Version_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVersion_NumberNull()
            Me(Me.table2634.Version_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_2802_SNNull() As Boolean
            Return Me.IsNull(Me.table2634._2802_SNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_2802_SNNull()
            Me(Me.table2634._2802_SNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPositionNull() As Boolean
            Return Me.IsNull(Me.table2634.PositionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPositionNull()
            Me(Me.table2634.PositionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogical_NameNull() As Boolean
            Return Me.IsNull(Me.table2634.Logical_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogical_NameNull()
            Me(Me.table2634.Logical_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_In_Out_Tracking_EnableNull() As Boolean
            Return Me.IsNull(Me.table2634._In_Out_Tracking_EnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_In_Out_Tracking_EnableNull()
            Me(Me.table2634._In_Out_Tracking_EnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOnSite_Tracking_EnableNull() As Boolean
            Return Me.IsNull(Me.table2634.OnSite_Tracking_EnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOnSite_Tracking_EnableNull()
            Me(Me.table2634.OnSite_Tracking_EnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisplay_HoursNull() As Boolean
            Return Me.IsNull(Me.table2634.Display_HoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisplay_HoursNull()
            Me(Me.table2634.Display_HoursColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _2700Row
        Inherits Global.System.Data.DataRow
        
        Private table2700 As _2700DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table2700 = CType(Me.Table,_2700DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Computer_Name() As String
            Get
                Return CType(Me(Me.table2700.Computer_NameColumn),String)
            End Get
            Set
                Me(Me.table2700.Computer_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Product_Number() As String
            Get
                Try 
                    Return CType(Me(Me.table2700.Product_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Product Number' in table '2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2700.Product_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serial_Number() As String
            Get
                Try 
                    Return CType(Me(Me.table2700.Serial_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serial Number' in table '2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2700.Serial_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date_Number() As String
            Get
                Try 
                    Return CType(Me(Me.table2700.Date_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date Number' in table '2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2700.Date_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Version_Number() As String
            Get
                Try 
                    Return CType(Me(Me.table2700.Version_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Version Number' in table '2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2700.Version_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Client_Number() As String
            Get
                Try 
                    Return CType(Me(Me.table2700.Client_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Client Number' in table '2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2700.Client_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property First_Name() As String
            Get
                Try 
                    Return CType(Me(Me.table2700.First_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'First Name' in table '2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2700.First_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Last_Name() As String
            Get
                Try 
                    Return CType(Me(Me.table2700.Last_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Last Name' in table '2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2700.Last_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Company_Name() As String
            Get
                Try 
                    Return CType(Me(Me.table2700.Company_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Company Name' in table '2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2700.Company_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Register_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.table2700.Register_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Register Date' in table '2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2700.Register_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enable_Four_Digit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table2700.Enable_Four_DigitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enable Four Digit' in table '2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2700.Enable_Four_DigitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enable_iButton_Momentary() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table2700.Enable_iButton_MomentaryColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enable iButton Momentary' in table '2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2700.Enable_iButton_MomentaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enable_In_Out() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table2700.Enable_In_OutColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enable In Out' in table '2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2700.Enable_In_OutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enable_Keypad() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table2700.Enable_KeypadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enable Keypad' in table '2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2700.Enable_KeypadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enable_Minimize() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table2700.Enable_MinimizeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enable Minimize' in table '2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2700.Enable_MinimizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enable_One_User() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table2700.Enable_One_UserColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enable One User' in table '2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2700.Enable_One_UserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enable_OnSite_OffSite() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table2700.Enable_OnSite_OffSiteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enable OnSite OffSite' in table '2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2700.Enable_OnSite_OffSiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Single_User_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.table2700.Single_User_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Single User ID' in table '2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2700.Single_User_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hot_Key() As Short
            Get
                Try 
                    Return CType(Me(Me.table2700.Hot_KeyColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hot Key' in table '2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2700.Hot_KeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Biometric_Enabled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table2700.Biometric_EnabledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Biometric Enabled' in table '2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2700.Biometric_EnabledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Password() As String
            Get
                Try 
                    Return CType(Me(Me.table2700.PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password' in table '2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2700.PasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Messaging_Enabled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table2700.Messaging_EnabledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Messaging Enabled' in table '2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2700.Messaging_EnabledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Password_Enabled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table2700.Password_EnabledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password Enabled' in table '2700' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2700.Password_EnabledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProduct_NumberNull() As Boolean
            Return Me.IsNull(Me.table2700.Product_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProduct_NumberNull()
            Me(Me.table2700.Product_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerial_NumberNull() As Boolean
            Return Me.IsNull(Me.table2700.Serial_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerial_NumberNull()
            Me(Me.table2700.Serial_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate_NumberNull() As Boolean
            Return Me.IsNull(Me.table2700.Date_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate_NumberNull()
            Me(Me.table2700.Date_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVersion_NumberNull() As Boolean
            Return Me.IsNull(Me.table2700.Version_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVersion_NumberNull()
            Me(Me.table2700.Version_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClient_NumberNull() As Boolean
            Return Me.IsNull(Me.table2700.Client_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClient_NumberNull()
            Me(Me.table2700.Client_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirst_NameNull() As Boolean
            Return Me.IsNull(Me.table2700.First_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirst_NameNull()
            Me(Me.table2700.First_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLast_NameNull() As Boolean
            Return Me.IsNull(Me.table2700.Last_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLast_NameNull()
            Me(Me.table2700.Last_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompany_NameNull() As Boolean
            Return Me.IsNull(Me.table2700.Company_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompany_NameNull()
            Me(Me.table2700.Company_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegister_DateNull() As Boolean
            Return Me.IsNull(Me.table2700.Register_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegister_DateNull()
            Me(Me.table2700.Register_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnable_Four_DigitNull() As Boolean
            Return Me.IsNull(Me.table2700.Enable_Four_DigitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnable_Four_DigitNull()
            Me(Me.table2700.Enable_Four_DigitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnable_iButton_MomentaryNull() As Boolean
            Return Me.IsNull(Me.table2700.Enable_iButton_MomentaryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnable_iButton_MomentaryNull()
            Me(Me.table2700.Enable_iButton_MomentaryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnable_In_OutNull() As Boolean
            Return Me.IsNull(Me.table2700.Enable_In_OutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnable_In_OutNull()
            Me(Me.table2700.Enable_In_OutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnable_KeypadNull() As Boolean
            Return Me.IsNull(Me.table2700.Enable_KeypadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnable_KeypadNull()
            Me(Me.table2700.Enable_KeypadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnable_MinimizeNull() As Boolean
            Return Me.IsNull(Me.table2700.Enable_MinimizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnable_MinimizeNull()
            Me(Me.table2700.Enable_MinimizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnable_One_UserNull() As Boolean
            Return Me.IsNull(Me.table2700.Enable_One_UserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnable_One_UserNull()
            Me(Me.table2700.Enable_One_UserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnable_OnSite_OffSiteNull() As Boolean
            Return Me.IsNull(Me.table2700.Enable_OnSite_OffSiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnable_OnSite_OffSiteNull()
            Me(Me.table2700.Enable_OnSite_OffSiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSingle_User_IDNull() As Boolean
            Return Me.IsNull(Me.table2700.Single_User_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSingle_User_IDNull()
            Me(Me.table2700.Single_User_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHot_KeyNull() As Boolean
            Return Me.IsNull(Me.table2700.Hot_KeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHot_KeyNull()
            Me(Me.table2700.Hot_KeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBiometric_EnabledNull() As Boolean
            Return Me.IsNull(Me.table2700.Biometric_EnabledColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBiometric_EnabledNull()
            Me(Me.table2700.Biometric_EnabledColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPasswordNull() As Boolean
            Return Me.IsNull(Me.table2700.PasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPasswordNull()
            Me(Me.table2700.PasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMessaging_EnabledNull() As Boolean
            Return Me.IsNull(Me.table2700.Messaging_EnabledColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMessaging_EnabledNull()
            Me(Me.table2700.Messaging_EnabledColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPassword_EnabledNull() As Boolean
            Return Me.IsNull(Me.table2700.Password_EnabledColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPassword_EnabledNull()
            Me(Me.table2700.Password_EnabledColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _2800Row
        Inherits Global.System.Data.DataRow
        
        Private table2800 As _2800DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table2800 = CType(Me.Table,_2800DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PKey() As Integer
            Get
                Return CType(Me(Me.table2800.PKeyColumn),Integer)
            End Get
            Set
                Me(Me.table2800.PKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerialNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.table2800.SerialNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerialNumber' in table '2800' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2800.SerialNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VersionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.table2800.VersionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VersionNumber' in table '2800' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2800.VersionNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LogicalName() As String
            Get
                Try 
                    Return CType(Me(Me.table2800.LogicalNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LogicalName' in table '2800' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2800.LogicalNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InOutEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table2800.InOutEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InOutEnable' in table '2800' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2800.InOutEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InOutTracking() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table2800.InOutTrackingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InOutTracking' in table '2800' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2800.InOutTrackingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OnSiteOffSiteEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table2800.OnSiteOffSiteEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnSiteOffSiteEnable' in table '2800' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2800.OnSiteOffSiteEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OnSiteTracking() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table2800.OnSiteTrackingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnSiteTracking' in table '2800' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2800.OnSiteTrackingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MessagingEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table2800.MessagingEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MessagingEnable' in table '2800' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2800.MessagingEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KeypadEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table2800.KeypadEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeypadEnable' in table '2800' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2800.KeypadEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PinNoEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table2800.PinNoEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PinNoEnable' in table '2800' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2800.PinNoEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisplayHoursEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.table2800.DisplayHoursEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayHoursEnable' in table '2800' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2800.DisplayHoursEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ComputerName() As String
            Get
                Try 
                    Return CType(Me(Me.table2800.ComputerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ComputerName' in table '2800' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2800.ComputerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LanguageSelection() As String
            Get
                Try 
                    Return CType(Me(Me.table2800.LanguageSelectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LanguageSelection' in table '2800' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2800.LanguageSelectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerialNumberNull() As Boolean
            Return Me.IsNull(Me.table2800.SerialNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerialNumberNull()
            Me(Me.table2800.SerialNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVersionNumberNull() As Boolean
            Return Me.IsNull(Me.table2800.VersionNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVersionNumberNull()
            Me(Me.table2800.VersionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogicalNameNull() As Boolean
            Return Me.IsNull(Me.table2800.LogicalNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogicalNameNull()
            Me(Me.table2800.LogicalNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInOutEnableNull() As Boolean
            Return Me.IsNull(Me.table2800.InOutEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInOutEnableNull()
            Me(Me.table2800.InOutEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInOutTrackingNull() As Boolean
            Return Me.IsNull(Me.table2800.InOutTrackingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInOutTrackingNull()
            Me(Me.table2800.InOutTrackingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOnSiteOffSiteEnableNull() As Boolean
            Return Me.IsNull(Me.table2800.OnSiteOffSiteEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOnSiteOffSiteEnableNull()
            Me(Me.table2800.OnSiteOffSiteEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOnSiteTrackingNull() As Boolean
            Return Me.IsNull(Me.table2800.OnSiteTrackingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOnSiteTrackingNull()
            Me(Me.table2800.OnSiteTrackingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMessagingEnableNull() As Boolean
            Return Me.IsNull(Me.table2800.MessagingEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMessagingEnableNull()
            Me(Me.table2800.MessagingEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKeypadEnableNull() As Boolean
            Return Me.IsNull(Me.table2800.KeypadEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKeypadEnableNull()
            Me(Me.table2800.KeypadEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPinNoEnableNull() As Boolean
            Return Me.IsNull(Me.table2800.PinNoEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPinNoEnableNull()
            Me(Me.table2800.PinNoEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisplayHoursEnableNull() As Boolean
            Return Me.IsNull(Me.table2800.DisplayHoursEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisplayHoursEnableNull()
            Me(Me.table2800.DisplayHoursEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComputerNameNull() As Boolean
            Return Me.IsNull(Me.table2800.ComputerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComputerNameNull()
            Me(Me.table2800.ComputerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLanguageSelectionNull() As Boolean
            Return Me.IsNull(Me.table2800.LanguageSelectionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLanguageSelectionNull()
            Me(Me.table2800.LanguageSelectionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _2830Row
        Inherits Global.System.Data.DataRow
        
        Private table2830 As _2830DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table2830 = CType(Me.Table,_2830DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PKey() As Integer
            Get
                Return CType(Me(Me.table2830.PKeyColumn),Integer)
            End Get
            Set
                Me(Me.table2830.PKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LogicalName() As String
            Get
                Try 
                    Return CType(Me(Me.table2830.LogicalNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LogicalName' in table '2830' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2830.LogicalNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerialNumber() As String
            Get
                Try 
                    Return CType(Me(Me.table2830.SerialNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerialNumber' in table '2830' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2830.SerialNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.table2830.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table '2830' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2830.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MfgDateTime() As String
            Get
                Try 
                    Return CType(Me(Me.table2830.MfgDateTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MfgDateTime' in table '2830' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2830.MfgDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirmwareVersion() As String
            Get
                Try 
                    Return CType(Me(Me.table2830.FirmwareVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirmwareVersion' in table '2830' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2830.FirmwareVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ResetDateTime() As String
            Get
                Try 
                    Return CType(Me(Me.table2830.ResetDateTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResetDateTime' in table '2830' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2830.ResetDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastImportDateTime() As String
            Get
                Try 
                    Return CType(Me(Me.table2830.LastImportDateTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastImportDateTime' in table '2830' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2830.LastImportDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HeadValue() As Integer
            Get
                Try 
                    Return CType(Me(Me.table2830.HeadValueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HeadValue' in table '2830' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2830.HeadValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TailValue() As Integer
            Get
                Try 
                    Return CType(Me(Me.table2830.TailValueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TailValue' in table '2830' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2830.TailValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StnNotes() As String
            Get
                Try 
                    Return CType(Me(Me.table2830.StnNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StnNotes' in table '2830' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table2830.StnNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogicalNameNull() As Boolean
            Return Me.IsNull(Me.table2830.LogicalNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogicalNameNull()
            Me(Me.table2830.LogicalNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerialNumberNull() As Boolean
            Return Me.IsNull(Me.table2830.SerialNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerialNumberNull()
            Me(Me.table2830.SerialNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.table2830.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.table2830.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMfgDateTimeNull() As Boolean
            Return Me.IsNull(Me.table2830.MfgDateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMfgDateTimeNull()
            Me(Me.table2830.MfgDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirmwareVersionNull() As Boolean
            Return Me.IsNull(Me.table2830.FirmwareVersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirmwareVersionNull()
            Me(Me.table2830.FirmwareVersionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsResetDateTimeNull() As Boolean
            Return Me.IsNull(Me.table2830.ResetDateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetResetDateTimeNull()
            Me(Me.table2830.ResetDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastImportDateTimeNull() As Boolean
            Return Me.IsNull(Me.table2830.LastImportDateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastImportDateTimeNull()
            Me(Me.table2830.LastImportDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHeadValueNull() As Boolean
            Return Me.IsNull(Me.table2830.HeadValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHeadValueNull()
            Me(Me.table2830.HeadValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTailValueNull() As Boolean
            Return Me.IsNull(Me.table2830.TailValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTailValueNull()
            Me(Me.table2830.TailValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStnNotesNull() As Boolean
            Return Me.IsNull(Me.table2830.StnNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStnNotesNull()
            Me(Me.table2830.StnNotesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ComputerRow
        Inherits Global.System.Data.DataRow
        
        Private tableComputer As ComputerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableComputer = CType(Me.Table,ComputerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Computer_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableComputer.Computer_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Computer Name' in table 'Computer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComputer.Computer_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Index() As Short
            Get
                Return CType(Me(Me.tableComputer.IndexColumn),Short)
            End Get
            Set
                Me(Me.tableComputer.IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logical_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableComputer.Logical_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logical Name' in table 'Computer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComputer.Logical_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComputer_NameNull() As Boolean
            Return Me.IsNull(Me.tableComputer.Computer_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComputer_NameNull()
            Me(Me.tableComputer.Computer_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogical_NameNull() As Boolean
            Return Me.IsNull(Me.tableComputer.Logical_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogical_NameNull()
            Me(Me.tableComputer.Logical_NameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _2634RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As _2634Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As _2634Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As _2634Row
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _2700RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As _2700Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As _2700Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As _2700Row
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _2800RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As _2800Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As _2800Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As _2800Row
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _2830RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As _2830Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As _2830Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As _2830Row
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ComputerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ComputerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ComputerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ComputerRow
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
    
    Public Delegate Sub ComputerRowChangeEventHandler(ByVal sender As Object, ByVal e As ComputerRowChangeEvent)
    
    Public Delegate Sub _2634RowChangeEventHandler(ByVal sender As Object, ByVal e As _2634RowChangeEvent)
    
    Public Delegate Sub _2700RowChangeEventHandler(ByVal sender As Object, ByVal e As _2700RowChangeEvent)
    
    Public Delegate Sub _2800RowChangeEventHandler(ByVal sender As Object, ByVal e As _2800RowChangeEvent)
    
    Public Delegate Sub _2830RowChangeEventHandler(ByVal sender As Object, ByVal e As _2830RowChangeEvent)
End Class
