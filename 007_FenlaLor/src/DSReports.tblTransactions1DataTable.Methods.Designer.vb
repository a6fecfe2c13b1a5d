Option Strict Off
Option Explicit On

Partial Public Class DSReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblTransactions1DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblTransactions1Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnidxTransaction = MyBase.Columns("idxTransaction")
            Me.columnptrProfile = MyBase.Columns("ptrProfile")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnTransDate = MyBase.Columns("TransDate")
            Me.columnCalcAsTransDate = MyBase.Columns("CalcAsTransDate")
            Me.columnOnTimeStatus = MyBase.Columns("OnTimeStatus")
            Me.columnOnTimeAmount = MyBase.Columns("OnTimeAmount")
            Me.columnSnapped = MyBase.Columns("Snapped")
            Me.columnTransType = MyBase.Columns("TransType")
            Me.columnAutoLunchValue = MyBase.Columns("AutoLunchValue")
            Me.columnptrDepartment = MyBase.Columns("ptrDepartment")
            Me.columnptrShift = MyBase.Columns("ptrShift")
            Me.columnptrLocation = MyBase.Columns("ptrLocation")
            Me.columnptrCompany = MyBase.Columns("ptrCompany")
            Me.columnTransTotal = MyBase.Columns("TransTotal")
            Me.columnOutTransTotal = MyBase.Columns("OutTransTotal")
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
            Me.columnRegularTotal = MyBase.Columns("RegularTotal")
            Me.columnOT1Total = MyBase.Columns("OT1Total")
            Me.columnOT2Total = MyBase.Columns("OT2Total")
            Me.columnOT3Total = MyBase.Columns("OT3Total")
            Me.columnRegularTime = MyBase.Columns("RegularTime")
            Me.columnOT1 = MyBase.Columns("OT1")
            Me.columnOT2 = MyBase.Columns("OT2")
            Me.columnOT3 = MyBase.Columns("OT3")
            Me.columnIgnore = MyBase.Columns("Ignore")
            Me.columnApproved = MyBase.Columns("Approved")
            Me.columnApprovedBy = MyBase.Columns("ApprovedBy")
            Me.columnSuppressLunch = MyBase.Columns("SuppressLunch")
            Me.columnPR4Total = MyBase.Columns("PR4Total")
            Me.columnPR5Total = MyBase.Columns("PR5Total")
            Me.columnPR6Total = MyBase.Columns("PR6Total")
            Me.columnPR4 = MyBase.Columns("PR4")
            Me.columnPR5 = MyBase.Columns("PR5")
            Me.columnPR6 = MyBase.Columns("PR6")
            Me.columnNameLong = MyBase.Columns("NameLong")
            Me.columnNameDisplay = MyBase.Columns("NameDisplay")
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
            Me.columnLoginName = MyBase.Columns("LoginName")
            Me.columnApprovedBy1 = MyBase.Columns("ApprovedBy1")
            Me.columnPayRate6 = MyBase.Columns("PayRate6")
            Me.columnPayRate5 = MyBase.Columns("PayRate5")
            Me.columnPayRate4 = MyBase.Columns("PayRate4")
            Me.columnPayRate3 = MyBase.Columns("PayRate3")
            Me.columnPayRate2 = MyBase.Columns("PayRate2")
            Me.columnPayRate1 = MyBase.Columns("PayRate1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnidxTransaction = New Global.System.Data.DataColumn("idxTransaction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxTransaction)
            Me.columnptrProfile = New Global.System.Data.DataColumn("ptrProfile", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrProfile)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnTransDate = New Global.System.Data.DataColumn("TransDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransDate)
            Me.columnCalcAsTransDate = New Global.System.Data.DataColumn("CalcAsTransDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalcAsTransDate)
            Me.columnOnTimeStatus = New Global.System.Data.DataColumn("OnTimeStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnTimeStatus)
            Me.columnOnTimeAmount = New Global.System.Data.DataColumn("OnTimeAmount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnTimeAmount)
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
            Me.columnOutTransTotal = New Global.System.Data.DataColumn("OutTransTotal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutTransTotal)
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
            Me.columnRegularTotal = New Global.System.Data.DataColumn("RegularTotal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegularTotal)
            Me.columnOT1Total = New Global.System.Data.DataColumn("OT1Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT1Total)
            Me.columnOT2Total = New Global.System.Data.DataColumn("OT2Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT2Total)
            Me.columnOT3Total = New Global.System.Data.DataColumn("OT3Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT3Total)
            Me.columnRegularTime = New Global.System.Data.DataColumn("RegularTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegularTime)
            Me.columnOT1 = New Global.System.Data.DataColumn("OT1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT1)
            Me.columnOT2 = New Global.System.Data.DataColumn("OT2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT2)
            Me.columnOT3 = New Global.System.Data.DataColumn("OT3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT3)
            Me.columnIgnore = New Global.System.Data.DataColumn("Ignore", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIgnore)
            Me.columnApproved = New Global.System.Data.DataColumn("Approved", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApproved)
            Me.columnApprovedBy = New Global.System.Data.DataColumn("ApprovedBy", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovedBy)
            Me.columnSuppressLunch = New Global.System.Data.DataColumn("SuppressLunch", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuppressLunch)
            Me.columnPR4Total = New Global.System.Data.DataColumn("PR4Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPR4Total)
            Me.columnPR5Total = New Global.System.Data.DataColumn("PR5Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPR5Total)
            Me.columnPR6Total = New Global.System.Data.DataColumn("PR6Total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPR6Total)
            Me.columnPR4 = New Global.System.Data.DataColumn("PR4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPR4)
            Me.columnPR5 = New Global.System.Data.DataColumn("PR5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPR5)
            Me.columnPR6 = New Global.System.Data.DataColumn("PR6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPR6)
            Me.columnNameLong = New Global.System.Data.DataColumn("NameLong", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameLong)
            Me.columnNameDisplay = New Global.System.Data.DataColumn("NameDisplay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameDisplay)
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
            Me.columnLoginName = New Global.System.Data.DataColumn("LoginName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoginName)
            Me.columnApprovedBy1 = New Global.System.Data.DataColumn("ApprovedBy1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovedBy1)
            Me.columnPayRate6 = New Global.System.Data.DataColumn("PayRate6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayRate6)
            Me.columnPayRate5 = New Global.System.Data.DataColumn("PayRate5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayRate5)
            Me.columnPayRate4 = New Global.System.Data.DataColumn("PayRate4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayRate4)
            Me.columnPayRate3 = New Global.System.Data.DataColumn("PayRate3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayRate3)
            Me.columnPayRate2 = New Global.System.Data.DataColumn("PayRate2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayRate2)
            Me.columnPayRate1 = New Global.System.Data.DataColumn("PayRate1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayRate1)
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
            Me.columnLoginName.MaxLength = 30
            Me.columnApprovedBy1.Caption = "ApprovedBy"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblTransactions1Row() As tblTransactions1Row
            Return CType(Me.NewRow,tblTransactions1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblTransactions1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblTransactions1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblTransactions1RowChangedEvent) Is Nothing) Then
                RaiseEvent tblTransactions1RowChanged(Me, New tblTransactions1RowChangeEvent(CType(e.Row,tblTransactions1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblTransactions1RowChangingEvent) Is Nothing) Then
                RaiseEvent tblTransactions1RowChanging(Me, New tblTransactions1RowChangeEvent(CType(e.Row,tblTransactions1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblTransactions1RowDeletedEvent) Is Nothing) Then
                RaiseEvent tblTransactions1RowDeleted(Me, New tblTransactions1RowChangeEvent(CType(e.Row,tblTransactions1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblTransactions1RowDeletingEvent) Is Nothing) Then
                RaiseEvent tblTransactions1RowDeleting(Me, New tblTransactions1RowChangeEvent(CType(e.Row,tblTransactions1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblTransactions1Row(ByVal row As tblTransactions1Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DSReports = New DSReports()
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
            attribute2.FixedValue = "tblTransactions1DataTable"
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
    
End Class
