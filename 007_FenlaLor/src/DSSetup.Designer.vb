Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DSSetup"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DSSetup
    Inherits Global.System.Data.DataSet
    
    Private tabletblAccessRightsCompany As tblAccessRightsCompanyDataTable
    
    Private tabletblAccessRightsDepartment As tblAccessRightsDepartmentDataTable
    
    Private tabletblAccessRightsLocation As tblAccessRightsLocationDataTable
    
    Private tabletblAccessRightsShift As tblAccessRightsShiftDataTable
    
    Private tabletblCompany As tblCompanyDataTable
    
    Private tabletblDepartment As tblDepartmentDataTable
    
    Private tabletblJob As tblJobDataTable
    
    Private tabletblJury As tblJuryDataTable
    
    Private tabletblLocation As tblLocationDataTable
    
    Private tabletblPayType As tblPayTypeDataTable
    
    Private tabletblPerson As tblPersonDataTable
    
    Private tabletblPTO As tblPTODataTable
    
    Private tabletblTotals As tblTotalsDataTable
    
    Private tabletblTransactions As tblTransactionsDataTable
    
    Private tabletblVacation As tblVacationDataTable
    
    Private tabletblShift As tblShiftDataTable
    
    Private tabletblProfile As tblProfileDataTable
    
    Private tabletblAccessUsers As tblAccessUsersDataTable
    
    Private tabletblSystem As tblSystemDataTable
    
    Private tabletblHolidays As tblHolidaysDataTable
    
    Private tabletblOvertime As tblOvertimeDataTable
    
    Private tabletblWarnings As tblWarningsDataTable
    
    Private tabletblDayParts As tblDayPartsDataTable
    
    Private relationtblCompanytblAccessRightsCompany As Global.System.Data.DataRelation
    
    Private relationtblDepartmenttblAccessRightsDepartment As Global.System.Data.DataRelation
    
    Private relationtblLocationtblAccessRightsLocation As Global.System.Data.DataRelation
    
    Private relationtblCompanytblTransactions As Global.System.Data.DataRelation
    
    Private relationtblDepartmenttblTransactions As Global.System.Data.DataRelation
    
    Private relationtblJobtblTransactions As Global.System.Data.DataRelation
    
    Private relationtblLocationtblTransactions As Global.System.Data.DataRelation
    
    Private relationtblShifttblAccessRightsShift As Global.System.Data.DataRelation
    
    Private relationtblShifttblTransactions As Global.System.Data.DataRelation
    
    Private relationtblProfiletblTransactions As Global.System.Data.DataRelation
    
    Private relationtblCompanytblProfile As Global.System.Data.DataRelation
    
    Private relationtblDepartmenttblProfile As Global.System.Data.DataRelation
    
    Private relationtblPayTypetblProfile As Global.System.Data.DataRelation
    
    Private relationtblPersontblProfile As Global.System.Data.DataRelation
    
    Private relationtblShifttblProfile As Global.System.Data.DataRelation
    
    Private relationtblLocationtblProfile As Global.System.Data.DataRelation
    
    Private relationtblAccessUserstblAccessRightsShift As Global.System.Data.DataRelation
    
    Private relationtblAccessUserstblAccessRightsLocation As Global.System.Data.DataRelation
    
    Private relationtblAccessUserstblAccessRightsDepartment As Global.System.Data.DataRelation
    
    Private relationtblAccessUserstblAccessRightsCompany As Global.System.Data.DataRelation
    
    Private relationtblHolidaystblProfile As Global.System.Data.DataRelation
    
    Private relationtblOvertimetblPayType As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            If (Not (ds.Tables("tblAccessRightsCompany")) Is Nothing) Then
                MyBase.Tables.Add(New tblAccessRightsCompanyDataTable(ds.Tables("tblAccessRightsCompany")))
            End If
            If (Not (ds.Tables("tblAccessRightsDepartment")) Is Nothing) Then
                MyBase.Tables.Add(New tblAccessRightsDepartmentDataTable(ds.Tables("tblAccessRightsDepartment")))
            End If
            If (Not (ds.Tables("tblAccessRightsLocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblAccessRightsLocationDataTable(ds.Tables("tblAccessRightsLocation")))
            End If
            If (Not (ds.Tables("tblAccessRightsShift")) Is Nothing) Then
                MyBase.Tables.Add(New tblAccessRightsShiftDataTable(ds.Tables("tblAccessRightsShift")))
            End If
            If (Not (ds.Tables("tblCompany")) Is Nothing) Then
                MyBase.Tables.Add(New tblCompanyDataTable(ds.Tables("tblCompany")))
            End If
            If (Not (ds.Tables("tblDepartment")) Is Nothing) Then
                MyBase.Tables.Add(New tblDepartmentDataTable(ds.Tables("tblDepartment")))
            End If
            If (Not (ds.Tables("tblJob")) Is Nothing) Then
                MyBase.Tables.Add(New tblJobDataTable(ds.Tables("tblJob")))
            End If
            If (Not (ds.Tables("tblJury")) Is Nothing) Then
                MyBase.Tables.Add(New tblJuryDataTable(ds.Tables("tblJury")))
            End If
            If (Not (ds.Tables("tblLocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationDataTable(ds.Tables("tblLocation")))
            End If
            If (Not (ds.Tables("tblPayType")) Is Nothing) Then
                MyBase.Tables.Add(New tblPayTypeDataTable(ds.Tables("tblPayType")))
            End If
            If (Not (ds.Tables("tblPerson")) Is Nothing) Then
                MyBase.Tables.Add(New tblPersonDataTable(ds.Tables("tblPerson")))
            End If
            If (Not (ds.Tables("tblPTO")) Is Nothing) Then
                MyBase.Tables.Add(New tblPTODataTable(ds.Tables("tblPTO")))
            End If
            If (Not (ds.Tables("tblTotals")) Is Nothing) Then
                MyBase.Tables.Add(New tblTotalsDataTable(ds.Tables("tblTotals")))
            End If
            If (Not (ds.Tables("tblTransactions")) Is Nothing) Then
                MyBase.Tables.Add(New tblTransactionsDataTable(ds.Tables("tblTransactions")))
            End If
            If (Not (ds.Tables("tblVacation")) Is Nothing) Then
                MyBase.Tables.Add(New tblVacationDataTable(ds.Tables("tblVacation")))
            End If
            If (Not (ds.Tables("tblShift")) Is Nothing) Then
                MyBase.Tables.Add(New tblShiftDataTable(ds.Tables("tblShift")))
            End If
            If (Not (ds.Tables("tblProfile")) Is Nothing) Then
                MyBase.Tables.Add(New tblProfileDataTable(ds.Tables("tblProfile")))
            End If
            If (Not (ds.Tables("tblAccessUsers")) Is Nothing) Then
                MyBase.Tables.Add(New tblAccessUsersDataTable(ds.Tables("tblAccessUsers")))
            End If
            If (Not (ds.Tables("tblSystem")) Is Nothing) Then
                MyBase.Tables.Add(New tblSystemDataTable(ds.Tables("tblSystem")))
            End If
            If (Not (ds.Tables("tblHolidays")) Is Nothing) Then
                MyBase.Tables.Add(New tblHolidaysDataTable(ds.Tables("tblHolidays")))
            End If
            If (Not (ds.Tables("tblOvertime")) Is Nothing) Then
                MyBase.Tables.Add(New tblOvertimeDataTable(ds.Tables("tblOvertime")))
            End If
            If (Not (ds.Tables("tblWarnings")) Is Nothing) Then
                MyBase.Tables.Add(New tblWarningsDataTable(ds.Tables("tblWarnings")))
            End If
            If (Not (ds.Tables("tblDayParts")) Is Nothing) Then
                MyBase.Tables.Add(New tblDayPartsDataTable(ds.Tables("tblDayParts")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblAccessRightsCompany() As tblAccessRightsCompanyDataTable
        Get
            Return Me.tabletblAccessRightsCompany
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblAccessRightsDepartment() As tblAccessRightsDepartmentDataTable
        Get
            Return Me.tabletblAccessRightsDepartment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblAccessRightsLocation() As tblAccessRightsLocationDataTable
        Get
            Return Me.tabletblAccessRightsLocation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblAccessRightsShift() As tblAccessRightsShiftDataTable
        Get
            Return Me.tabletblAccessRightsShift
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblCompany() As tblCompanyDataTable
        Get
            Return Me.tabletblCompany
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblDepartment() As tblDepartmentDataTable
        Get
            Return Me.tabletblDepartment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblJob() As tblJobDataTable
        Get
            Return Me.tabletblJob
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblJury() As tblJuryDataTable
        Get
            Return Me.tabletblJury
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblLocation() As tblLocationDataTable
        Get
            Return Me.tabletblLocation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblPayType() As tblPayTypeDataTable
        Get
            Return Me.tabletblPayType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblPerson() As tblPersonDataTable
        Get
            Return Me.tabletblPerson
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblPTO() As tblPTODataTable
        Get
            Return Me.tabletblPTO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblTotals() As tblTotalsDataTable
        Get
            Return Me.tabletblTotals
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblTransactions() As tblTransactionsDataTable
        Get
            Return Me.tabletblTransactions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblVacation() As tblVacationDataTable
        Get
            Return Me.tabletblVacation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblShift() As tblShiftDataTable
        Get
            Return Me.tabletblShift
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblProfile() As tblProfileDataTable
        Get
            Return Me.tabletblProfile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblAccessUsers() As tblAccessUsersDataTable
        Get
            Return Me.tabletblAccessUsers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSystem() As tblSystemDataTable
        Get
            Return Me.tabletblSystem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblHolidays() As tblHolidaysDataTable
        Get
            Return Me.tabletblHolidays
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblOvertime() As tblOvertimeDataTable
        Get
            Return Me.tabletblOvertime
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblWarnings() As tblWarningsDataTable
        Get
            Return Me.tabletblWarnings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblDayParts() As tblDayPartsDataTable
        Get
            Return Me.tabletblDayParts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DSSetup = CType(MyBase.Clone,DSSetup)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblAccessRightsCompany")) Is Nothing) Then
                MyBase.Tables.Add(New tblAccessRightsCompanyDataTable(ds.Tables("tblAccessRightsCompany")))
            End If
            If (Not (ds.Tables("tblAccessRightsDepartment")) Is Nothing) Then
                MyBase.Tables.Add(New tblAccessRightsDepartmentDataTable(ds.Tables("tblAccessRightsDepartment")))
            End If
            If (Not (ds.Tables("tblAccessRightsLocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblAccessRightsLocationDataTable(ds.Tables("tblAccessRightsLocation")))
            End If
            If (Not (ds.Tables("tblAccessRightsShift")) Is Nothing) Then
                MyBase.Tables.Add(New tblAccessRightsShiftDataTable(ds.Tables("tblAccessRightsShift")))
            End If
            If (Not (ds.Tables("tblCompany")) Is Nothing) Then
                MyBase.Tables.Add(New tblCompanyDataTable(ds.Tables("tblCompany")))
            End If
            If (Not (ds.Tables("tblDepartment")) Is Nothing) Then
                MyBase.Tables.Add(New tblDepartmentDataTable(ds.Tables("tblDepartment")))
            End If
            If (Not (ds.Tables("tblJob")) Is Nothing) Then
                MyBase.Tables.Add(New tblJobDataTable(ds.Tables("tblJob")))
            End If
            If (Not (ds.Tables("tblJury")) Is Nothing) Then
                MyBase.Tables.Add(New tblJuryDataTable(ds.Tables("tblJury")))
            End If
            If (Not (ds.Tables("tblLocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationDataTable(ds.Tables("tblLocation")))
            End If
            If (Not (ds.Tables("tblPayType")) Is Nothing) Then
                MyBase.Tables.Add(New tblPayTypeDataTable(ds.Tables("tblPayType")))
            End If
            If (Not (ds.Tables("tblPerson")) Is Nothing) Then
                MyBase.Tables.Add(New tblPersonDataTable(ds.Tables("tblPerson")))
            End If
            If (Not (ds.Tables("tblPTO")) Is Nothing) Then
                MyBase.Tables.Add(New tblPTODataTable(ds.Tables("tblPTO")))
            End If
            If (Not (ds.Tables("tblTotals")) Is Nothing) Then
                MyBase.Tables.Add(New tblTotalsDataTable(ds.Tables("tblTotals")))
            End If
            If (Not (ds.Tables("tblTransactions")) Is Nothing) Then
                MyBase.Tables.Add(New tblTransactionsDataTable(ds.Tables("tblTransactions")))
            End If
            If (Not (ds.Tables("tblVacation")) Is Nothing) Then
                MyBase.Tables.Add(New tblVacationDataTable(ds.Tables("tblVacation")))
            End If
            If (Not (ds.Tables("tblShift")) Is Nothing) Then
                MyBase.Tables.Add(New tblShiftDataTable(ds.Tables("tblShift")))
            End If
            If (Not (ds.Tables("tblProfile")) Is Nothing) Then
                MyBase.Tables.Add(New tblProfileDataTable(ds.Tables("tblProfile")))
            End If
            If (Not (ds.Tables("tblAccessUsers")) Is Nothing) Then
                MyBase.Tables.Add(New tblAccessUsersDataTable(ds.Tables("tblAccessUsers")))
            End If
            If (Not (ds.Tables("tblSystem")) Is Nothing) Then
                MyBase.Tables.Add(New tblSystemDataTable(ds.Tables("tblSystem")))
            End If
            If (Not (ds.Tables("tblHolidays")) Is Nothing) Then
                MyBase.Tables.Add(New tblHolidaysDataTable(ds.Tables("tblHolidays")))
            End If
            If (Not (ds.Tables("tblOvertime")) Is Nothing) Then
                MyBase.Tables.Add(New tblOvertimeDataTable(ds.Tables("tblOvertime")))
            End If
            If (Not (ds.Tables("tblWarnings")) Is Nothing) Then
                MyBase.Tables.Add(New tblWarningsDataTable(ds.Tables("tblWarnings")))
            End If
            If (Not (ds.Tables("tblDayParts")) Is Nothing) Then
                MyBase.Tables.Add(New tblDayPartsDataTable(ds.Tables("tblDayParts")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
