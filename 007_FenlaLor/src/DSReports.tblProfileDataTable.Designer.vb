Partial Public Class DSReports
    Inherits Global.System.Data.DataSet

    Partial Public Class tblProfileDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblProfileRow)

        Private columnidxProfile As Global.System.Data.DataColumn

        Private columnptrPerson As Global.System.Data.DataColumn

        Private columnUserID As Global.System.Data.DataColumn

        Private columnNameDisplay As Global.System.Data.DataColumn

        Private columnNameLong As Global.System.Data.DataColumn

        Private columniButton As Global.System.Data.DataColumn

        Private columniButtonFamily As Global.System.Data.DataColumn

        Private columniButtonCS As Global.System.Data.DataColumn

        Private columniButtonColor As Global.System.Data.DataColumn

        Private columnActive As Global.System.Data.DataColumn

        Private columnProfileType As Global.System.Data.DataColumn

        Private columnIDEnable As Global.System.Data.DataColumn

        Private columnPIN As Global.System.Data.DataColumn

        Private columnPINEnable As Global.System.Data.DataColumn

        Private columnAutoLunch As Global.System.Data.DataColumn

        Private columnAutoLunchTime As Global.System.Data.DataColumn

        Private columnForcedInOut As Global.System.Data.DataColumn

        Private columnSnapToEnable As Global.System.Data.DataColumn

        Private columnOnTimeEnable As Global.System.Data.DataColumn

        Private columnAltID As Global.System.Data.DataColumn

        Private columnTitle As Global.System.Data.DataColumn

        Private columnDateStart As Global.System.Data.DataColumn

        Private columnDateEnd As Global.System.Data.DataColumn

        Private columnPayRate As Global.System.Data.DataColumn

        Private columnQuickbooksID As Global.System.Data.DataColumn

        Private columnptrCompany As Global.System.Data.DataColumn

        Private columnptrShift As Global.System.Data.DataColumn

        Private columnptrDepartment As Global.System.Data.DataColumn

        Private columnptrPayType As Global.System.Data.DataColumn

        Private columnptrHoliday As Global.System.Data.DataColumn

        Private columnptrLocation As Global.System.Data.DataColumn

        Private columnPrompt1Enable As Global.System.Data.DataColumn

        Private columnptrJob1 As Global.System.Data.DataColumn

        Private columnDeptChangeEnable As Global.System.Data.DataColumn

        Private columnShiftChangeEnable As Global.System.Data.DataColumn

        Private columnKeyCodeEnable As Global.System.Data.DataColumn

        Private columnKeyCode As Global.System.Data.DataColumn

        Private columnDeleted As Global.System.Data.DataColumn

        Private columnException As Global.System.Data.DataColumn

        Private columnNamePayType As Global.System.Data.DataColumn

        Private columnNameCompany As Global.System.Data.DataColumn

        Private columnNameDepartment As Global.System.Data.DataColumn

        Private columnNameLocation As Global.System.Data.DataColumn

        Private columnNameShift As Global.System.Data.DataColumn

        Private columnNameOvertime As Global.System.Data.DataColumn

        Private columnNameHoliday As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblProfileRow
            Get
                Return CType(Me.Rows(index), tblProfileRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event tblProfileRowChanging As tblProfileRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event tblProfileRowChanged As tblProfileRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event tblProfileRowDeleting As tblProfileRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event tblProfileRowDeleted As tblProfileRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddtblProfileRow(ByVal row As tblProfileRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddtblProfileRow( _
                    ByVal idxProfile As Double, _
                    ByVal parenttblPersonRowBytblPersontblProfile As tblPersonRow, _
                    ByVal UserID As Integer, _
                    ByVal NameDisplay As String, _
                    ByVal NameLong As String, _
                    ByVal iButton As String, _
                    ByVal iButtonFamily As String, _
                    ByVal iButtonCS As String, _
                    ByVal iButtonColor As String, _
                    ByVal Active As Boolean, _
                    ByVal ProfileType As Short, _
                    ByVal IDEnable As Boolean, _
                    ByVal PIN As Integer, _
                    ByVal PINEnable As Boolean, _
                    ByVal AutoLunch As Boolean, _
                    ByVal AutoLunchTime As Integer, _
                    ByVal ForcedInOut As Boolean, _
                    ByVal SnapToEnable As Boolean, _
                    ByVal OnTimeEnable As Boolean, _
                    ByVal AltID As String, _
                    ByVal Title As String, _
                    ByVal DateStart As Date, _
                    ByVal DateEnd As Date, _
                    ByVal PayRate As Decimal, _
                    ByVal QuickbooksID As String, _
                    ByVal parenttblCompanyRowBytblCompanytblProfile As tblCompanyRow, _
                    ByVal parenttblShiftRowBytblShifttblProfile As tblShiftRow, _
                    ByVal parenttblDepartmentRowBytblDepartmenttblProfile As tblDepartmentRow, _
                    ByVal parenttblPayTypeRowBytblPayTypetblProfile As tblPayTypeRow, _
                    ByVal parenttblHolidaysRowBytblHolidaystblProfile As tblHolidaysRow, _
                    ByVal parenttblLocationRowBytblLocationtblProfile As tblLocationRow, _
                    ByVal Prompt1Enable As Boolean, _
                    ByVal ptrJob1 As Double, _
                    ByVal DeptChangeEnable As Boolean, _
                    ByVal ShiftChangeEnable As Boolean, _
                    ByVal KeyCodeEnable As Boolean, _
                    ByVal KeyCode As String, _
                    ByVal Deleted As Boolean, _
                    ByVal Exception As Boolean, _
                    ByVal NamePayType As String, _
                    ByVal NameCompany As String, _
                    ByVal NameDepartment As String, _
                    ByVal NameLocation As String, _
                    ByVal NameShift As String, _
                    ByVal NameOvertime As String, _
                    ByVal NameHoliday As String) As tblProfileRow
            Dim rowtblProfileRow As tblProfileRow = CType(Me.NewRow, tblProfileRow)
            Dim columnValuesArray() As Object = New Object() {idxProfile, Nothing, UserID, NameDisplay, NameLong, iButton, iButtonFamily, iButtonCS, iButtonColor, Active, ProfileType, IDEnable, PIN, PINEnable, AutoLunch, AutoLunchTime, ForcedInOut, SnapToEnable, OnTimeEnable, AltID, Title, DateStart, DateEnd, PayRate, QuickbooksID, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Prompt1Enable, ptrJob1, DeptChangeEnable, ShiftChangeEnable, KeyCodeEnable, KeyCode, Deleted, Exception, NamePayType, NameCompany, NameDepartment, NameLocation, NameShift, NameOvertime, NameHoliday}
            If (Not (parenttblPersonRowBytblPersontblProfile) Is Nothing) Then
                columnValuesArray(1) = parenttblPersonRowBytblPersontblProfile(0)
            End If
            If (Not (parenttblCompanyRowBytblCompanytblProfile) Is Nothing) Then
                columnValuesArray(25) = parenttblCompanyRowBytblCompanytblProfile(0)
            End If
            If (Not (parenttblShiftRowBytblShifttblProfile) Is Nothing) Then
                columnValuesArray(26) = parenttblShiftRowBytblShifttblProfile(0)
            End If
            If (Not (parenttblDepartmentRowBytblDepartmenttblProfile) Is Nothing) Then
                columnValuesArray(27) = parenttblDepartmentRowBytblDepartmenttblProfile(0)
            End If
            If (Not (parenttblPayTypeRowBytblPayTypetblProfile) Is Nothing) Then
                columnValuesArray(28) = parenttblPayTypeRowBytblPayTypetblProfile(0)
            End If
            If (Not (parenttblHolidaysRowBytblHolidaystblProfile) Is Nothing) Then
                columnValuesArray(29) = parenttblHolidaysRowBytblHolidaystblProfile(0)
            End If
            If (Not (parenttblLocationRowBytblLocationtblProfile) Is Nothing) Then
                columnValuesArray(30) = parenttblLocationRowBytblLocationtblProfile(0)
            End If
            rowtblProfileRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblProfileRow)
            Return rowtblProfileRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindByidxProfile(ByVal idxProfile As Double) As tblProfileRow
            Return CType(Me.Rows.Find(New Object() {idxProfile}), tblProfileRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblProfileDataTable = CType(MyBase.Clone, tblProfileDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblProfileDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnidxProfile = MyBase.Columns("idxProfile")
            Me.columnptrPerson = MyBase.Columns("ptrPerson")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnNameDisplay = MyBase.Columns("NameDisplay")
            Me.columnNameLong = MyBase.Columns("NameLong")
            Me.columniButton = MyBase.Columns("iButton")
            Me.columniButtonFamily = MyBase.Columns("iButtonFamily")
            Me.columniButtonCS = MyBase.Columns("iButtonCS")
            Me.columniButtonColor = MyBase.Columns("iButtonColor")
            Me.columnActive = MyBase.Columns("Active")
            Me.columnProfileType = MyBase.Columns("ProfileType")
            Me.columnIDEnable = MyBase.Columns("IDEnable")
            Me.columnPIN = MyBase.Columns("PIN")
            Me.columnPINEnable = MyBase.Columns("PINEnable")
            Me.columnAutoLunch = MyBase.Columns("AutoLunch")
            Me.columnAutoLunchTime = MyBase.Columns("AutoLunchTime")
            Me.columnForcedInOut = MyBase.Columns("ForcedInOut")
            Me.columnSnapToEnable = MyBase.Columns("SnapToEnable")
            Me.columnOnTimeEnable = MyBase.Columns("OnTimeEnable")
            Me.columnAltID = MyBase.Columns("AltID")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnDateStart = MyBase.Columns("DateStart")
            Me.columnDateEnd = MyBase.Columns("DateEnd")
            Me.columnPayRate = MyBase.Columns("PayRate")
            Me.columnQuickbooksID = MyBase.Columns("QuickbooksID")
            Me.columnptrCompany = MyBase.Columns("ptrCompany")
            Me.columnptrShift = MyBase.Columns("ptrShift")
            Me.columnptrDepartment = MyBase.Columns("ptrDepartment")
            Me.columnptrPayType = MyBase.Columns("ptrPayType")
            Me.columnptrHoliday = MyBase.Columns("ptrHoliday")
            Me.columnptrLocation = MyBase.Columns("ptrLocation")
            Me.columnPrompt1Enable = MyBase.Columns("Prompt1Enable")
            Me.columnptrJob1 = MyBase.Columns("ptrJob1")
            Me.columnDeptChangeEnable = MyBase.Columns("DeptChangeEnable")
            Me.columnShiftChangeEnable = MyBase.Columns("ShiftChangeEnable")
            Me.columnKeyCodeEnable = MyBase.Columns("KeyCodeEnable")
            Me.columnKeyCode = MyBase.Columns("KeyCode")
            Me.columnDeleted = MyBase.Columns("Deleted")
            Me.columnException = MyBase.Columns("Exception")
            Me.columnNamePayType = MyBase.Columns("NamePayType")
            Me.columnNameCompany = MyBase.Columns("NameCompany")
            Me.columnNameDepartment = MyBase.Columns("NameDepartment")
            Me.columnNameLocation = MyBase.Columns("NameLocation")
            Me.columnNameShift = MyBase.Columns("NameShift")
            Me.columnNameOvertime = MyBase.Columns("NameOvertime")
            Me.columnNameHoliday = MyBase.Columns("NameHoliday")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columnidxProfile = New Global.System.Data.DataColumn("idxProfile", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxProfile)
            Me.columnptrPerson = New Global.System.Data.DataColumn("ptrPerson", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrPerson)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnNameDisplay = New Global.System.Data.DataColumn("NameDisplay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameDisplay)
            Me.columnNameLong = New Global.System.Data.DataColumn("NameLong", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameLong)
            Me.columniButton = New Global.System.Data.DataColumn("iButton", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniButton)
            Me.columniButtonFamily = New Global.System.Data.DataColumn("iButtonFamily", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniButtonFamily)
            Me.columniButtonCS = New Global.System.Data.DataColumn("iButtonCS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniButtonCS)
            Me.columniButtonColor = New Global.System.Data.DataColumn("iButtonColor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniButtonColor)
            Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.columnProfileType = New Global.System.Data.DataColumn("ProfileType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfileType)
            Me.columnIDEnable = New Global.System.Data.DataColumn("IDEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDEnable)
            Me.columnPIN = New Global.System.Data.DataColumn("PIN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPIN)
            Me.columnPINEnable = New Global.System.Data.DataColumn("PINEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPINEnable)
            Me.columnAutoLunch = New Global.System.Data.DataColumn("AutoLunch", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoLunch)
            Me.columnAutoLunchTime = New Global.System.Data.DataColumn("AutoLunchTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoLunchTime)
            Me.columnForcedInOut = New Global.System.Data.DataColumn("ForcedInOut", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForcedInOut)
            Me.columnSnapToEnable = New Global.System.Data.DataColumn("SnapToEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSnapToEnable)
            Me.columnOnTimeEnable = New Global.System.Data.DataColumn("OnTimeEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnTimeEnable)
            Me.columnAltID = New Global.System.Data.DataColumn("AltID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltID)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnDateStart = New Global.System.Data.DataColumn("DateStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateStart)
            Me.columnDateEnd = New Global.System.Data.DataColumn("DateEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateEnd)
            Me.columnPayRate = New Global.System.Data.DataColumn("PayRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayRate)
            Me.columnQuickbooksID = New Global.System.Data.DataColumn("QuickbooksID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuickbooksID)
            Me.columnptrCompany = New Global.System.Data.DataColumn("ptrCompany", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrCompany)
            Me.columnptrShift = New Global.System.Data.DataColumn("ptrShift", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrShift)
            Me.columnptrDepartment = New Global.System.Data.DataColumn("ptrDepartment", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrDepartment)
            Me.columnptrPayType = New Global.System.Data.DataColumn("ptrPayType", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrPayType)
            Me.columnptrHoliday = New Global.System.Data.DataColumn("ptrHoliday", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrHoliday)
            Me.columnptrLocation = New Global.System.Data.DataColumn("ptrLocation", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrLocation)
            Me.columnPrompt1Enable = New Global.System.Data.DataColumn("Prompt1Enable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrompt1Enable)
            Me.columnptrJob1 = New Global.System.Data.DataColumn("ptrJob1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrJob1)
            Me.columnDeptChangeEnable = New Global.System.Data.DataColumn("DeptChangeEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeptChangeEnable)
            Me.columnShiftChangeEnable = New Global.System.Data.DataColumn("ShiftChangeEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiftChangeEnable)
            Me.columnKeyCodeEnable = New Global.System.Data.DataColumn("KeyCodeEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyCodeEnable)
            Me.columnKeyCode = New Global.System.Data.DataColumn("KeyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyCode)
            Me.columnDeleted = New Global.System.Data.DataColumn("Deleted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleted)
            Me.columnException = New Global.System.Data.DataColumn("Exception", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnException)
            Me.columnNamePayType = New Global.System.Data.DataColumn("NamePayType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNamePayType)
            Me.columnNameCompany = New Global.System.Data.DataColumn("NameCompany", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameCompany)
            Me.columnNameDepartment = New Global.System.Data.DataColumn("NameDepartment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameDepartment)
            Me.columnNameLocation = New Global.System.Data.DataColumn("NameLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameLocation)
            Me.columnNameShift = New Global.System.Data.DataColumn("NameShift", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameShift)
            Me.columnNameOvertime = New Global.System.Data.DataColumn("NameOvertime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameOvertime)
            Me.columnNameHoliday = New Global.System.Data.DataColumn("NameHoliday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameHoliday)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidxProfile}, True))
            Me.columnidxProfile.AllowDBNull = False
            Me.columnidxProfile.Unique = True
            Me.columnNameDisplay.MaxLength = 15
            Me.columnNameLong.MaxLength = 75
            Me.columniButton.MaxLength = 16
            Me.columniButtonFamily.MaxLength = 2
            Me.columniButtonCS.MaxLength = 2
            Me.columniButtonColor.MaxLength = 15
            Me.columnAltID.MaxLength = 20
            Me.columnTitle.MaxLength = 20
            Me.columnQuickbooksID.MaxLength = 30
            Me.columnKeyCode.MaxLength = 10
            Me.columnNamePayType.MaxLength = 30
            Me.columnNameCompany.MaxLength = 30
            Me.columnNameDepartment.MaxLength = 30
            Me.columnNameLocation.MaxLength = 30
            Me.columnNameShift.MaxLength = 30
            Me.columnNameOvertime.MaxLength = 30
            Me.columnNameHoliday.MaxLength = 30
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewtblProfileRow() As tblProfileRow
            Return CType(Me.NewRow, tblProfileRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblProfileRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblProfileRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblProfileRowChangedEvent) Is Nothing) Then
                RaiseEvent tblProfileRowChanged(Me, New tblProfileRowChangeEvent(CType(e.Row, tblProfileRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblProfileRowChangingEvent) Is Nothing) Then
                RaiseEvent tblProfileRowChanging(Me, New tblProfileRowChangeEvent(CType(e.Row, tblProfileRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblProfileRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblProfileRowDeleted(Me, New tblProfileRowChangeEvent(CType(e.Row, tblProfileRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblProfileRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblProfileRowDeleting(Me, New tblProfileRowChangeEvent(CType(e.Row, tblProfileRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemovetblProfileRow(ByVal row As tblProfileRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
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
            attribute2.FixedValue = "tblProfileDataTable"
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
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

End Class
