' Defines part of a strongly typed DataSet: an XML schema provider for the overtime table and a
' complete typed table for system settings. tblSystemDataTable creates its 29 columns and primary
' key in InitClass during construction and caches each column in a field. InitVars re-binds those
' fields by name after cloning or deserialization. Typed add, find, remove and row-change members
' wrap the base DataTable calls, and NewRowFromBuilder makes every row a tblSystemRow.
' GetTypedTableSchema describes the overtime table for XML serialization and adds the dataset's
' schema to the caller's schema set once.
Partial Public Class dsTPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblOvertimeDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblOvertimeRow)
        
        ''' <summary>
        ''' Builds the complex type that XML serialization uses for the overtime table: two
        ''' any-element wildcards plus two fixed attributes that carry the dataset namespace and the
        ''' table type name. As a side effect, it adds the dataset's own schema to xs unless a
        ''' byte-identical schema with the same target namespace is already there. This keeps
        ''' repeated calls from adding the same schema twice.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A throwaway dataset instance is built only to read its Namespace and its
            ' serializable schema, so every call pays for constructing the full dataset.
            Dim ds As dsTPDataSet = New dsTPDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' The first wildcard admits zero to unbounded elements from the XML Schema namespace
            ' (MaxOccurs is Decimal.MaxValue). Lax processing validates an element only when a
            ' declaration for it is found.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' The second wildcard requires exactly one element from the diffgram namespace:
            ' MinOccurs is 1, and MaxOccurs keeps its default of 1.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' A fixed-value attribute lets a reader check that the serialized content belongs to
            ' this dataset's namespace before it maps the payload.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            ' This fixed name identifies the table class that the payload should be read into.
            attribute2.FixedValue = "tblOvertimeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is obtained here so it can be compared with, or added to, the
            ' caller's schema set.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The byte comparison only runs when xs already holds some schema for the same target
            ' namespace. Otherwise control goes straight to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1. Those bytes are the reference
                    ' that every candidate schema is compared against.
                    dsSchema.Write(s1)
                    ' The enumeration is limited to the schemas registered under the dataset's
                    ' target namespace, so schemas from other namespaces are never compared.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each candidate is written, so it holds only the
                        ' current schema's bytes and not leftovers from the previous candidate.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot be equal, so the byte loop runs only
                        ' when the lengths match.
                        If (s1.Length = s2.Length) Then
                            ' Both positions are rewound because writing left them at the end of
                            ' each stream.
                            s1.Position = 0
                            s2.Position = 0

                            ' Both streams advance in lockstep, and the loop stops after the first
                            ' unequal byte or at the end of s1. For example, with two 500-byte
                            ' streams that first differ at byte 200, the failed read leaves
                            ' Position at 200. That is not 500, so the next candidate is tried.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' When the loop ran all the way through s1, the candidate is treated
                            ' as the same schema. The type is returned without adding a duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block closes both memory streams whether the loop returns early,
                    ' finishes without a match, or a Write call throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' This is reached when no schema for the namespace exists or no candidate matched, so
            ' the dataset schema is registered in the caller's set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class tblSystemDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblSystemRow)
        
        ''' <summary>
        ''' Each column field is a cached reference into MyBase.Columns. InitClass creates these
        ''' fields, InitVars rebinds them by column name, and the read-only ...Column properties
        ''' return them. All of them are Nothing until one of those two methods has run.
        ''' </summary>
        Private columnidxSystem As Global.System.Data.DataColumn
        
        Private columnDBVersion As Global.System.Data.DataColumn
        
        Private columnJob1Enable As Global.System.Data.DataColumn
        
        Private columnUserDefined1Enable As Global.System.Data.DataColumn
        
        Private columnData1PromptText As Global.System.Data.DataColumn
        
        Private columnData1PromptLength As Global.System.Data.DataColumn
        
        Private columnUserIDLength As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TimeBeforeAutoLunch is stored as an Integer. Its unit is not fixed by this table.
        ''' </summary>
        Private columnTimeBeforeAutoLunch As Global.System.Data.DataColumn
        
        Private columnStartDatePeriod As Global.System.Data.DataColumn
        
        Private columnEndDatePeriod As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' InBuffer and OutBuffer are Short columns, so values outside the 16-bit signed range
        ''' cannot be stored.
        ''' </summary>
        Private columnInBuffer As Global.System.Data.DataColumn
        
        Private columnOutBuffer As Global.System.Data.DataColumn
        
        Private columnSerialNumber As Global.System.Data.DataColumn
        
        Private columnRegistrationDate As Global.System.Data.DataColumn
        
        Private columnFirstName As Global.System.Data.DataColumn
        
        Private columnLastName As Global.System.Data.DataColumn
        
        Private columnCompany As Global.System.Data.DataColumn
        
        Private columnAddress1 As Global.System.Data.DataColumn
        
        Private columnAddress2 As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnPostalCode As Global.System.Data.DataColumn
        
        Private columnCountry As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        Private columnLastHolidayInsertion As Global.System.Data.DataColumn
        
        Private columnAMPM As Global.System.Data.DataColumn
        
        Private columnExtractedTimePeriod As Global.System.Data.DataColumn
        
        Private columnNeedsToBeCalculated As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates an empty tblSystem table with its full column set and primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSystem"
            ' BeginInit and EndInit bracket InitClass, so columns and the primary-key constraint
            ' are added while the table is in initialization mode.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table but copies no columns or rows.
        ''' InitClass is not called here, so the column fields stay Nothing until InitVars runs. The
        ''' table passed in must belong to a DataSet, because each comparison reads table.DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' DataSet's values. When they match, this table keeps inheriting them from whatever
            ' DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture-name strings rather than by object reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally because they are not inherited
            ' from the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the table, including its columns, from serialized data.
        ''' InitClass is not run here, so InitVars must point the cached fields at the restored
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' idxSystem is a Double primary-key column that rejects null and duplicate values.
        ''' FindByidxSystem searches on it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property idxSystemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidxSystem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DBVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDBVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Job1EnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJob1Enable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property UserDefined1EnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserDefined1Enable
            End Get
        End Property
        
        ''' <summary>
        ''' Data1PromptText is limited to 35 characters by InitClass, and assigning a longer string
        ''' throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Data1PromptTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnData1PromptText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Data1PromptLengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnData1PromptLength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property UserIDLengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserIDLength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TimeBeforeAutoLunchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeBeforeAutoLunch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property StartDatePeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDatePeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property EndDatePeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndDatePeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property InBufferColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInBuffer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property OutBufferColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutBuffer
            End Get
        End Property
        
        ''' <summary>
        ''' SerialNumber is limited to 21 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SerialNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property RegistrationDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistrationDate
            End Get
        End Property
        
        ''' <summary>
        ''' FirstName and LastName are each limited to 30 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property LastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompany
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property
        
        ''' <summary>
        ''' PostalCode is limited to 20 characters, and Phone is limited to 25.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PostalCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostalCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property LastHolidayInsertionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastHolidayInsertion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property AMPMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAMPM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ExtractedTimePeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtractedTimePeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NeedsToBeCalculatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNeedsToBeCalculated
            End Get
        End Property
        
        ''' <summary>
        ''' Count equals Rows.Count, which includes rows that are marked Deleted but not yet
        ''' accepted. It is hidden from designer property grids by Browsable(false).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the row at a zero-based position. The cast succeeds because NewRowFromBuilder
        ''' makes every row a tblSystemRow, and an out-of-range index throws from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSystemRow
            Get
                Return CType(Me.Rows(index),tblSystemRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four typed events are raised by the OnRow* overrides below, after the base
        ''' DataTable events for the same change.
        ''' </summary>
        Public Event tblSystemRowChanging As tblSystemRowChangeEventHandler
        
        Public Event tblSystemRowChanged As tblSystemRowChangeEventHandler
        
        Public Event tblSystemRowDeleting As tblSystemRowChangeEventHandler
        
        Public Event tblSystemRowDeleted As tblSystemRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that was created by this table, normally through NewtblSystemRow. Adding a
        ''' row that belongs to another table, or one already added, throws from Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddtblSystemRow(ByVal row As tblSystemRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates and appends a row from positional values and returns it. Value-typed parameters
        ''' always store a value, so this overload cannot leave the Boolean, numeric or Date columns
        ''' null. A duplicate idxSystem fails the primary-key constraint when the row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddtblSystemRow( _
                    ByVal idxSystem As Double,  _
                    ByVal DBVersion As Double,  _
                    ByVal Job1Enable As Boolean,  _
                    ByVal UserDefined1Enable As Boolean,  _
                    ByVal Data1PromptText As String,  _
                    ByVal Data1PromptLength As Short,  _
                    ByVal UserIDLength As Short,  _
                    ByVal TimeBeforeAutoLunch As Integer,  _
                    ByVal StartDatePeriod As Date,  _
                    ByVal EndDatePeriod As Date,  _
                    ByVal InBuffer As Short,  _
                    ByVal OutBuffer As Short,  _
                    ByVal SerialNumber As String,  _
                    ByVal RegistrationDate As Date,  _
                    ByVal FirstName As String,  _
                    ByVal LastName As String,  _
                    ByVal Company As String,  _
                    ByVal Address1 As String,  _
                    ByVal Address2 As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal PostalCode As String,  _
                    ByVal Country As String,  _
                    ByVal Email As String,  _
                    ByVal Phone As String,  _
                    ByVal LastHolidayInsertion As Date,  _
                    ByVal AMPM As Boolean,  _
                    ByVal ExtractedTimePeriod As Boolean,  _
                    ByVal NeedsToBeCalculated As Boolean) As tblSystemRow
            ' NewRow goes through NewRowFromBuilder, so the cast to tblSystemRow succeeds. The new
            ' row is still detached at this point.
            Dim rowtblSystemRow As tblSystemRow = CType(Me.NewRow,tblSystemRow)
            ' The array order must match the column order in InitClass, because ItemArray assigns
            ' values by position. For example, the fifth element, Data1PromptText, lands in the
            ' fifth column. Reordering either list would silently store values in the wrong
            ' columns or fail type conversion.
            Dim columnValuesArray() As Object = New Object() {idxSystem, DBVersion, Job1Enable, UserDefined1Enable, Data1PromptText, Data1PromptLength, UserIDLength, TimeBeforeAutoLunch, StartDatePeriod, EndDatePeriod, InBuffer, OutBuffer, SerialNumber, RegistrationDate, FirstName, LastName, Company, Address1, Address2, City, State, PostalCode, Country, Email, Phone, LastHolidayInsertion, AMPM, ExtractedTimePeriod, NeedsToBeCalculated}
            ' ItemArray converts each value to its column's type and applies MaxLength. A value
            ' that is too long or cannot be converted throws before the row is added.
            rowtblSystemRow.ItemArray = columnValuesArray
            ' The unique and non-null rules on idxSystem are checked when the row joins the table,
            ' so a bad row never becomes part of Rows.
            Me.Rows.Add(rowtblSystemRow)
            Return rowtblSystemRow
        End Function
        
        ''' <summary>
        ''' Rows.Find works only because InitClass made idxSystem the primary key. It returns
        ''' Nothing when no row has the given value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByidxSystem(ByVal idxSystem As Double) As tblSystemRow
            Return CType(Me.Rows.Find(New Object() {idxSystem}),tblSystemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the table's structure into an instance obtained from
            ' CreateInstance.
            Dim cln As tblSystemDataTable = CType(MyBase.Clone,tblSystemDataTable)
            ' InitVars rebinds the cached fields to the clone's own columns by name, so the
            ' clone's column properties do not refer to this table's columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class uses this method when it needs a new instance of the same table type, for
        ''' example during Clone, so copies stay tblSystemDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSystemDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up every column by name in the existing Columns collection. A name not found
        ''' leaves that field Nothing rather than throwing, so a renamed column shows up only when
        ''' its property is first used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnidxSystem = MyBase.Columns("idxSystem")
            Me.columnDBVersion = MyBase.Columns("DBVersion")
            Me.columnJob1Enable = MyBase.Columns("Job1Enable")
            Me.columnUserDefined1Enable = MyBase.Columns("UserDefined1Enable")
            Me.columnData1PromptText = MyBase.Columns("Data1PromptText")
            Me.columnData1PromptLength = MyBase.Columns("Data1PromptLength")
            Me.columnUserIDLength = MyBase.Columns("UserIDLength")
            Me.columnTimeBeforeAutoLunch = MyBase.Columns("TimeBeforeAutoLunch")
            Me.columnStartDatePeriod = MyBase.Columns("StartDatePeriod")
            Me.columnEndDatePeriod = MyBase.Columns("EndDatePeriod")
            Me.columnInBuffer = MyBase.Columns("InBuffer")
            Me.columnOutBuffer = MyBase.Columns("OutBuffer")
            Me.columnSerialNumber = MyBase.Columns("SerialNumber")
            Me.columnRegistrationDate = MyBase.Columns("RegistrationDate")
            Me.columnFirstName = MyBase.Columns("FirstName")
            Me.columnLastName = MyBase.Columns("LastName")
            Me.columnCompany = MyBase.Columns("Company")
            Me.columnAddress1 = MyBase.Columns("Address1")
            Me.columnAddress2 = MyBase.Columns("Address2")
            Me.columnCity = MyBase.Columns("City")
            Me.columnState = MyBase.Columns("State")
            Me.columnPostalCode = MyBase.Columns("PostalCode")
            Me.columnCountry = MyBase.Columns("Country")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnLastHolidayInsertion = MyBase.Columns("LastHolidayInsertion")
            Me.columnAMPM = MyBase.Columns("AMPM")
            Me.columnExtractedTimePeriod = MyBase.Columns("ExtractedTimePeriod")
            Me.columnNeedsToBeCalculated = MyBase.Columns("NeedsToBeCalculated")
        End Sub
        
        ''' <summary>
        ''' Defines the schema: 29 columns in a fixed order, the primary key on idxSystem, and
        ''' string length limits. The order here is the position order that AddtblSystemRow's value
        ''' array relies on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            ' MappingType.Element makes each column serialize as a child element of the row in XML
            ' rather than as an attribute.
            Me.columnidxSystem = New Global.System.Data.DataColumn("idxSystem", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxSystem)
            Me.columnDBVersion = New Global.System.Data.DataColumn("DBVersion", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDBVersion)
            Me.columnJob1Enable = New Global.System.Data.DataColumn("Job1Enable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJob1Enable)
            Me.columnUserDefined1Enable = New Global.System.Data.DataColumn("UserDefined1Enable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserDefined1Enable)
            Me.columnData1PromptText = New Global.System.Data.DataColumn("Data1PromptText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData1PromptText)
            Me.columnData1PromptLength = New Global.System.Data.DataColumn("Data1PromptLength", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData1PromptLength)
            Me.columnUserIDLength = New Global.System.Data.DataColumn("UserIDLength", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserIDLength)
            Me.columnTimeBeforeAutoLunch = New Global.System.Data.DataColumn("TimeBeforeAutoLunch", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeBeforeAutoLunch)
            Me.columnStartDatePeriod = New Global.System.Data.DataColumn("StartDatePeriod", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDatePeriod)
            Me.columnEndDatePeriod = New Global.System.Data.DataColumn("EndDatePeriod", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndDatePeriod)
            Me.columnInBuffer = New Global.System.Data.DataColumn("InBuffer", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInBuffer)
            Me.columnOutBuffer = New Global.System.Data.DataColumn("OutBuffer", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutBuffer)
            Me.columnSerialNumber = New Global.System.Data.DataColumn("SerialNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialNumber)
            Me.columnRegistrationDate = New Global.System.Data.DataColumn("RegistrationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistrationDate)
            Me.columnFirstName = New Global.System.Data.DataColumn("FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstName)
            Me.columnLastName = New Global.System.Data.DataColumn("LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastName)
            Me.columnCompany = New Global.System.Data.DataColumn("Company", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompany)
            Me.columnAddress1 = New Global.System.Data.DataColumn("Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1)
            Me.columnAddress2 = New Global.System.Data.DataColumn("Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnPostalCode = New Global.System.Data.DataColumn("PostalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostalCode)
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnLastHolidayInsertion = New Global.System.Data.DataColumn("LastHolidayInsertion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastHolidayInsertion)
            Me.columnAMPM = New Global.System.Data.DataColumn("AMPM", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAMPM)
            Me.columnExtractedTimePeriod = New Global.System.Data.DataColumn("ExtractedTimePeriod", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtractedTimePeriod)
            Me.columnNeedsToBeCalculated = New Global.System.Data.DataColumn("NeedsToBeCalculated", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNeedsToBeCalculated)
            ' The final True argument marks this unique constraint as the primary key, which sets
            ' PrimaryKey to idxSystem and makes Rows.Find usable.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidxSystem}, true))
            ' Setting idxSystem to disallow null means a row must carry an idxSystem value before
            ' it can be added.
            Me.columnidxSystem.AllowDBNull = false
            Me.columnidxSystem.Unique = true
            ' MaxLength applies only to these string columns. Other columns keep the default of
            ' -1, meaning no length limit, and a longer string throws when it is assigned.
            Me.columnData1PromptText.MaxLength = 35
            Me.columnSerialNumber.MaxLength = 21
            Me.columnFirstName.MaxLength = 30
            Me.columnLastName.MaxLength = 30
            Me.columnCompany.MaxLength = 50
            Me.columnAddress1.MaxLength = 50
            Me.columnAddress2.MaxLength = 50
            Me.columnCity.MaxLength = 50
            Me.columnState.MaxLength = 30
            Me.columnPostalCode.MaxLength = 20
            Me.columnCountry.MaxLength = 50
            Me.columnEmail.MaxLength = 50
            Me.columnPhone.MaxLength = 25
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row with column defaults. It stays outside the table until it
        ''' is passed to AddtblSystemRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewtblSystemRow() As tblSystemRow
            Return CType(Me.NewRow,tblSystemRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this method, so every row in this table is created as a
        ''' tblSystemRow. The casts elsewhere in this class rely on that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSystemRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base DataTable, which uses it when it creates row
        ''' arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSystemRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so ordinary RowChanged subscribers see the change before
        ''' tblSystemRowChanged subscribers do. The cast of e.Row is valid because all rows are
        ''' typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblSystemRowChanged(Me, New tblSystemRowChangeEvent(CType(e.Row,tblSystemRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed, after the base RowChanging event. The action in e
        ''' tells whether the row is being added, changed or committed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblSystemRowChanging(Me, New tblSystemRowChangeEvent(CType(e.Row,tblSystemRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after a row is deleted, following the base RowDeleted event. The row is still in
        ''' Rows, in the Deleted state, until changes are accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblSystemRowDeleted(Me, New tblSystemRowChangeEvent(CType(e.Row,tblSystemRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before a delete takes effect, after the base RowDeleting event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblSystemRowDeleting(Me, New tblSystemRowChangeEvent(CType(e.Row,tblSystemRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that deletion at once, so the row leaves Rows
        ''' entirely and is not kept as a pending Deleted row. To keep the deletion pending, call
        ''' Delete on the row instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemovetblSystemRow(ByVal row As tblSystemRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
