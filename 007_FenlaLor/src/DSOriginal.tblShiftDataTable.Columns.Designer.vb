Option Strict Off
Option Explicit On

Partial Public Class DSOriginal
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblTotalsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblTotalsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DSOriginal = New DSOriginal()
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
            attribute2.FixedValue = "tblTotalsDataTable"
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
        
        Private Sub tblTotalsDataTable_tblTotalsRowChanging(ByVal sender As System.Object, ByVal e As tblTotalsRowChangeEvent)

        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblVacationDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblVacationRow)
        
        Private columnidxVacation As Global.System.Data.DataColumn
        
        Private columnShortDescription As Global.System.Data.DataColumn
        
        Private columnLongDescription As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblVacation"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idxVacationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidxVacation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShortDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShortDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LongDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLongDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblVacationRow
            Get
                Return CType(Me.Rows(index),tblVacationRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblVacationRowChanging As tblVacationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblVacationRowChanged As tblVacationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblVacationRowDeleting As tblVacationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblVacationRowDeleted As tblVacationRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblVacationRow(ByVal row As tblVacationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblVacationRow(ByVal idxVacation As Double, ByVal ShortDescription As String, ByVal LongDescription As String) As tblVacationRow
            Dim rowtblVacationRow As tblVacationRow = CType(Me.NewRow,tblVacationRow)
            Dim columnValuesArray() As Object = New Object() {idxVacation, ShortDescription, LongDescription}
            rowtblVacationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblVacationRow)
            Return rowtblVacationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByidxVacation(ByVal idxVacation As Double) As tblVacationRow
            Return CType(Me.Rows.Find(New Object() {idxVacation}),tblVacationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblVacationDataTable = CType(MyBase.Clone,tblVacationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblVacationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnidxVacation = MyBase.Columns("idxVacation")
            Me.columnShortDescription = MyBase.Columns("ShortDescription")
            Me.columnLongDescription = MyBase.Columns("LongDescription")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnidxVacation = New Global.System.Data.DataColumn("idxVacation", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxVacation)
            Me.columnShortDescription = New Global.System.Data.DataColumn("ShortDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShortDescription)
            Me.columnLongDescription = New Global.System.Data.DataColumn("LongDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLongDescription)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidxVacation}, true))
            Me.columnidxVacation.AllowDBNull = false
            Me.columnidxVacation.Unique = true
            Me.columnShortDescription.MaxLength = 50
            Me.columnLongDescription.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblVacationRow() As tblVacationRow
            Return CType(Me.NewRow,tblVacationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblVacationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblVacationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblVacationRowChangedEvent) Is Nothing) Then
                RaiseEvent tblVacationRowChanged(Me, New tblVacationRowChangeEvent(CType(e.Row,tblVacationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblVacationRowChangingEvent) Is Nothing) Then
                RaiseEvent tblVacationRowChanging(Me, New tblVacationRowChangeEvent(CType(e.Row,tblVacationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblVacationRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblVacationRowDeleted(Me, New tblVacationRowChangeEvent(CType(e.Row,tblVacationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblVacationRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblVacationRowDeleting(Me, New tblVacationRowChangeEvent(CType(e.Row,tblVacationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblVacationRow(ByVal row As tblVacationRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DSOriginal = New DSOriginal()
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
            attribute2.FixedValue = "tblVacationDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblShiftDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblShiftRow)
        
        Private columnidxShift As Global.System.Data.DataColumn
        
        Private columnptrCustomShift As Global.System.Data.DataColumn
        
        Private columnNameShift As Global.System.Data.DataColumn
        
        Private columnEnableLunches As Global.System.Data.DataColumn
        
        Private columnEnableAuto As Global.System.Data.DataColumn
        
        Private columnAutoShiftLen As Global.System.Data.DataColumn
        
        Private columnAutoTimeTilLunch As Global.System.Data.DataColumn
        
        Private columnAutoLunchLen As Global.System.Data.DataColumn
        
        Private columnEnableMon As Global.System.Data.DataColumn
        
        Private columnEnableTue As Global.System.Data.DataColumn
        
        Private columnEnableWed As Global.System.Data.DataColumn
        
        Private columnEnableThu As Global.System.Data.DataColumn
        
        Private columnEnableFri As Global.System.Data.DataColumn
        
        Private columnEnableSat As Global.System.Data.DataColumn
        
        Private columnEnableSun As Global.System.Data.DataColumn
        
        Private columnBeginMon As Global.System.Data.DataColumn
        
        Private columnBeginTue As Global.System.Data.DataColumn
        
        Private columnBeginWed As Global.System.Data.DataColumn
        
        Private columnBeginThu As Global.System.Data.DataColumn
        
        Private columnBeginFri As Global.System.Data.DataColumn
        
        Private columnBeginSat As Global.System.Data.DataColumn
        
        Private columnBeginSun As Global.System.Data.DataColumn
        
        Private columnEndMon As Global.System.Data.DataColumn
        
        Private columnEndTue As Global.System.Data.DataColumn
        
        Private columnEndWed As Global.System.Data.DataColumn
        
        Private columnEndThu As Global.System.Data.DataColumn
        
        Private columnEndFri As Global.System.Data.DataColumn
        
        Private columnEndSat As Global.System.Data.DataColumn
        
        Private columnEndSun As Global.System.Data.DataColumn
        
        Private columnLunchBeginMon As Global.System.Data.DataColumn
        
        Private columnLunchBeginTue As Global.System.Data.DataColumn
        
        Private columnLunchBeginWed As Global.System.Data.DataColumn
        
        Private columnLunchBeginThu As Global.System.Data.DataColumn
        
        Private columnLunchBeginFri As Global.System.Data.DataColumn
        
        Private columnLunchBeginSat As Global.System.Data.DataColumn
        
        Private columnLunchBeginSun As Global.System.Data.DataColumn
        
        Private columnLunchEndMon As Global.System.Data.DataColumn
        
        Private columnLunchEndTue As Global.System.Data.DataColumn
        
        Private columnLunchEndWed As Global.System.Data.DataColumn
        
        Private columnLunchEndThu As Global.System.Data.DataColumn
        
        Private columnLunchEndFri As Global.System.Data.DataColumn
        
        Private columnLunchEndSat As Global.System.Data.DataColumn
        
        Private columnLunchEndSun As Global.System.Data.DataColumn
        
        Private columnDayBoundary As Global.System.Data.DataColumn
        
        Private columnSnapInBeforeEnable As Global.System.Data.DataColumn
        
        Private columnSnapInBeforeTime As Global.System.Data.DataColumn
        
        Private columnSnapInAfterEnable As Global.System.Data.DataColumn
        
        Private columnSnapInAfterTime As Global.System.Data.DataColumn
        
        Private columnSnapOutBeforeEnable As Global.System.Data.DataColumn
        
        Private columnSnapOutBeforeTime As Global.System.Data.DataColumn
        
        Private columnSnapOutAfterEnable As Global.System.Data.DataColumn
        
        Private columnSnapOutAfterTime As Global.System.Data.DataColumn
        
        Private columnSnapLunchInBeforeEnable As Global.System.Data.DataColumn
        
        Private columnSnapLunchInBeforeTime As Global.System.Data.DataColumn
        
        Private columnSnapLunchInAfterEnable As Global.System.Data.DataColumn
        
        Private columnSnapLunchInAfterTime As Global.System.Data.DataColumn
        
        Private columnSnapLunchOutBeforeEnable As Global.System.Data.DataColumn
        
        Private columnSnapLunchOutBeforeTime As Global.System.Data.DataColumn
        
        Private columnSnapLunchOutAfterEnable As Global.System.Data.DataColumn
        
        Private columnSnapLunchOutAfterTime As Global.System.Data.DataColumn
        
        Private columnInEarlyEnable As Global.System.Data.DataColumn
        
        Private columnInEarlyTime As Global.System.Data.DataColumn
        
        Private columnInLateEnable As Global.System.Data.DataColumn
        
        Private columnInLateTime As Global.System.Data.DataColumn
        
        Private columnOutEarlyEnable As Global.System.Data.DataColumn
        
        Private columnOutEarlyTime As Global.System.Data.DataColumn
        
        Private columnOutLateEnable As Global.System.Data.DataColumn
        
        Private columnOutLateTime As Global.System.Data.DataColumn
        
        Private columnLunchInEarlyEnable As Global.System.Data.DataColumn
        
        Private columnLunchInEarlyTime As Global.System.Data.DataColumn
        
        Private columnLunchInLateEnable As Global.System.Data.DataColumn
        
        Private columnLunchInLateTime As Global.System.Data.DataColumn
        
        Private columnLunchOutEarlyEnable As Global.System.Data.DataColumn
        
        Private columnLunchOutEarlyTime As Global.System.Data.DataColumn
        
        Private columnLunchOutLateEnable As Global.System.Data.DataColumn
        
        Private columnLunchOutLateTime As Global.System.Data.DataColumn
        
        Private columnSortPriority As Global.System.Data.DataColumn
        
        Private columnDeleted As Global.System.Data.DataColumn
        
        Private columnBreakTime As Global.System.Data.DataColumn
        
        Private columnEnableIgnore As Global.System.Data.DataColumn
        
        Private columnExcessTime As Global.System.Data.DataColumn
        
        Private columnEnableExcess As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblShift"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idxShiftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidxShift
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ptrCustomShiftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptrCustomShift
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameShiftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameShift
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EnableLunchesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableLunches
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EnableAutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableAuto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AutoShiftLenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoShiftLen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AutoTimeTilLunchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoTimeTilLunch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AutoLunchLenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoLunchLen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EnableMonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableMon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EnableTueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableTue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EnableWedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableWed
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblShiftRowChanging As tblShiftRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblShiftRowChanged As tblShiftRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblShiftRowDeleting As tblShiftRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblShiftRowDeleted As tblShiftRowChangeEventHandler
        
    End Class
    
End Class
