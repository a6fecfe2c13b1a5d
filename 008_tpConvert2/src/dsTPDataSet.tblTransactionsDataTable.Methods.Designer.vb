Option Strict Off
Option Explicit On

Partial Public Class dsTPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblTransactionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblTransactionsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblTransactionsRow( _
                    ByVal idxTransaction As Double,  _
                    ByVal parenttblProfileRowBytblProfiletblTransactions As tblProfileRow,  _
                    ByVal Status As Integer,  _
                    ByVal TransDate As Date,  _
                    ByVal OnTimeStatus As Short,  _
                    ByVal Snapped As Boolean,  _
                    ByVal TransType As Short,  _
                    ByVal parenttblDepartmentRowBytblDepartmenttblTransactions As tblDepartmentRow,  _
                    ByVal parenttblShiftRowBytblShifttblTransactions As tblShiftRow,  _
                    ByVal parenttblLocationRowBytblLocationtblTransactions As tblLocationRow,  _
                    ByVal parenttblCompanyRowBytblCompanytblTransactions As tblCompanyRow,  _
                    ByVal TransTotal As Integer,  _
                    ByVal WeekTotal As Integer,  _
                    ByVal RunningTotal As Integer,  _
                    ByVal Deleted As Boolean,  _
                    ByVal Modified As Boolean,  _
                    ByVal Inserted As Boolean,  _
                    ByVal ptrAccessUser As Double,  _
                    ByVal TimeAmount As Integer,  _
                    ByVal Note As String,  _
                    ByVal StationName As String,  _
                    ByVal ptrJob1 As Double,  _
                    ByVal DailyTotal As Integer,  _
                    ByVal inptrPrevTrans As Double,  _
                    ByVal inptrModified As Double,  _
                    ByVal dollarAmount As Decimal,  _
                    ByVal CalcAsTransDate As Date,  _
                    ByVal AutoLunchValue As Integer,  _
                    ByVal NotCurrent As Boolean,  _
                    ByVal ModifiedDate As Date,  _
                    ByVal LeaveUnSnapped As Boolean,  _
                    ByVal OT1Total As Integer,  _
                    ByVal OT2Total As Integer,  _
                    ByVal OT3Total As Integer,  _
                    ByVal RegularTime As Integer,  _
                    ByVal RegularTotal As Integer,  _
                    ByVal OT1 As Integer,  _
                    ByVal OT2 As Integer,  _
                    ByVal OT3 As Integer,  _
                    ByVal OnTimeAmount As Integer,  _
                    ByVal OutTransTotal As Integer,  _
                    ByVal Ignore As Boolean) As tblTransactionsRow
            Dim rowtblTransactionsRow As tblTransactionsRow = CType(Me.NewRow,tblTransactionsRow)
            Dim columnValuesArray() As Object = New Object() {idxTransaction, Nothing, Status, TransDate, OnTimeStatus, Snapped, TransType, Nothing, Nothing, Nothing, Nothing, TransTotal, WeekTotal, RunningTotal, Deleted, Modified, Inserted, ptrAccessUser, TimeAmount, Note, StationName, ptrJob1, DailyTotal, inptrPrevTrans, inptrModified, dollarAmount, CalcAsTransDate, AutoLunchValue, NotCurrent, ModifiedDate, LeaveUnSnapped, OT1Total, OT2Total, OT3Total, RegularTime, RegularTotal, OT1, OT2, OT3, OnTimeAmount, OutTransTotal, Ignore}
            If (Not (parenttblProfileRowBytblProfiletblTransactions) Is Nothing) Then
                columnValuesArray(1) = parenttblProfileRowBytblProfiletblTransactions(0)
            End If
            If (Not (parenttblDepartmentRowBytblDepartmenttblTransactions) Is Nothing) Then
                columnValuesArray(7) = parenttblDepartmentRowBytblDepartmenttblTransactions(0)
            End If
            If (Not (parenttblShiftRowBytblShifttblTransactions) Is Nothing) Then
                columnValuesArray(8) = parenttblShiftRowBytblShifttblTransactions(0)
            End If
            If (Not (parenttblLocationRowBytblLocationtblTransactions) Is Nothing) Then
                columnValuesArray(9) = parenttblLocationRowBytblLocationtblTransactions(0)
            End If
            If (Not (parenttblCompanyRowBytblCompanytblTransactions) Is Nothing) Then
                columnValuesArray(10) = parenttblCompanyRowBytblCompanytblTransactions(0)
            End If
            rowtblTransactionsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblTransactionsRow)
            Return rowtblTransactionsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidxTransaction(ByVal idxTransaction As Double) As tblTransactionsRow
            Return CType(Me.Rows.Find(New Object() {idxTransaction}),tblTransactionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblTransactionsDataTable = CType(MyBase.Clone,tblTransactionsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblTransactionsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidxTransaction = MyBase.Columns("idxTransaction")
            Me.columnptrProfile = MyBase.Columns("ptrProfile")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnTransDate = MyBase.Columns("TransDate")
            Me.columnOnTimeStatus = MyBase.Columns("OnTimeStatus")
            Me.columnSnapped = MyBase.Columns("Snapped")
            Me.columnTransType = MyBase.Columns("TransType")
            Me.columnptrDepartment = MyBase.Columns("ptrDepartment")
            Me.columnptrShift = MyBase.Columns("ptrShift")
            Me.columnptrLocation = MyBase.Columns("ptrLocation")
            Me.columnptrCompany = MyBase.Columns("ptrCompany")
            Me.columnTransTotal = MyBase.Columns("TransTotal")
            Me.columnWeekTotal = MyBase.Columns("WeekTotal")
            Me.columnRunningTotal = MyBase.Columns("RunningTotal")
            Me.columnDeleted = MyBase.Columns("Deleted")
            Me.columnModified = MyBase.Columns("Modified")
            Me.columnInserted = MyBase.Columns("Inserted")
            Me.columnptrAccessUser = MyBase.Columns("ptrAccessUser")
            Me.columnTimeAmount = MyBase.Columns("TimeAmount")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnStationName = MyBase.Columns("StationName")
            Me.columnptrJob1 = MyBase.Columns("ptrJob1")
            Me.columnDailyTotal = MyBase.Columns("DailyTotal")
            Me.columninptrPrevTrans = MyBase.Columns("inptrPrevTrans")
            Me.columninptrModified = MyBase.Columns("inptrModified")
            Me.columndollarAmount = MyBase.Columns("dollarAmount")
            Me.columnCalcAsTransDate = MyBase.Columns("CalcAsTransDate")
            Me.columnAutoLunchValue = MyBase.Columns("AutoLunchValue")
            Me.columnNotCurrent = MyBase.Columns("NotCurrent")
            Me.columnModifiedDate = MyBase.Columns("ModifiedDate")
            Me.columnLeaveUnSnapped = MyBase.Columns("LeaveUnSnapped")
            Me.columnOT1Total = MyBase.Columns("OT1Total")
            Me.columnOT2Total = MyBase.Columns("OT2Total")
            Me.columnOT3Total = MyBase.Columns("OT3Total")
            Me.columnRegularTime = MyBase.Columns("RegularTime")
            Me.columnRegularTotal = MyBase.Columns("RegularTotal")
            Me.columnOT1 = MyBase.Columns("OT1")
            Me.columnOT2 = MyBase.Columns("OT2")
            Me.columnOT3 = MyBase.Columns("OT3")
            Me.columnOnTimeAmount = MyBase.Columns("OnTimeAmount")
            Me.columnOutTransTotal = MyBase.Columns("OutTransTotal")
            Me.columnIgnore = MyBase.Columns("Ignore")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidxTransaction = New Global.System.Data.DataColumn("idxTransaction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxTransaction)
            Me.columnptrProfile = New Global.System.Data.DataColumn("ptrProfile", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrProfile)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnTransDate = New Global.System.Data.DataColumn("TransDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransDate)
            Me.columnOnTimeStatus = New Global.System.Data.DataColumn("OnTimeStatus", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnTimeStatus)
            Me.columnSnapped = New Global.System.Data.DataColumn("Snapped", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSnapped)
            Me.columnTransType = New Global.System.Data.DataColumn("TransType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransType)
            Me.columnptrDepartment = New Global.System.Data.DataColumn("ptrDepartment", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrDepartment)
            Me.columnptrShift = New Global.System.Data.DataColumn("ptrShift", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrShift)
            Me.columnptrLocation = New Global.System.Data.DataColumn("ptrLocation", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrLocation)
            Me.columnptrCompany = New Global.System.Data.DataColumn("ptrCompany", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrCompany)
            Me.columnTransTotal = New Global.System.Data.DataColumn("TransTotal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransTotal)
            Me.columnWeekTotal = New Global.System.Data.DataColumn("WeekTotal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeekTotal)
            Me.columnRunningTotal = New Global.System.Data.DataColumn("RunningTotal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRunningTotal)
            Me.columnDeleted = New Global.System.Data.DataColumn("Deleted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleted)
            Me.columnModified = New Global.System.Data.DataColumn("Modified", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModified)
            Me.columnInserted = New Global.System.Data.DataColumn("Inserted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInserted)
            Me.columnptrAccessUser = New Global.System.Data.DataColumn("ptrAccessUser", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrAccessUser)
            Me.columnTimeAmount = New Global.System.Data.DataColumn("TimeAmount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeAmount)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnStationName = New Global.System.Data.DataColumn("StationName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStationName)
            Me.columnptrJob1 = New Global.System.Data.DataColumn("ptrJob1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrJob1)
            Me.columnDailyTotal = New Global.System.Data.DataColumn("DailyTotal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDailyTotal)
            Me.columninptrPrevTrans = New Global.System.Data.DataColumn("inptrPrevTrans", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninptrPrevTrans)
            Me.columninptrModified = New Global.System.Data.DataColumn("inptrModified", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninptrModified)
            Me.columndollarAmount = New Global.System.Data.DataColumn("dollarAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndollarAmount)
            Me.columnCalcAsTransDate = New Global.System.Data.DataColumn("CalcAsTransDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalcAsTransDate)
            Me.columnAutoLunchValue = New Global.System.Data.DataColumn("AutoLunchValue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoLunchValue)
            Me.columnNotCurrent = New Global.System.Data.DataColumn("NotCurrent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotCurrent)
            Me.columnModifiedDate = New Global.System.Data.DataColumn("ModifiedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedDate)
            Me.columnLeaveUnSnapped = New Global.System.Data.DataColumn("LeaveUnSnapped", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeaveUnSnapped)
            Me.columnOT1Total = New Global.System.Data.DataColumn("OT1Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT1Total)
            Me.columnOT2Total = New Global.System.Data.DataColumn("OT2Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT2Total)
            Me.columnOT3Total = New Global.System.Data.DataColumn("OT3Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT3Total)
            Me.columnRegularTime = New Global.System.Data.DataColumn("RegularTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegularTime)
            Me.columnRegularTotal = New Global.System.Data.DataColumn("RegularTotal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegularTotal)
            Me.columnOT1 = New Global.System.Data.DataColumn("OT1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT1)
            Me.columnOT2 = New Global.System.Data.DataColumn("OT2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT2)
            Me.columnOT3 = New Global.System.Data.DataColumn("OT3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT3)
            Me.columnOnTimeAmount = New Global.System.Data.DataColumn("OnTimeAmount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnTimeAmount)
            Me.columnOutTransTotal = New Global.System.Data.DataColumn("OutTransTotal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutTransTotal)
            Me.columnIgnore = New Global.System.Data.DataColumn("Ignore", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIgnore)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidxTransaction}, true))
            Me.columnidxTransaction.AllowDBNull = false
            Me.columnidxTransaction.Unique = true
            Me.columnNote.MaxLength = 255
            Me.columnStationName.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblTransactionsRow() As tblTransactionsRow
            Return CType(Me.NewRow,tblTransactionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblTransactionsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblTransactionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblTransactionsRowChangedEvent) Is Nothing) Then
                RaiseEvent tblTransactionsRowChanged(Me, New tblTransactionsRowChangeEvent(CType(e.Row,tblTransactionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblTransactionsRowChangingEvent) Is Nothing) Then
                RaiseEvent tblTransactionsRowChanging(Me, New tblTransactionsRowChangeEvent(CType(e.Row,tblTransactionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblTransactionsRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblTransactionsRowDeleted(Me, New tblTransactionsRowChangeEvent(CType(e.Row,tblTransactionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblTransactionsRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblTransactionsRowDeleting(Me, New tblTransactionsRowChangeEvent(CType(e.Row,tblTransactionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblTransactionsRow(ByVal row As tblTransactionsRow)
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
            attribute2.FixedValue = "tblTransactionsDataTable"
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
    Partial Public Class tblOvertimeDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblOvertimeRow)
        
        Private columnidxOvertime As Global.System.Data.DataColumn
        
        Private columnNameOvertime As Global.System.Data.DataColumn
        
        Private columnIncludeVacation As Global.System.Data.DataColumn
        
        Private columnIncludeSick As Global.System.Data.DataColumn
        
        Private columnIncludeHoliday As Global.System.Data.DataColumn
        
        Private columnIncludePTO As Global.System.Data.DataColumn
        
        Private columnIncludeJury As Global.System.Data.DataColumn
        
        Private columnIncludeBereavement As Global.System.Data.DataColumn
        
        Private columnRate1Multiplier As Global.System.Data.DataColumn
        
        Private columnRate1DayEnable As Global.System.Data.DataColumn
        
        Private columnRate1DayHours As Global.System.Data.DataColumn
        
        Private columnRate1WeekEnable As Global.System.Data.DataColumn
        
        Private columnRate1WeekHours As Global.System.Data.DataColumn
        
        Private columnRate1HolidayEnable As Global.System.Data.DataColumn
        
        Private columnRate1HolidayHours As Global.System.Data.DataColumn
        
        Private columnRate17thDayEnable As Global.System.Data.DataColumn
        
        Private columnRate17thDayHours As Global.System.Data.DataColumn
        
        Private columnRate16thDayEnable As Global.System.Data.DataColumn
        
        Private columnRate16thDayHours As Global.System.Data.DataColumn
        
        Private columnRate1SatEnable As Global.System.Data.DataColumn
        
        Private columnRate1SatHours As Global.System.Data.DataColumn
        
        Private columnRate1SunEnable As Global.System.Data.DataColumn
        
        Private columnRate1SunHours As Global.System.Data.DataColumn
        
        Private columnRate2Multiplier As Global.System.Data.DataColumn
        
        Private columnRate2DayEnable As Global.System.Data.DataColumn
        
        Private columnRate2DayHours As Global.System.Data.DataColumn
        
        Private columnRate2WeekEnable As Global.System.Data.DataColumn
        
        Private columnRate2WeekHours As Global.System.Data.DataColumn
        
        Private columnRate2HolidayEnable As Global.System.Data.DataColumn
        
        Private columnRate2HolidayHours As Global.System.Data.DataColumn
        
        Private columnRate27thDayEnable As Global.System.Data.DataColumn
        
        Private columnRate27thDayHours As Global.System.Data.DataColumn
        
        Private columnRate26thDayEnable As Global.System.Data.DataColumn
        
        Private columnRate26thDayHours As Global.System.Data.DataColumn
        
        Private columnRate2SatEnable As Global.System.Data.DataColumn
        
        Private columnRate2SatHours As Global.System.Data.DataColumn
        
        Private columnRate2SunEnable As Global.System.Data.DataColumn
        
        Private columnRate2SunHours As Global.System.Data.DataColumn
        
        Private columnRate3Multiplier As Global.System.Data.DataColumn
        
        Private columnRate3DayEnable As Global.System.Data.DataColumn
        
        Private columnRate3DayHours As Global.System.Data.DataColumn
        
        Private columnRate3WeekEnable As Global.System.Data.DataColumn
        
        Private columnRate3WeekHours As Global.System.Data.DataColumn
        
        Private columnRate3HolidayEnable As Global.System.Data.DataColumn
        
        Private columnRate3HolidayHours As Global.System.Data.DataColumn
        
        Private columnRate37thDayEnable As Global.System.Data.DataColumn
        
        Private columnRate37thDayHours As Global.System.Data.DataColumn
        
        Private columnRate36thDayEnable As Global.System.Data.DataColumn
        
        Private columnRate36thDayHours As Global.System.Data.DataColumn
        
        Private columnRate3SatEnable As Global.System.Data.DataColumn
        
        Private columnRate3SatHours As Global.System.Data.DataColumn
        
        Private columnRate3SunEnable As Global.System.Data.DataColumn
        
        Private columnRate3SunHours As Global.System.Data.DataColumn
        
        Private columnOtherDayDate1 As Global.System.Data.DataColumn
        
        Private columnOtherDayRate1 As Global.System.Data.DataColumn
        
        Private columnOtherDayHours1 As Global.System.Data.DataColumn
        
        Private columnOtherDayComment1 As Global.System.Data.DataColumn
        
        Private columnOtherDayDate2 As Global.System.Data.DataColumn
        
        Private columnOtherDayRate2 As Global.System.Data.DataColumn
        
        Private columnOtherDayHours2 As Global.System.Data.DataColumn
        
        Private columnOtherDayComment2 As Global.System.Data.DataColumn
        
        Private columnOtherDayDate3 As Global.System.Data.DataColumn
        
        Private columnOtherDayRate3 As Global.System.Data.DataColumn
        
        Private columnOtherDayHours3 As Global.System.Data.DataColumn
        
        Private columnOtherDayComment3 As Global.System.Data.DataColumn
        
        Private columnOtherDayDate4 As Global.System.Data.DataColumn
        
        Private columnOtherDayRate4 As Global.System.Data.DataColumn
        
        Private columnOtherDayHours4 As Global.System.Data.DataColumn
        
        Private columnOtherDayComment4 As Global.System.Data.DataColumn
        
        Private columnOtherDayDate5 As Global.System.Data.DataColumn
        
        Private columnOtherDayRate5 As Global.System.Data.DataColumn
        
        Private columnOtherDayHours5 As Global.System.Data.DataColumn
        
        Private columnOtherDayComment5 As Global.System.Data.DataColumn
        
        Private columnOtherDayDate6 As Global.System.Data.DataColumn
        
        Private columnOtherDayRate6 As Global.System.Data.DataColumn
        
        Private columnOtherDayHours6 As Global.System.Data.DataColumn
        
        Private columnOtherDayComment6 As Global.System.Data.DataColumn
        
        Private columnOtherDayDate7 As Global.System.Data.DataColumn
        
        Private columnOtherDayRate7 As Global.System.Data.DataColumn
        
        Private columnOtherDayHours7 As Global.System.Data.DataColumn
        
        Private columnOtherDayComment7 As Global.System.Data.DataColumn
        
        Private columnOtherDayDate8 As Global.System.Data.DataColumn
        
        Private columnOtherDayRate8 As Global.System.Data.DataColumn
        
        Private columnOtherDayHours8 As Global.System.Data.DataColumn
        
        Private columnOtherDayComment8 As Global.System.Data.DataColumn
        
        Private columnOtherDayDate9 As Global.System.Data.DataColumn
        
        Private columnOtherDayRate9 As Global.System.Data.DataColumn
        
        Private columnOtherDayHours9 As Global.System.Data.DataColumn
        
        Private columnOtherDayComment9 As Global.System.Data.DataColumn
        
        Private columnOtherDayDate10 As Global.System.Data.DataColumn
        
        Private columnOtherDayRate10 As Global.System.Data.DataColumn
        
        Private columnOtherDayHours10 As Global.System.Data.DataColumn
        
        Private columnOtherDayComment10 As Global.System.Data.DataColumn
        
        Private columnSortPriority As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblOvertime"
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
        Public ReadOnly Property idxOvertimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidxOvertime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameOvertimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameOvertime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IncludeVacationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncludeVacation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IncludeSickColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncludeSick
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IncludeHolidayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncludeHoliday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IncludePTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncludePTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IncludeJuryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncludeJury
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IncludeBereavementColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncludeBereavement
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate1MultiplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate1Multiplier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rate1DayEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate1DayEnable
            End Get
        End Property
        
        Public Event tblOvertimeRowChanging As tblOvertimeRowChangeEventHandler
        
        Public Event tblOvertimeRowChanged As tblOvertimeRowChangeEventHandler
        
        Public Event tblOvertimeRowDeleting As tblOvertimeRowChangeEventHandler
        
        Public Event tblOvertimeRowDeleted As tblOvertimeRowChangeEventHandler
        
    End Class
    
End Class
