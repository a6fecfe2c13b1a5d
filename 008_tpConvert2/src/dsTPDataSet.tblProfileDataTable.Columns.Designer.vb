Partial Public Class dsTPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblPersonDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblPersonRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblPersonRow(ByVal row As tblPersonRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblPersonRow( _
                    ByVal idxPerson As Double,  _
                    ByVal NameLast As String,  _
                    ByVal NameFirst As String,  _
                    ByVal NameMiddle As String,  _
                    ByVal NameLong As String,  _
                    ByVal SSN As String,  _
                    ByVal DateBirth As Date,  _
                    ByVal Phone As String,  _
                    ByVal Address As String,  _
                    ByVal Deleted As Boolean) As tblPersonRow
            Dim rowtblPersonRow As tblPersonRow = CType(Me.NewRow,tblPersonRow)
            Dim columnValuesArray() As Object = New Object() {idxPerson, NameLast, NameFirst, NameMiddle, NameLong, SSN, DateBirth, Phone, Address, Deleted}
            rowtblPersonRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblPersonRow)
            Return rowtblPersonRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidxPerson(ByVal idxPerson As Double) As tblPersonRow
            Return CType(Me.Rows.Find(New Object() {idxPerson}),tblPersonRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblPersonDataTable = CType(MyBase.Clone,tblPersonDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblPersonDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidxPerson = MyBase.Columns("idxPerson")
            Me.columnNameLast = MyBase.Columns("NameLast")
            Me.columnNameFirst = MyBase.Columns("NameFirst")
            Me.columnNameMiddle = MyBase.Columns("NameMiddle")
            Me.columnNameLong = MyBase.Columns("NameLong")
            Me.columnSSN = MyBase.Columns("SSN")
            Me.columnDateBirth = MyBase.Columns("DateBirth")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnDeleted = MyBase.Columns("Deleted")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidxPerson = New Global.System.Data.DataColumn("idxPerson", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxPerson)
            Me.columnNameLast = New Global.System.Data.DataColumn("NameLast", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameLast)
            Me.columnNameFirst = New Global.System.Data.DataColumn("NameFirst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameFirst)
            Me.columnNameMiddle = New Global.System.Data.DataColumn("NameMiddle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameMiddle)
            Me.columnNameLong = New Global.System.Data.DataColumn("NameLong", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameLong)
            Me.columnSSN = New Global.System.Data.DataColumn("SSN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSN)
            Me.columnDateBirth = New Global.System.Data.DataColumn("DateBirth", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateBirth)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnDeleted = New Global.System.Data.DataColumn("Deleted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleted)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidxPerson}, true))
            Me.columnidxPerson.AllowDBNull = false
            Me.columnidxPerson.Unique = true
            Me.columnNameLast.MaxLength = 25
            Me.columnNameFirst.MaxLength = 25
            Me.columnNameMiddle.MaxLength = 25
            Me.columnNameLong.MaxLength = 75
            Me.columnSSN.MaxLength = 15
            Me.columnPhone.MaxLength = 20
            Me.columnAddress.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblPersonRow() As tblPersonRow
            Return CType(Me.NewRow,tblPersonRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblPersonRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblPersonRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblPersonRowChangedEvent) Is Nothing) Then
                RaiseEvent tblPersonRowChanged(Me, New tblPersonRowChangeEvent(CType(e.Row,tblPersonRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblPersonRowChangingEvent) Is Nothing) Then
                RaiseEvent tblPersonRowChanging(Me, New tblPersonRowChangeEvent(CType(e.Row,tblPersonRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblPersonRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblPersonRowDeleted(Me, New tblPersonRowChangeEvent(CType(e.Row,tblPersonRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblPersonRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblPersonRowDeleting(Me, New tblPersonRowChangeEvent(CType(e.Row,tblPersonRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblPersonRow(ByVal row As tblPersonRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsTPDataSet = New dsTPDataSet()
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
            attribute2.FixedValue = "tblPersonDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblProfileDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblProfileRow)
        
        Private columnidxProfile As Global.System.Data.DataColumn
        
        Private columnptrPerson As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnNameDisplay As Global.System.Data.DataColumn
        
        Private columnNameLong As Global.System.Data.DataColumn
        
        Private columnActive As Global.System.Data.DataColumn
        
        Private columnPIN As Global.System.Data.DataColumn
        
        Private columnAutoLunch As Global.System.Data.DataColumn
        
        Private columnAutoLunchTime As Global.System.Data.DataColumn
        
        Private columnForcedInOut As Global.System.Data.DataColumn
        
        Private columnAltID As Global.System.Data.DataColumn
        
        Private columnTitle As Global.System.Data.DataColumn
        
        Private columnDateStart As Global.System.Data.DataColumn
        
        Private columnDateEnd As Global.System.Data.DataColumn
        
        Private columnPayRate As Global.System.Data.DataColumn
        
        Private columnQuickbooksID As Global.System.Data.DataColumn
        
        Private columnPtrCompany As Global.System.Data.DataColumn
        
        Private columnPtrShift As Global.System.Data.DataColumn
        
        Private columnPtrDepartment As Global.System.Data.DataColumn
        
        Private columnPtrPayType As Global.System.Data.DataColumn
        
        Private columnPtrHoliday As Global.System.Data.DataColumn
        
        Private columnPtrLocation As Global.System.Data.DataColumn
        
        Private columnIDEnable As Global.System.Data.DataColumn
        
        Private columnPINEnable As Global.System.Data.DataColumn
        
        Private columnPrompt1Enable As Global.System.Data.DataColumn
        
        Private columnptrJob1 As Global.System.Data.DataColumn
        
        Private columnDeptChangeEnable As Global.System.Data.DataColumn
        
        Private columnShiftChangeEnable As Global.System.Data.DataColumn
        
        Private columniButton As Global.System.Data.DataColumn
        
        Private columnSnapToEnable As Global.System.Data.DataColumn
        
        Private columnOnTimeEnable As Global.System.Data.DataColumn
        
        Private columnProfileType As Global.System.Data.DataColumn
        
        Private columnKeyCodeEnable As Global.System.Data.DataColumn
        
        Private columnKeyCode As Global.System.Data.DataColumn
        
        Private columnDeleted As Global.System.Data.DataColumn
        
        Private columniButtonFamily As Global.System.Data.DataColumn
        
        Private columniButtonCS As Global.System.Data.DataColumn
        
        Private columniButtonColor As Global.System.Data.DataColumn
        
        Private columnException As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblProfile"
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
        Public ReadOnly Property idxProfileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidxProfile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ptrPersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptrPerson
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameDisplayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameDisplay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameLongColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameLong
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AutoLunchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoLunch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AutoLunchTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoLunchTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ForcedInOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForcedInOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AltIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateStart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateEnd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuickbooksIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuickbooksID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PtrCompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtrCompany
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PtrShiftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtrShift
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PtrDepartmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtrDepartment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PtrPayTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtrPayType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PtrHolidayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtrHoliday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PtrLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtrLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PINEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPINEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prompt1EnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrompt1Enable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ptrJob1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnptrJob1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeptChangeEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeptChangeEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShiftChangeEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShiftChangeEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property iButtonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniButton
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SnapToEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSnapToEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OnTimeEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOnTimeEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProfileTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfileType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KeyCodeEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyCodeEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KeyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property iButtonFamilyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniButtonFamily
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property iButtonCSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniButtonCS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property iButtonColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniButtonColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExceptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnException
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblProfileRow
            Get
                Return CType(Me.Rows(index),tblProfileRow)
            End Get
        End Property
        
        Public Event tblProfileRowChanging As tblProfileRowChangeEventHandler
        
        Public Event tblProfileRowChanged As tblProfileRowChangeEventHandler
        
        Public Event tblProfileRowDeleting As tblProfileRowChangeEventHandler
        
        Public Event tblProfileRowDeleted As tblProfileRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblProfileRow(ByVal row As tblProfileRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
