Partial Public Class DSReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblTransactions3DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblTransactions3Row)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblTransactions3RowDeleting As tblTransactions3RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblTransactions3RowDeleted As tblTransactions3RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblTransactions3Row(ByVal row As tblTransactions3Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblTransactions3Row( _
                    ByVal idxTransaction As Double,  _
                    ByVal Status As Integer,  _
                    ByVal TransDate As Date,  _
                    ByVal CalcAsTransDate As Date,  _
                    ByVal OnTimeStatus As Integer,  _
                    ByVal Snapped As Boolean,  _
                    ByVal TransType As Short,  _
                    ByVal AutoLunchValue As Integer,  _
                    ByVal parenttblDepartmentRowBytblDepartmenttblTransactions1 As tblDepartmentRow,  _
                    ByVal parenttblShiftRowBytblShifttblTransactions1 As tblShiftRow,  _
                    ByVal parenttblLocationRowBytblLocationtblTransactions1 As tblLocationRow,  _
                    ByVal parenttblCompanyRowBytblCompanytblTransactions1 As tblCompanyRow,  _
                    ByVal TransTotal As Integer,  _
                    ByVal DailyTotal As Integer,  _
                    ByVal WeekTotal As Integer,  _
                    ByVal RunningTotal As Integer,  _
                    ByVal Deleted As Boolean,  _
                    ByVal Modified As Boolean,  _
                    ByVal Inserted As Boolean,  _
                    ByVal ptrAccessUser As Double,  _
                    ByVal Note As String,  _
                    ByVal StationName As String,  _
                    ByVal ptrJob1 As Double,  _
                    ByVal inptrPrevTrans As Double,  _
                    ByVal inptrModified As Double,  _
                    ByVal DollarAmount As Decimal,  _
                    ByVal NotCurrent As Boolean,  _
                    ByVal TimeAmount As Short,  _
                    ByVal ModifiedDate As Date,  _
                    ByVal LeaveUnSnapped As Boolean,  _
                    ByVal OT1Total As Integer,  _
                    ByVal OT2Total As Integer,  _
                    ByVal OT3Total As Integer,  _
                    ByVal RegularTime As Integer,  _
                    ByVal NameLong As String,  _
                    ByVal NameDisplay As String,  _
                    ByVal RegularTotal As Integer,  _
                    ByVal OT1 As Integer,  _
                    ByVal OT2 As Integer,  _
                    ByVal OT3 As Integer,  _
                    ByVal ptrProfile As Double,  _
                    ByVal NameCompany As String,  _
                    ByVal NameLocation As String,  _
                    ByVal NameDepartment As String,  _
                    ByVal NameShift As String,  _
                    ByVal CalcAsOUT As Date,  _
                    ByVal StatusOUT As Integer,  _
                    ByVal TransTypeOUT As Short,  _
                    ByVal TransTotalOUT As Integer,  _
                    ByVal TransDateOUT As Date,  _
                    ByVal StationNameOUT As String,  _
                    ByVal OnTimeAmount As Integer,  _
                    ByVal OutTransTotal As Integer,  _
                    ByVal OnTimeAmountOUT As Integer,  _
                    ByVal OutTransTotalOUT As Integer,  _
                    ByVal UserID As Integer,  _
                    ByVal iButton As String,  _
                    ByVal Active As Boolean,  _
                    ByVal IDEnable As Boolean,  _
                    ByVal AutoLunch As Boolean,  _
                    ByVal SnapToEnable As Boolean,  _
                    ByVal OnTimeEnable As Boolean,  _
                    ByVal AltID As String,  _
                    ByVal PayRate As Decimal,  _
                    ByVal AutoLunchTime As Integer,  _
                    ByVal Title As String,  _
                    ByVal Rate1Multiplier As Double,  _
                    ByVal Rate2Multiplier As Double,  _
                    ByVal Rate3Multiplier As Double,  _
                    ByVal NamePayType As String,  _
                    ByVal Hourly As Boolean,  _
                    ByVal SalaryFixed As Boolean,  _
                    ByVal Ignore As Boolean,  _
                    ByVal Approved As Boolean,  _
                    ByVal ApprovedBy As Double,  _
                    ByVal SuppressLunch As Boolean,  _
                    ByVal ApprovedBy1 As Double,  _
                    ByVal LoginName As String) As tblTransactions3Row
            Dim rowtblTransactions3Row As tblTransactions3Row = CType(Me.NewRow,tblTransactions3Row)
            Dim columnValuesArray() As Object = New Object() {idxTransaction, Status, TransDate, CalcAsTransDate, OnTimeStatus, Snapped, TransType, AutoLunchValue, Nothing, Nothing, Nothing, Nothing, TransTotal, DailyTotal, WeekTotal, RunningTotal, Deleted, Modified, Inserted, ptrAccessUser, Note, StationName, ptrJob1, inptrPrevTrans, inptrModified, DollarAmount, NotCurrent, TimeAmount, ModifiedDate, LeaveUnSnapped, OT1Total, OT2Total, OT3Total, RegularTime, NameLong, NameDisplay, RegularTotal, OT1, OT2, OT3, ptrProfile, NameCompany, NameLocation, NameDepartment, NameShift, CalcAsOUT, StatusOUT, TransTypeOUT, TransTotalOUT, TransDateOUT, StationNameOUT, OnTimeAmount, OutTransTotal, OnTimeAmountOUT, OutTransTotalOUT, UserID, iButton, Active, IDEnable, AutoLunch, SnapToEnable, OnTimeEnable, AltID, PayRate, AutoLunchTime, Title, Rate1Multiplier, Rate2Multiplier, Rate3Multiplier, NamePayType, Hourly, SalaryFixed, Ignore, Approved, ApprovedBy, SuppressLunch, ApprovedBy1, LoginName}
            If (Not (parenttblDepartmentRowBytblDepartmenttblTransactions1) Is Nothing) Then
                columnValuesArray(8) = parenttblDepartmentRowBytblDepartmenttblTransactions1(0)
            End If
            If (Not (parenttblShiftRowBytblShifttblTransactions1) Is Nothing) Then
                columnValuesArray(9) = parenttblShiftRowBytblShifttblTransactions1(0)
            End If
            If (Not (parenttblLocationRowBytblLocationtblTransactions1) Is Nothing) Then
                columnValuesArray(10) = parenttblLocationRowBytblLocationtblTransactions1(0)
            End If
            If (Not (parenttblCompanyRowBytblCompanytblTransactions1) Is Nothing) Then
                columnValuesArray(11) = parenttblCompanyRowBytblCompanytblTransactions1(0)
            End If
            rowtblTransactions3Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblTransactions3Row)
            Return rowtblTransactions3Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByidxTransaction(ByVal idxTransaction As Double) As tblTransactions3Row
            Return CType(Me.Rows.Find(New Object() {idxTransaction}),tblTransactions3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblTransactions3DataTable = CType(MyBase.Clone,tblTransactions3DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblTransactions3DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnidxTransaction = MyBase.Columns("idxTransaction")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnTransDate = MyBase.Columns("TransDate")
            Me.columnCalcAsTransDate = MyBase.Columns("CalcAsTransDate")
            Me.columnOnTimeStatus = MyBase.Columns("OnTimeStatus")
            Me.columnSnapped = MyBase.Columns("Snapped")
            Me.columnTransType = MyBase.Columns("TransType")
            Me.columnAutoLunchValue = MyBase.Columns("AutoLunchValue")
            Me.columnptrDepartment = MyBase.Columns("ptrDepartment")
            Me.columnptrShift = MyBase.Columns("ptrShift")
            Me.columnptrLocation = MyBase.Columns("ptrLocation")
            Me.columnptrCompany = MyBase.Columns("ptrCompany")
            Me.columnTransTotal = MyBase.Columns("TransTotal")
            Me.columnDailyTotal = MyBase.Columns("DailyTotal")
            Me.columnWeekTotal = MyBase.Columns("WeekTotal")
            Me.columnRunningTotal = MyBase.Columns("RunningTotal")
            Me.columnDeleted = MyBase.Columns("Deleted")
            Me.columnModified = MyBase.Columns("Modified")
            Me.columnInserted = MyBase.Columns("Inserted")
            Me.columnptrAccessUser = MyBase.Columns("ptrAccessUser")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnStationName = MyBase.Columns("StationName")
            Me.columnptrJob1 = MyBase.Columns("ptrJob1")
            Me.columninptrPrevTrans = MyBase.Columns("inptrPrevTrans")
            Me.columninptrModified = MyBase.Columns("inptrModified")
            Me.columnDollarAmount = MyBase.Columns("DollarAmount")
            Me.columnNotCurrent = MyBase.Columns("NotCurrent")
            Me.columnTimeAmount = MyBase.Columns("TimeAmount")
            Me.columnModifiedDate = MyBase.Columns("ModifiedDate")
            Me.columnLeaveUnSnapped = MyBase.Columns("LeaveUnSnapped")
            Me.columnOT1Total = MyBase.Columns("OT1Total")
            Me.columnOT2Total = MyBase.Columns("OT2Total")
            Me.columnOT3Total = MyBase.Columns("OT3Total")
            Me.columnRegularTime = MyBase.Columns("RegularTime")
            Me.columnNameLong = MyBase.Columns("NameLong")
            Me.columnNameDisplay = MyBase.Columns("NameDisplay")
            Me.columnRegularTotal = MyBase.Columns("RegularTotal")
            Me.columnOT1 = MyBase.Columns("OT1")
            Me.columnOT2 = MyBase.Columns("OT2")
            Me.columnOT3 = MyBase.Columns("OT3")
            Me.columnptrProfile = MyBase.Columns("ptrProfile")
            Me.columnNameCompany = MyBase.Columns("NameCompany")
            Me.columnNameLocation = MyBase.Columns("NameLocation")
            Me.columnNameDepartment = MyBase.Columns("NameDepartment")
            Me.columnNameShift = MyBase.Columns("NameShift")
            Me.columnCalcAsOUT = MyBase.Columns("CalcAsOUT")
            Me.columnStatusOUT = MyBase.Columns("StatusOUT")
            Me.columnTransTypeOUT = MyBase.Columns("TransTypeOUT")
            Me.columnTransTotalOUT = MyBase.Columns("TransTotalOUT")
            Me.columnTransDateOUT = MyBase.Columns("TransDateOUT")
            Me.columnStationNameOUT = MyBase.Columns("StationNameOUT")
            Me.columnOnTimeAmount = MyBase.Columns("OnTimeAmount")
            Me.columnOutTransTotal = MyBase.Columns("OutTransTotal")
            Me.columnOnTimeAmountOUT = MyBase.Columns("OnTimeAmountOUT")
            Me.columnOutTransTotalOUT = MyBase.Columns("OutTransTotalOUT")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columniButton = MyBase.Columns("iButton")
            Me.columnActive = MyBase.Columns("Active")
            Me.columnIDEnable = MyBase.Columns("IDEnable")
            Me.columnAutoLunch = MyBase.Columns("AutoLunch")
            Me.columnSnapToEnable = MyBase.Columns("SnapToEnable")
            Me.columnOnTimeEnable = MyBase.Columns("OnTimeEnable")
            Me.columnAltID = MyBase.Columns("AltID")
            Me.columnPayRate = MyBase.Columns("PayRate")
            Me.columnAutoLunchTime = MyBase.Columns("AutoLunchTime")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnRate1Multiplier = MyBase.Columns("Rate1Multiplier")
            Me.columnRate2Multiplier = MyBase.Columns("Rate2Multiplier")
            Me.columnRate3Multiplier = MyBase.Columns("Rate3Multiplier")
            Me.columnNamePayType = MyBase.Columns("NamePayType")
            Me.columnHourly = MyBase.Columns("Hourly")
            Me.columnSalaryFixed = MyBase.Columns("SalaryFixed")
            Me.columnIgnore = MyBase.Columns("Ignore")
            Me.columnApproved = MyBase.Columns("Approved")
            Me.columnApprovedBy = MyBase.Columns("ApprovedBy")
            Me.columnSuppressLunch = MyBase.Columns("SuppressLunch")
            Me.columnApprovedBy1 = MyBase.Columns("ApprovedBy1")
            Me.columnLoginName = MyBase.Columns("LoginName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnidxTransaction = New Global.System.Data.DataColumn("idxTransaction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxTransaction)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnTransDate = New Global.System.Data.DataColumn("TransDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransDate)
            Me.columnCalcAsTransDate = New Global.System.Data.DataColumn("CalcAsTransDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalcAsTransDate)
            Me.columnOnTimeStatus = New Global.System.Data.DataColumn("OnTimeStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnTimeStatus)
            Me.columnSnapped = New Global.System.Data.DataColumn("Snapped", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSnapped)
            Me.columnTransType = New Global.System.Data.DataColumn("TransType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransType)
            Me.columnAutoLunchValue = New Global.System.Data.DataColumn("AutoLunchValue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoLunchValue)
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
            Me.columnDailyTotal = New Global.System.Data.DataColumn("DailyTotal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDailyTotal)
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
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnStationName = New Global.System.Data.DataColumn("StationName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStationName)
            Me.columnptrJob1 = New Global.System.Data.DataColumn("ptrJob1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrJob1)
            Me.columninptrPrevTrans = New Global.System.Data.DataColumn("inptrPrevTrans", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninptrPrevTrans)
            Me.columninptrModified = New Global.System.Data.DataColumn("inptrModified", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninptrModified)
            Me.columnDollarAmount = New Global.System.Data.DataColumn("DollarAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDollarAmount)
            Me.columnNotCurrent = New Global.System.Data.DataColumn("NotCurrent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotCurrent)
            Me.columnTimeAmount = New Global.System.Data.DataColumn("TimeAmount", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeAmount)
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
            Me.columnNameLong = New Global.System.Data.DataColumn("NameLong", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameLong)
            Me.columnNameDisplay = New Global.System.Data.DataColumn("NameDisplay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameDisplay)
            Me.columnRegularTotal = New Global.System.Data.DataColumn("RegularTotal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegularTotal)
            Me.columnOT1 = New Global.System.Data.DataColumn("OT1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT1)
            Me.columnOT2 = New Global.System.Data.DataColumn("OT2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT2)
            Me.columnOT3 = New Global.System.Data.DataColumn("OT3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT3)
            Me.columnptrProfile = New Global.System.Data.DataColumn("ptrProfile", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrProfile)
            Me.columnNameCompany = New Global.System.Data.DataColumn("NameCompany", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameCompany)
            Me.columnNameLocation = New Global.System.Data.DataColumn("NameLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameLocation)
            Me.columnNameDepartment = New Global.System.Data.DataColumn("NameDepartment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameDepartment)
            Me.columnNameShift = New Global.System.Data.DataColumn("NameShift", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameShift)
            Me.columnCalcAsOUT = New Global.System.Data.DataColumn("CalcAsOUT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalcAsOUT)
            Me.columnStatusOUT = New Global.System.Data.DataColumn("StatusOUT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusOUT)
            Me.columnTransTypeOUT = New Global.System.Data.DataColumn("TransTypeOUT", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransTypeOUT)
            Me.columnTransTotalOUT = New Global.System.Data.DataColumn("TransTotalOUT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransTotalOUT)
            Me.columnTransDateOUT = New Global.System.Data.DataColumn("TransDateOUT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransDateOUT)
            Me.columnStationNameOUT = New Global.System.Data.DataColumn("StationNameOUT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStationNameOUT)
            Me.columnOnTimeAmount = New Global.System.Data.DataColumn("OnTimeAmount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnTimeAmount)
            Me.columnOutTransTotal = New Global.System.Data.DataColumn("OutTransTotal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutTransTotal)
            Me.columnOnTimeAmountOUT = New Global.System.Data.DataColumn("OnTimeAmountOUT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnTimeAmountOUT)
            Me.columnOutTransTotalOUT = New Global.System.Data.DataColumn("OutTransTotalOUT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutTransTotalOUT)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columniButton = New Global.System.Data.DataColumn("iButton", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniButton)
            Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.columnIDEnable = New Global.System.Data.DataColumn("IDEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDEnable)
            Me.columnAutoLunch = New Global.System.Data.DataColumn("AutoLunch", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoLunch)
            Me.columnSnapToEnable = New Global.System.Data.DataColumn("SnapToEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSnapToEnable)
            Me.columnOnTimeEnable = New Global.System.Data.DataColumn("OnTimeEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnTimeEnable)
            Me.columnAltID = New Global.System.Data.DataColumn("AltID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltID)
            Me.columnPayRate = New Global.System.Data.DataColumn("PayRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayRate)
            Me.columnAutoLunchTime = New Global.System.Data.DataColumn("AutoLunchTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoLunchTime)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnRate1Multiplier = New Global.System.Data.DataColumn("Rate1Multiplier", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate1Multiplier)
            Me.columnRate2Multiplier = New Global.System.Data.DataColumn("Rate2Multiplier", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate2Multiplier)
            Me.columnRate3Multiplier = New Global.System.Data.DataColumn("Rate3Multiplier", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate3Multiplier)
            Me.columnNamePayType = New Global.System.Data.DataColumn("NamePayType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNamePayType)
            Me.columnHourly = New Global.System.Data.DataColumn("Hourly", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHourly)
            Me.columnSalaryFixed = New Global.System.Data.DataColumn("SalaryFixed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalaryFixed)
            Me.columnIgnore = New Global.System.Data.DataColumn("Ignore", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIgnore)
            Me.columnApproved = New Global.System.Data.DataColumn("Approved", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApproved)
            Me.columnApprovedBy = New Global.System.Data.DataColumn("ApprovedBy", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovedBy)
            Me.columnSuppressLunch = New Global.System.Data.DataColumn("SuppressLunch", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuppressLunch)
            Me.columnApprovedBy1 = New Global.System.Data.DataColumn("ApprovedBy1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovedBy1)
            Me.columnLoginName = New Global.System.Data.DataColumn("LoginName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoginName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidxTransaction}, true))
            Me.columnidxTransaction.AllowDBNull = false
            Me.columnidxTransaction.Unique = true
            Me.columnNote.MaxLength = 255
            Me.columnStationName.MaxLength = 50
            Me.columnNameLong.MaxLength = 75
            Me.columnNameDisplay.MaxLength = 15
            Me.columnNameCompany.MaxLength = 30
            Me.columnNameLocation.MaxLength = 30
            Me.columnNameDepartment.MaxLength = 30
            Me.columnNameShift.MaxLength = 30
            Me.columnStationNameOUT.MaxLength = 50
            Me.columniButton.MaxLength = 16
            Me.columnAltID.MaxLength = 20
            Me.columnTitle.MaxLength = 20
            Me.columnNamePayType.MaxLength = 30
            Me.columnApprovedBy1.Caption = "ApprovedBy"
            Me.columnLoginName.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblTransactions3Row() As tblTransactions3Row
            Return CType(Me.NewRow,tblTransactions3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblTransactions3Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblTransactions3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblTransactions3RowChanged(Me, New tblTransactions3RowChangeEvent(CType(e.Row,tblTransactions3Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblTransactions3RowChanging(Me, New tblTransactions3RowChangeEvent(CType(e.Row,tblTransactions3Row), e.Action))
        End Sub
        
    End Class
    
End Class
