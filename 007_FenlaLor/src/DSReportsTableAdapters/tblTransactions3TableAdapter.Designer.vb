Namespace DSReportsTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class tblTransactions3TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblTransactions3"
            tableMapping.ColumnMappings.Add("idxTransaction", "idxTransaction")
            tableMapping.ColumnMappings.Add("Status", "Status")
            tableMapping.ColumnMappings.Add("TransDate", "TransDate")
            tableMapping.ColumnMappings.Add("CalcAsTransDate", "CalcAsTransDate")
            tableMapping.ColumnMappings.Add("OnTimeStatus", "OnTimeStatus")
            tableMapping.ColumnMappings.Add("Snapped", "Snapped")
            tableMapping.ColumnMappings.Add("TransType", "TransType")
            tableMapping.ColumnMappings.Add("AutoLunchValue", "AutoLunchValue")
            tableMapping.ColumnMappings.Add("ptrDepartment", "ptrDepartment")
            tableMapping.ColumnMappings.Add("ptrShift", "ptrShift")
            tableMapping.ColumnMappings.Add("ptrLocation", "ptrLocation")
            tableMapping.ColumnMappings.Add("ptrCompany", "ptrCompany")
            tableMapping.ColumnMappings.Add("TransTotal", "TransTotal")
            tableMapping.ColumnMappings.Add("DailyTotal", "DailyTotal")
            tableMapping.ColumnMappings.Add("WeekTotal", "WeekTotal")
            tableMapping.ColumnMappings.Add("RunningTotal", "RunningTotal")
            tableMapping.ColumnMappings.Add("Deleted", "Deleted")
            tableMapping.ColumnMappings.Add("Modified", "Modified")
            tableMapping.ColumnMappings.Add("Inserted", "Inserted")
            tableMapping.ColumnMappings.Add("ptrAccessUser", "ptrAccessUser")
            tableMapping.ColumnMappings.Add("Note", "Note")
            tableMapping.ColumnMappings.Add("StationName", "StationName")
            tableMapping.ColumnMappings.Add("ptrJob1", "ptrJob1")
            tableMapping.ColumnMappings.Add("inptrPrevTrans", "inptrPrevTrans")
            tableMapping.ColumnMappings.Add("inptrModified", "inptrModified")
            tableMapping.ColumnMappings.Add("DollarAmount", "DollarAmount")
            tableMapping.ColumnMappings.Add("NotCurrent", "NotCurrent")
            tableMapping.ColumnMappings.Add("TimeAmount", "TimeAmount")
            tableMapping.ColumnMappings.Add("ModifiedDate", "ModifiedDate")
            tableMapping.ColumnMappings.Add("LeaveUnSnapped", "LeaveUnSnapped")
            tableMapping.ColumnMappings.Add("OT1Total", "OT1Total")
            tableMapping.ColumnMappings.Add("OT2Total", "OT2Total")
            tableMapping.ColumnMappings.Add("OT3Total", "OT3Total")
            tableMapping.ColumnMappings.Add("RegularTime", "RegularTime")
            tableMapping.ColumnMappings.Add("NameLong", "NameLong")
            tableMapping.ColumnMappings.Add("NameDisplay", "NameDisplay")
            tableMapping.ColumnMappings.Add("RegularTotal", "RegularTotal")
            tableMapping.ColumnMappings.Add("OT1", "OT1")
            tableMapping.ColumnMappings.Add("OT2", "OT2")
            tableMapping.ColumnMappings.Add("OT3", "OT3")
            tableMapping.ColumnMappings.Add("ptrProfile", "ptrProfile")
            tableMapping.ColumnMappings.Add("NameCompany", "NameCompany")
            tableMapping.ColumnMappings.Add("NameLocation", "NameLocation")
            tableMapping.ColumnMappings.Add("NameDepartment", "NameDepartment")
            tableMapping.ColumnMappings.Add("NameShift", "NameShift")
            tableMapping.ColumnMappings.Add("CalcAsOUT", "CalcAsOUT")
            tableMapping.ColumnMappings.Add("StatusOUT", "StatusOUT")
            tableMapping.ColumnMappings.Add("TransTypeOUT", "TransTypeOUT")
            tableMapping.ColumnMappings.Add("TransTotalOUT", "TransTotalOUT")
            tableMapping.ColumnMappings.Add("TransDateOUT", "TransDateOUT")
            tableMapping.ColumnMappings.Add("StationNameOUT", "StationNameOUT")
            tableMapping.ColumnMappings.Add("OnTimeAmount", "OnTimeAmount")
            tableMapping.ColumnMappings.Add("OutTransTotal", "OutTransTotal")
            tableMapping.ColumnMappings.Add("OnTimeAmountOUT", "OnTimeAmountOUT")
            tableMapping.ColumnMappings.Add("OutTransTotalOUT", "OutTransTotalOUT")
            tableMapping.ColumnMappings.Add("UserID", "UserID")
            tableMapping.ColumnMappings.Add("iButton", "iButton")
            tableMapping.ColumnMappings.Add("Active", "Active")
            tableMapping.ColumnMappings.Add("IDEnable", "IDEnable")
            tableMapping.ColumnMappings.Add("AutoLunch", "AutoLunch")
            tableMapping.ColumnMappings.Add("SnapToEnable", "SnapToEnable")
            tableMapping.ColumnMappings.Add("OnTimeEnable", "OnTimeEnable")
            tableMapping.ColumnMappings.Add("AltID", "AltID")
            tableMapping.ColumnMappings.Add("PayRate", "PayRate")
            tableMapping.ColumnMappings.Add("AutoLunchTime", "AutoLunchTime")
            tableMapping.ColumnMappings.Add("Title", "Title")
            tableMapping.ColumnMappings.Add("Rate1Multiplier", "Rate1Multiplier")
            tableMapping.ColumnMappings.Add("Rate2Multiplier", "Rate2Multiplier")
            tableMapping.ColumnMappings.Add("Rate3Multiplier", "Rate3Multiplier")
            tableMapping.ColumnMappings.Add("NamePayType", "NamePayType")
            tableMapping.ColumnMappings.Add("Hourly", "Hourly")
            tableMapping.ColumnMappings.Add("SalaryFixed", "SalaryFixed")
            tableMapping.ColumnMappings.Add("Ignore", "Ignore")
            tableMapping.ColumnMappings.Add("Approved", "Approved")
            tableMapping.ColumnMappings.Add("SuppressLunch", "SuppressLunch")
            tableMapping.ColumnMappings.Add("ApprovedBy", "ApprovedBy1")
            tableMapping.ColumnMappings.Add("LoginName", "LoginName")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.ZalvaRexConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(18) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        tblTransactions.idxTransaction, tblTransactions.ptrProfile, tblTransactions.Status, tblTransactions.TransDate, tblTransactions.CalcAsTransDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OnTimeStatus, tblTransactions.Snapped, tblTransactions.TransType, tblTransactions.AutoLunchValue, tblTransactions.ptrDepartment, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.ptrShift, tblTransactions.ptrLocation, tblTransactions.ptrCompany, tblTransactions.TransTotal, tblTransactions.DailyTotal, tblTransactions.WeekTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.RunningTotal, tblTransactions.Deleted, tblTransactions.Modified, tblTransactions.Inserted, tblTransactions.ptrAccessUser, tblTransactions.[Note], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPrevTrans, tblTransactions.inptrModified, tblTransactions.DollarAmount, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.NotCurrent, tblTransactions.TimeAmount, tblTransactions.ModifiedDate, tblTransactions.LeaveUnSnapped, tblTransactions.RegularTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OT1Total, tblTransactions.OT2Total, tblTransactions.OT3Total, tblTransactions.RegularTime, tblTransactions.OT1, tblTransactions.OT2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OT3, tblProfile.NameLong, tblProfile.NameDisplay, tblCompany.NameCompany, tblLocation.NameLocation, tblDepartment.NameDepartment, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblShift.NameShift, tblTransactions_1.CalcAsTransDate AS CalcAsOUT, tblTransactions_1.Status AS StatusOUT, tblTransactions_1.TransType AS TransTypeOUT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.TransTotal AS TransTotalOUT, tblTransactions_1.TransDate AS TransDateOUT, tblTransactions_1.StationName AS StationNameOUT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OnTimeAmount, tblTransactions.OutTransTotal, tblTransactions_1.OnTimeAmount AS OnTimeAmountOUT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.OutTransTotal AS OutTransTotalOUT, tblProfile.UserID, tblProfile.iButton, tblProfile.Active, tblProfile.IDEnable, tblProfile.AutoLunch, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile.SnapToEnable, tblProfile.OnTimeEnable, tblProfile.AltID, tblProfile.PayRate, tblProfile.AutoLunchTime, tblProfile.Title, tblOvertime.Rate1Multiplier, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblOvertime.Rate2Multiplier, tblOvertime.Rate3Multiplier, tblPayType.NamePayType, tblPayType.Hourly, tblPayType.SalaryFixed, tblTransactions.[Ignore], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.Approved, tblTransactions.ApprovedBy, tblTransactions.SuppressLunch, tblAccessUsers.LoginName" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "FROM            (((((((((tblTransactions INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile ON tblTransactions.ptrProfile = tblProfile.idxProfile) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblCompany ON tblTransactions.ptrCompany = tblCompany.idxCompany) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblDepartment ON tblTransactions.ptrDepartment = tblDepartment.idxDepartment) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblLocation ON tblTransactions.ptrLocation = tblLocation.idxLocation) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblShift ON tblTransactions.ptrShift = tblShift.idxShift) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblPayType ON tblProfile.ptrPayType = tblPayType.idxPayType) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblOvertime ON tblPayType.ptrOvertime = tblOvertime.idxOvertime) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblAccessUsers ON tblTransactions.ApprovedBy = tblAccessUsers.idxAccessUser) LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions tblTransactions_1 ON tblTransactions.idxTransaction = tblTransactions_1.inptrPrevTrans)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        tblTransactions.idxTransaction, tblTransactions.ptrProfile, tblTransactions.Status, tblTransactions.TransDate, tblTransactions.CalcAsTransDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OnTimeStatus, tblTransactions.Snapped, tblTransactions.TransType, tblTransactions.AutoLunchValue, tblTransactions.ptrDepartment, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.ptrShift, tblTransactions.ptrLocation, tblTransactions.ptrCompany, tblTransactions.TransTotal, tblTransactions.DailyTotal, tblTransactions.WeekTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.RunningTotal, tblTransactions.Deleted, tblTransactions.Modified, tblTransactions.Inserted, tblTransactions.ptrAccessUser, tblTransactions.[Note], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPrevTrans, tblTransactions.inptrModified, tblTransactions.DollarAmount, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.NotCurrent, tblTransactions.TimeAmount, tblTransactions.ModifiedDate, tblTransactions.LeaveUnSnapped, tblTransactions.RegularTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OT1Total, tblTransactions.OT2Total, tblTransactions.OT3Total, tblTransactions.RegularTime, tblTransactions.OT1, tblTransactions.OT2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OT3, tblProfile.NameDisplay, tblProfile.NameLong, tblLocation.NameLocation, tblCompany.NameCompany, tblDepartment.NameDepartment, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblShift.NameShift, tblTransactions.OnTimeAmount, tblTransactions.Approved, tblTransactions.ApprovedBy, tblAccessUsers.LoginName" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "FROM            ((((((tblTransactions INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile ON tblTransactions.ptrProfile = tblProfile.idxProfile) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblCompany ON tblTransactions.ptrCompany = tblCompany.idxCompany) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblDepartment ON tblTransactions.ptrDepartment = tblDepartment.idxDepartment) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblLocation ON tblTransactions.ptrLocation = tblLocation.idxLocation) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblShift ON tblTransactions.ptrShift = tblShift.idxShift) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblAccessUsers ON tblTransactions.ApprovedBy = tblAccessUsers.idxAccessUser)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "WHERE        (tblTransactions.Deleted = False) AND (tblTransactions.NotCurrent = False)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "ORDER BY tblTransactions.CalcAsTransDate"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT        tblTransactions.idxTransaction, tblTransactions.ptrProfile, tblTransactions.Status, tblTransactions.TransDate, tblTransactions.CalcAsTransDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OnTimeStatus, tblTransactions.Snapped, tblTransactions.TransType, tblTransactions.AutoLunchValue, tblTransactions.ptrDepartment, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.ptrShift, tblTransactions.ptrLocation, tblTransactions.ptrCompany, tblTransactions.TransTotal, tblTransactions.DailyTotal, tblTransactions.WeekTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.RunningTotal, tblTransactions.Deleted, tblTransactions.Modified, tblTransactions.Inserted, tblTransactions.ptrAccessUser, tblTransactions.[Note], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPrevTrans, tblTransactions.inptrModified, tblTransactions.DollarAmount, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.NotCurrent, tblTransactions.TimeAmount, tblTransactions.ModifiedDate, tblTransactions.LeaveUnSnapped, tblTransactions.RegularTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OT1Total, tblTransactions.OT2Total, tblTransactions.OT3Total, tblTransactions.RegularTime, tblTransactions.OT1, tblTransactions.OT2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OT3, tblProfile.NameDisplay, tblProfile.NameLong, tblTransactions.CalcAsTransDate AS Expr1, tblCompany.NameCompany, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblLocation.NameLocation, tblShift.NameShift, tblDepartment.NameDepartment, tblTransactions_1.Status AS StatusOUT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.CalcAsTransDate AS CalcAsOUT, tblTransactions_1.TransType AS TransTypeOUT, tblTransactions_1.TransDate AS TransDateOUT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.TransTotal AS TransTotalOUT, tblTransactions_1.OnTimeAmount AS OnTimeAmountOUT, tblTransactions_1.OutTransTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OnTimeAmount, tblProfile.UserID, tblProfile.iButton, tblProfile.IDEnable, tblProfile.AutoLunch, tblProfile.AutoLunchTime, tblProfile.SnapToEnable, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile.OnTimeEnable, tblProfile.AltID, tblProfile.Title, tblProfile.PayRate, tblOvertime.Rate1Multiplier, tblOvertime.Rate2Multiplier, tblOvertime.Rate3Multiplier, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblPayType.NamePayType, tblPayType.Hourly, tblPayType.SalaryFixed, tblAccessUsers.LoginName, tblTransactions.ApprovedBy, tblTransactions.Approved" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "FROM            (((((((((tblTransactions INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile ON tblTransactions.ptrProfile = tblProfile.idxProfile) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblCompany ON tblTransactions.ptrCompany = tblCompany.idxCompany) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblDepartment ON tblTransactions.ptrDepartment = tblDepartment.idxDepartment) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblLocation ON tblTransactions.ptrLocation = tblLocation.idxLocation) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblShift ON tblTransactions.ptrShift = tblShift.idxShift) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblPayType ON tblProfile.ptrPayType = tblPayType.idxPayType) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblOvertime ON tblPayType.ptrOvertime = tblOvertime.idxOvertime) LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblAccessUsers ON tblTransactions.ApprovedBy = tblAccessUsers.idxAccessUser) LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions tblTransactions_1 ON tblTransactions.idxTransaction = tblTransactions_1.inptrPrevTrans)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "WHERE        (tblTransactions.Deleted = False) AND (tblTransactions.NotCurrent = False) AND (tblTransactions.CalcAsTransDate >= ?) AND (tblTransactions.CalcAsTransDate <= ?)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "ORDER BY tblTransactions.CalcAsTransDate"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate1", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT        tblTransactions.idxTransaction, tblTransactions.ptrProfile, tblTransactions.Status, tblTransactions.TransDate, tblTransactions.CalcAsTransDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OnTimeStatus, tblTransactions.Snapped, tblTransactions.TransType, tblTransactions.AutoLunchValue, tblTransactions.ptrDepartment, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.ptrShift, tblTransactions.ptrLocation, tblTransactions.ptrCompany, tblTransactions.TransTotal, tblTransactions.DailyTotal, tblTransactions.WeekTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.RunningTotal, tblTransactions.Deleted, tblTransactions.Modified, tblTransactions.Inserted, tblTransactions.ptrAccessUser, tblTransactions.[Note], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPrevTrans, tblTransactions.inptrModified, tblTransactions.DollarAmount, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.NotCurrent, tblTransactions.TimeAmount, tblTransactions.ModifiedDate, tblTransactions.LeaveUnSnapped, tblTransactions.RegularTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OT1Total, tblTransactions.OT2Total, tblTransactions.OT3Total, tblTransactions.RegularTime, tblTransactions.OT1, tblTransactions.OT2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OT3, tblProfile.NameDisplay, tblProfile.NameLong, tblTransactions.CalcAsTransDate AS Expr1, tblCompany.NameCompany, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblLocation.NameLocation, tblShift.NameShift, tblDepartment.NameDepartment, tblTransactions_1.Status AS StatusOUT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.CalcAsTransDate AS CalcAsOUT, tblTransactions_1.TransType AS TransTypeOUT, tblTransactions_1.TransDate AS TransDateOUT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.TransTotal AS TransTotalOUT, tblTransactions_1.OnTimeAmount AS OnTimeAmountOUT, tblTransactions_1.OutTransTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OnTimeAmount, tblProfile.UserID, tblProfile.iButton, tblProfile.IDEnable, tblProfile.AutoLunch, tblProfile.AutoLunchTime, tblProfile.SnapToEnable, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile.OnTimeEnable, tblProfile.AltID, tblProfile.Title, tblProfile.PayRate, tblOvertime.Rate1Multiplier, tblOvertime.Rate2Multiplier, tblOvertime.Rate3Multiplier, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblPayType.NamePayType, tblAccessUsers.LoginName" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "FROM            (((((((((tblTransactions INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile ON tblTransactions.ptrProfile = tblProfile.idxProfile) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblCompany ON tblTransactions.ptrCompany = tblCompany.idxCompany) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblDepartment ON tblTransactions.ptrDepartment = tblDepartment.idxDepartment) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblLocation ON tblTransactions.ptrLocation = tblLocation.idxLocation) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblShift ON tblTransactions.ptrShift = tblShift.idxShift) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblPayType ON tblProfile.ptrPayType = tblPayType.idxPayType) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblOvertime ON tblPayType.ptrOvertime = tblOvertime.idxOvertime) LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblAccessUsers ON tblTransactions.ApprovedBy = tblAccessUsers.idxAccessUser) LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions tblTransactions_1 ON tblTransactions.idxTransaction = tblTransactions_1.inptrPrevTrans)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "WHERE        (tblTransactions.Deleted = False) AND (tblTransactions.NotCurrent = False) AND (tblTransactions.CalcAsTransDate >= ?) AND (tblTransactions.CalcAsTransDate <= ?) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         AND (tblTransactions.ptrCompany = ? OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile.ptrCompany = ?)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "ORDER BY tblTransactions.CalcAsTransDate"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate1", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrCompany", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrCompany", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrCompany1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrCompany", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT        tblTransactions.idxTransaction, tblTransactions.ptrProfile, tblTransactions.Status, tblTransactions.TransDate, tblTransactions.CalcAsTransDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OnTimeStatus, tblTransactions.Snapped, tblTransactions.TransType, tblTransactions.AutoLunchValue, tblTransactions.ptrDepartment, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.ptrShift, tblTransactions.ptrLocation, tblTransactions.ptrCompany, tblTransactions.TransTotal, tblTransactions.DailyTotal, tblTransactions.WeekTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.RunningTotal, tblTransactions.Deleted, tblTransactions.Modified, tblTransactions.Inserted, tblTransactions.ptrAccessUser, tblTransactions.[Note], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPrevTrans, tblTransactions.inptrModified, tblTransactions.DollarAmount, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.NotCurrent, tblTransactions.TimeAmount, tblTransactions.ModifiedDate, tblTransactions.LeaveUnSnapped, tblTransactions.RegularTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OT1Total, tblTransactions.OT2Total, tblTransactions.OT3Total, tblTransactions.RegularTime, tblTransactions.OT1, tblTransactions.OT2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OT3, tblProfile.NameDisplay, tblProfile.NameLong, tblTransactions.CalcAsTransDate AS Expr1, tblCompany.NameCompany, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblLocation.NameLocation, tblShift.NameShift, tblDepartment.NameDepartment, tblTransactions_1.Status AS StatusOUT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.CalcAsTransDate AS CalcAsOUT, tblTransactions_1.TransType AS TransTypeOUT, tblTransactions_1.TransDate AS TransDateOUT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.TransTotal AS TransTotalOUT, tblTransactions_1.OnTimeAmount AS OnTimeAmountOUT, tblTransactions_1.OutTransTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OnTimeAmount, tblProfile.UserID, tblProfile.iButton, tblProfile.IDEnable, tblProfile.AutoLunch, tblProfile.AutoLunchTime, tblProfile.SnapToEnable, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile.OnTimeEnable, tblProfile.AltID, tblProfile.Title, tblProfile.PayRate, tblOvertime.Rate1Multiplier, tblOvertime.Rate2Multiplier, tblOvertime.Rate3Multiplier, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblPayType.NamePayType, tblAccessUsers.LoginName" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "FROM            (((((((((tblTransactions INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile ON tblTransactions.ptrProfile = tblProfile.idxProfile) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblCompany ON tblTransactions.ptrCompany = tblCompany.idxCompany) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblDepartment ON tblTransactions.ptrDepartment = tblDepartment.idxDepartment) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblLocation ON tblTransactions.ptrLocation = tblLocation.idxLocation) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblShift ON tblTransactions.ptrShift = tblShift.idxShift) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblPayType ON tblProfile.ptrPayType = tblPayType.idxPayType) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblOvertime ON tblPayType.ptrOvertime = tblOvertime.idxOvertime) LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblAccessUsers ON tblTransactions.ApprovedBy = tblAccessUsers.idxAccessUser) LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions tblTransactions_1 ON tblTransactions.idxTransaction = tblTransactions_1.inptrPrevTrans)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "WHERE        (tblTransactions.Deleted = False) AND (tblTransactions.NotCurrent = False) AND (tblTransactions.CalcAsTransDate >= ?) AND (tblTransactions.CalcAsTransDate <= ?) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         AND (tblTransactions.ptrDepartment = ? OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile.ptrDepartment = ?)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "ORDER BY tblTransactions.CalcAsTransDate"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate1", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrDepartment", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrDepartment", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrDepartment1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrDepartment", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(5) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT        tblTransactions.idxTransaction, tblTransactions.ptrProfile, tblTransactions.Status, tblTransactions.TransDate, tblTransactions.CalcAsTransDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OnTimeStatus, tblTransactions.Snapped, tblTransactions.TransType, tblTransactions.AutoLunchValue, tblTransactions.ptrDepartment, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.ptrShift, tblTransactions.ptrLocation, tblTransactions.ptrCompany, tblTransactions.TransTotal, tblTransactions.DailyTotal, tblTransactions.WeekTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.RunningTotal, tblTransactions.Deleted, tblTransactions.Modified, tblTransactions.Inserted, tblTransactions.ptrAccessUser, tblTransactions.[Note], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPrevTrans, tblTransactions.inptrModified, tblTransactions.DollarAmount, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.NotCurrent, tblTransactions.TimeAmount, tblTransactions.ModifiedDate, tblTransactions.LeaveUnSnapped, tblTransactions.RegularTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OT1Total, tblTransactions.OT2Total, tblTransactions.OT3Total, tblTransactions.RegularTime, tblTransactions.OT1, tblTransactions.OT2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OT3, tblProfile.NameDisplay, tblProfile.NameLong, tblTransactions.CalcAsTransDate AS Expr1, tblCompany.NameCompany, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblLocation.NameLocation, tblShift.NameShift, tblDepartment.NameDepartment, tblTransactions_1.Status AS StatusOUT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.CalcAsTransDate AS CalcAsOUT, tblTransactions_1.TransType AS TransTypeOUT, tblTransactions_1.TransDate AS TransDateOUT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.TransTotal AS TransTotalOUT, tblTransactions_1.OnTimeAmount AS OnTimeAmountOUT, tblTransactions_1.OutTransTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OnTimeAmount, tblProfile.UserID, tblProfile.iButton, tblProfile.IDEnable, tblProfile.AutoLunch, tblProfile.AutoLunchTime, tblProfile.SnapToEnable, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile.OnTimeEnable, tblProfile.AltID, tblProfile.Title, tblProfile.PayRate, tblOvertime.Rate1Multiplier, tblOvertime.Rate2Multiplier, tblOvertime.Rate3Multiplier, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblPayType.NamePayType, tblAccessUsers.LoginName" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "FROM            (((((((((tblTransactions INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile ON tblTransactions.ptrProfile = tblProfile.idxProfile) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblCompany ON tblTransactions.ptrCompany = tblCompany.idxCompany) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblDepartment ON tblTransactions.ptrDepartment = tblDepartment.idxDepartment) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblLocation ON tblTransactions.ptrLocation = tblLocation.idxLocation) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblShift ON tblTransactions.ptrShift = tblShift.idxShift) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblPayType ON tblProfile.ptrPayType = tblPayType.idxPayType) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblOvertime ON tblPayType.ptrOvertime = tblOvertime.idxOvertime) LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblAccessUsers ON tblTransactions.ApprovedBy = tblAccessUsers.idxAccessUser) LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions tblTransactions_1 ON tblTransactions.idxTransaction = tblTransactions_1.inptrPrevTrans)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "WHERE        (tblTransactions.Deleted = False) AND (tblTransactions.NotCurrent = False) AND (tblTransactions.CalcAsTransDate >= ?) AND (tblTransactions.CalcAsTransDate <= ?) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         AND (tblTransactions.ptrLocation = ? OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile.ptrLocation = ?)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "ORDER BY tblTransactions.CalcAsTransDate"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate1", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrLocation", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrLocation", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrLocation1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrLocation", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(6) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT        tblTransactions.idxTransaction, tblTransactions.ptrProfile, tblTransactions.Status, tblTransactions.TransDate, tblTransactions.CalcAsTransDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OnTimeStatus, tblTransactions.Snapped, tblTransactions.TransType, tblTransactions.AutoLunchValue, tblTransactions.ptrDepartment, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.ptrShift, tblTransactions.ptrLocation, tblTransactions.ptrCompany, tblTransactions.TransTotal, tblTransactions.DailyTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.WeekTotal, tblTransactions.RunningTotal, tblTransactions.Deleted, tblTransactions.Modified, tblTransactions.Inserted, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.ptrAccessUser, tblTransactions.[Note], tblTransactions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPrevTrans, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.inptrModified, tblTransactions.DollarAmount, tblTransactions.NotCurrent, tblTransactions.TimeAmount, tblTransactions.ModifiedDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.LeaveUnSnapped, tblTransactions.RegularTotal, tblTransactions.OT1Total, tblTransactions.OT2Total, tblTransactions.OT3Total, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.RegularTime, tblTransactions.OT1, tblTransactions.OT2, tblTransactions.OT3, tblProfile.NameDisplay, tblProfile.NameLong, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.CalcAsTransDate AS Expr1, tblCompany.NameCompany, tblLocation.NameLocation, tblShift.NameShift, tblDepartment.NameDepartment, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblPerson.Address, tblPerson.SSN, tblPerson.DateBirth, tblPerson.Phone, tblProfile.iButton, tblProfile.UserID, tblProfile.AltID, tblProfile.Title, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile.PayRate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "FROM            ((((((tblTransactions INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile ON tblTransactions.ptrProfile = tblProfile.idxProfile) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblCompany ON tblTransactions.ptrCompany = tblCompany.idxCompany) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblDepartment ON tblTransactions.ptrDepartment = tblDepartment.idxDepartment) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblLocation ON tblTransactions.ptrLocation = tblLocation.idxLocation) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblShift ON tblTransactions.ptrShift = tblShift.idxShift) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblPerson ON tblProfile.ptrPerson = tblPerson.idxPerson)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "WHERE        (tblTransactions.Deleted = False) AND (tblTransactions.NotCurrent = False) AND (tblTransactions.CalcAsTransDate >= ?) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         (tblTransactions.CalcAsTransDate <= ?) AND (tblProfile.NameLong IN (?))" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "ORDER BY tblTransactions.CalcAsTransDate"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate1", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param6", Global.System.Data.OleDb.OleDbType.VarWChar, 1024, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(7) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT        tblTransactions.idxTransaction, tblTransactions.ptrProfile, tblTransactions.Status, tblTransactions.TransDate, tblTransactions.CalcAsTransDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OnTimeStatus, tblTransactions.Snapped, tblTransactions.TransType, tblTransactions.AutoLunchValue, tblTransactions.ptrDepartment, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.ptrShift, tblTransactions.ptrLocation, tblTransactions.ptrCompany, tblTransactions.TransTotal, tblTransactions.DailyTotal, tblTransactions.WeekTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.RunningTotal, tblTransactions.Deleted, tblTransactions.Modified, tblTransactions.Inserted, tblTransactions.ptrAccessUser, tblTransactions.[Note], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPrevTrans, tblTransactions.inptrModified, tblTransactions.DollarAmount, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.NotCurrent, tblTransactions.TimeAmount, tblTransactions.ModifiedDate, tblTransactions.LeaveUnSnapped, tblTransactions.RegularTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OT1Total, tblTransactions.OT2Total, tblTransactions.OT3Total, tblTransactions.RegularTime, tblTransactions.OT1, tblTransactions.OT2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OT3, tblProfile.NameDisplay, tblProfile.NameLong, tblTransactions.CalcAsTransDate AS Expr1, tblCompany.NameCompany, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblLocation.NameLocation, tblShift.NameShift, tblDepartment.NameDepartment, tblTransactions_1.Status AS StatusOUT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.CalcAsTransDate AS CalcAsOUT, tblTransactions_1.TransType AS TransTypeOUT, tblTransactions_1.TransDate AS TransDateOUT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.TransTotal AS TransTotalOUT, tblTransactions_1.OnTimeAmount AS OnTimeAmountOUT, tblTransactions_1.OutTransTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OnTimeAmount, tblProfile.UserID, tblProfile.iButton, tblProfile.IDEnable, tblProfile.AutoLunch, tblProfile.AutoLunchTime, tblProfile.SnapToEnable, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile.OnTimeEnable, tblProfile.AltID, tblProfile.Title, tblProfile.PayRate, tblOvertime.Rate1Multiplier, tblOvertime.Rate2Multiplier, tblOvertime.Rate3Multiplier, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblPayType.NamePayType, tblAccessUsers.LoginName" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "FROM            (((((((((tblTransactions INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile ON tblTransactions.ptrProfile = tblProfile.idxProfile) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblCompany ON tblTransactions.ptrCompany = tblCompany.idxCompany) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblDepartment ON tblTransactions.ptrDepartment = tblDepartment.idxDepartment) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblLocation ON tblTransactions.ptrLocation = tblLocation.idxLocation) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblShift ON tblTransactions.ptrShift = tblShift.idxShift) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblPayType ON tblProfile.ptrPayType = tblPayType.idxPayType) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblOvertime ON tblPayType.ptrOvertime = tblOvertime.idxOvertime) LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblAccessUsers ON tblTransactions.ApprovedBy = tblAccessUsers.idxAccessUser) LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions tblTransactions_1 ON tblTransactions.idxTransaction = tblTransactions_1.inptrPrevTrans)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "WHERE        (tblTransactions.Deleted = False) AND (tblTransactions.NotCurrent = False) AND (tblTransactions.CalcAsTransDate >= ?) AND (tblTransactions.CalcAsTransDate <= ?) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         AND (tblTransactions.ptrShift = ? OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile.ptrShift = ?)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "ORDER BY tblTransactions.CalcAsTransDate"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate1", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrShift", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrShift", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrShift1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrShift", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(8) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT        tblTransactions.idxTransaction, tblTransactions.ptrProfile, tblTransactions.Status, tblTransactions.TransDate, tblTransactions.CalcAsTransDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OnTimeStatus, tblTransactions.Snapped, tblTransactions.TransType, tblTransactions.AutoLunchValue, tblTransactions.ptrDepartment, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.ptrShift, tblTransactions.ptrLocation, tblTransactions.ptrCompany, tblTransactions.TransTotal, tblTransactions.DailyTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.WeekTotal, tblTransactions.RunningTotal, tblTransactions.Deleted, tblTransactions.Modified, tblTransactions.Inserted, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.ptrAccessUser, tblTransactions.[Note], tblTransactions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPrevTrans, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.inptrModified, tblTransactions.DollarAmount, tblTransactions.NotCurrent, tblTransactions.TimeAmount, tblTransactions.ModifiedDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.LeaveUnSnapped, tblTransactions.RegularTotal, tblTransactions.OT1Total, tblTransactions.OT2Total, tblTransactions.OT3Total, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.RegularTime, tblTransactions.OT1, tblTransactions.OT2, tblTransactions.OT3, tblProfile.NameDisplay, tblProfile.NameLong, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.CalcAsTransDate AS Expr1, tblCompany.NameCompany, tblLocation.NameLocation, tblShift.NameShift, tblDepartment.NameDepartment, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.Status AS StatusOUT, tblTransactions_1.CalcAsTransDate AS CalcAsOUT, tblTransactions_1.TransType AS TransTypeOUT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.TransTotal AS TransTotalOUT, tblTransactions_1.TransDate AS TransDateOUT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "FROM            ((((((tblTransactions INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile ON tblTransactions.ptrProfile = tblProfile.idxProfile) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblCompany ON tblTransactions.ptrCompany = tblCompany.idxCompany) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblDepartment ON tblTransactions.ptrDepartment = tblDepartment.idxDepartment) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblLocation ON tblTransactions.ptrLocation = tblLocation.idxLocation) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblShift ON tblTransactions.ptrShift = tblShift.idxShift) LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions tblTransactions_1 ON tblTransactions.idxTransaction = tblTransactions_1.inptrPrevTrans)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "WHERE        (tblTransactions.Deleted = False) AND (tblTransactions.NotCurrent = False) AND (tblTransactions.CalcAsTransDate >= ?) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         (tblTransactions.CalcAsTransDate <= ?) AND (tblTransactions.Status = 1 OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.Status = 2 OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.Status = 3)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "ORDER BY tblTransactions.CalcAsTransDate"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate1", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(9) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT        tblTransactions.idxTransaction, tblTransactions.ptrProfile, tblTransactions.Status, tblTransactions.TransDate, tblTransactions.CalcAsTransDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OnTimeStatus, tblTransactions.Snapped, tblTransactions.TransType, tblTransactions.AutoLunchValue, tblTransactions.ptrDepartment, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.ptrShift, tblTransactions.ptrLocation, tblTransactions.ptrCompany, tblTransactions.TransTotal, tblTransactions.DailyTotal, tblTransactions.WeekTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.RunningTotal, tblTransactions.Deleted, tblTransactions.Modified, tblTransactions.Inserted, tblTransactions.ptrAccessUser, tblTransactions.[Note], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPrevTrans, tblTransactions.inptrModified, tblTransactions.DollarAmount, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.NotCurrent, tblTransactions.TimeAmount, tblTransactions.ModifiedDate, tblTransactions.LeaveUnSnapped, tblTransactions.RegularTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OT1Total, tblTransactions.OT2Total, tblTransactions.OT3Total, tblTransactions.RegularTime, tblTransactions.OT1, tblTransactions.OT2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OT3, tblProfile.NameDisplay, tblProfile.NameLong, tblTransactions.CalcAsTransDate AS Expr1, tblCompany.NameCompany, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblLocation.NameLocation, tblShift.NameShift, tblDepartment.NameDepartment, tblTransactions_1.Status AS StatusOUT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.CalcAsTransDate AS CalcAsOUT, tblTransactions_1.TransType AS TransTypeOUT, tblTransactions_1.TransTotal AS TransTotalOUT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.TransDate AS TransDateOUT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "FROM            ((((((tblTransactions INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile ON tblTransactions.ptrProfile = tblProfile.idxProfile) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblCompany ON tblTransactions.ptrCompany = tblCompany.idxCompany) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblDepartment ON tblTransactions.ptrDepartment = tblDepartment.idxDepartment) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblLocation ON tblTransactions.ptrLocation = tblLocation.idxLocation) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblShift ON tblTransactions.ptrShift = tblShift.idxShift) LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions tblTransactions_1 ON tblTransactions.idxTransaction = tblTransactions_1.inptrPrevTrans)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "WHERE        (tblTransactions.Deleted = False) AND (tblTransactions.NotCurrent = False) AND (tblTransactions.CalcAsTransDate >= ?) AND (tblTransactions.CalcAsTransDate <= ?) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         AND (tblTransactions.Status = 1 OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.Status = 2 OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.Status = 3) AND (tblTransactions.ptrCompany = ? OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile.ptrCompany = ?)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "ORDER BY tblTransactions.CalcAsTransDate"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate1", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrCompany", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrCompany", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrCompany1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrCompany", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(10) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT        tblTransactions.idxTransaction, tblTransactions.ptrProfile, tblTransactions.Status, tblTransactions.TransDate, tblTransactions.CalcAsTransDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OnTimeStatus, tblTransactions.Snapped, tblTransactions.TransType, tblTransactions.AutoLunchValue, tblTransactions.ptrDepartment, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.ptrShift, tblTransactions.ptrLocation, tblTransactions.ptrCompany, tblTransactions.TransTotal, tblTransactions.DailyTotal, tblTransactions.WeekTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.RunningTotal, tblTransactions.Deleted, tblTransactions.Modified, tblTransactions.Inserted, tblTransactions.ptrAccessUser, tblTransactions.[Note], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPrevTrans, tblTransactions.inptrModified, tblTransactions.DollarAmount, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.NotCurrent, tblTransactions.TimeAmount, tblTransactions.ModifiedDate, tblTransactions.LeaveUnSnapped, tblTransactions.RegularTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OT1Total, tblTransactions.OT2Total, tblTransactions.OT3Total, tblTransactions.RegularTime, tblTransactions.OT1, tblTransactions.OT2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OT3, tblProfile.NameDisplay, tblProfile.NameLong, tblTransactions.CalcAsTransDate AS Expr1, tblCompany.NameCompany, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblLocation.NameLocation, tblShift.NameShift, tblDepartment.NameDepartment, tblTransactions_1.Status AS StatusOUT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.CalcAsTransDate AS CalcAsOUT, tblTransactions_1.TransType AS TransTypeOUT, tblTransactions_1.TransTotal AS TransTotalOUT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.TransDate AS TransDateOUT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "FROM            ((((((tblTransactions INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile ON tblTransactions.ptrProfile = tblProfile.idxProfile) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblCompany ON tblTransactions.ptrCompany = tblCompany.idxCompany) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblDepartment ON tblTransactions.ptrDepartment = tblDepartment.idxDepartment) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblLocation ON tblTransactions.ptrLocation = tblLocation.idxLocation) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblShift ON tblTransactions.ptrShift = tblShift.idxShift) LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions tblTransactions_1 ON tblTransactions.idxTransaction = tblTransactions_1.inptrPrevTrans)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "WHERE        (tblTransactions.Deleted = False) AND (tblTransactions.NotCurrent = False) AND (tblTransactions.CalcAsTransDate >= ?) AND (tblTransactions.CalcAsTransDate <= ?) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         AND (tblTransactions.Status = 1 OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.Status = 2 OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.Status = 3) AND (tblTransactions.ptrDepartment = ? OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile.ptrDepartment = ?)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "ORDER BY tblTransactions.CalcAsTransDate"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate1", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrDepartment", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrDepartment", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrDepartment1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrDepartment", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(11) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT        tblTransactions.idxTransaction, tblTransactions.ptrProfile, tblTransactions.Status, tblTransactions.TransDate, tblTransactions.CalcAsTransDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OnTimeStatus, tblTransactions.Snapped, tblTransactions.TransType, tblTransactions.AutoLunchValue, tblTransactions.ptrDepartment, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.ptrShift, tblTransactions.ptrLocation, tblTransactions.ptrCompany, tblTransactions.TransTotal, tblTransactions.DailyTotal, tblTransactions.WeekTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.RunningTotal, tblTransactions.Deleted, tblTransactions.Modified, tblTransactions.Inserted, tblTransactions.ptrAccessUser, tblTransactions.[Note], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPrevTrans, tblTransactions.inptrModified, tblTransactions.DollarAmount, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.NotCurrent, tblTransactions.TimeAmount, tblTransactions.ModifiedDate, tblTransactions.LeaveUnSnapped, tblTransactions.RegularTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OT1Total, tblTransactions.OT2Total, tblTransactions.OT3Total, tblTransactions.RegularTime, tblTransactions.OT1, tblTransactions.OT2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OT3, tblProfile.NameDisplay, tblProfile.NameLong, tblTransactions.CalcAsTransDate AS Expr1, tblCompany.NameCompany, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblLocation.NameLocation, tblShift.NameShift, tblDepartment.NameDepartment, tblTransactions_1.Status AS StatusOUT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.CalcAsTransDate AS CalcAsOUT, tblTransactions_1.TransType AS TransTypeOUT, tblTransactions_1.TransTotal AS TransTotalOUT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.TransDate AS TransDateOUT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "FROM            ((((((tblTransactions INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile ON tblTransactions.ptrProfile = tblProfile.idxProfile) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblCompany ON tblTransactions.ptrCompany = tblCompany.idxCompany) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblDepartment ON tblTransactions.ptrDepartment = tblDepartment.idxDepartment) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblLocation ON tblTransactions.ptrLocation = tblLocation.idxLocation) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblShift ON tblTransactions.ptrShift = tblShift.idxShift) LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions tblTransactions_1 ON tblTransactions.idxTransaction = tblTransactions_1.inptrPrevTrans)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "WHERE        (tblTransactions.Deleted = False) AND (tblTransactions.NotCurrent = False) AND (tblTransactions.CalcAsTransDate >= ?) AND (tblTransactions.CalcAsTransDate <= ?) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         AND (tblTransactions.Status = 1 OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.Status = 2 OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.Status = 3) AND (tblTransactions.ptrLocation = ? OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile.ptrLocation = ?)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "ORDER BY tblTransactions.CalcAsTransDate"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate1", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrLocation", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrLocation", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrLocation1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrLocation", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(12) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT        tblTransactions.idxTransaction, tblTransactions.ptrProfile, tblTransactions.Status, tblTransactions.TransDate, tblTransactions.CalcAsTransDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OnTimeStatus, tblTransactions.Snapped, tblTransactions.TransType, tblTransactions.AutoLunchValue, tblTransactions.ptrDepartment, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.ptrShift, tblTransactions.ptrLocation, tblTransactions.ptrCompany, tblTransactions.TransTotal, tblTransactions.DailyTotal, tblTransactions.WeekTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.RunningTotal, tblTransactions.Deleted, tblTransactions.Modified, tblTransactions.Inserted, tblTransactions.ptrAccessUser, tblTransactions.[Note], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPrevTrans, tblTransactions.inptrModified, tblTransactions.DollarAmount, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.NotCurrent, tblTransactions.TimeAmount, tblTransactions.ModifiedDate, tblTransactions.LeaveUnSnapped, tblTransactions.RegularTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OT1Total, tblTransactions.OT2Total, tblTransactions.OT3Total, tblTransactions.RegularTime, tblTransactions.OT1, tblTransactions.OT2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OT3, tblProfile.NameDisplay, tblProfile.NameLong, tblTransactions.CalcAsTransDate AS Expr1, tblCompany.NameCompany, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblLocation.NameLocation, tblShift.NameShift, tblDepartment.NameDepartment, tblTransactions_1.Status AS StatusOUT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.CalcAsTransDate AS CalcAsOUT, tblTransactions_1.TransType AS TransTypeOUT, tblTransactions_1.TransTotal AS TransTotalOUT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.TransDate AS TransDateOUT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "FROM            ((((((tblTransactions INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile ON tblTransactions.ptrProfile = tblProfile.idxProfile) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblCompany ON tblTransactions.ptrCompany = tblCompany.idxCompany) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblDepartment ON tblTransactions.ptrDepartment = tblDepartment.idxDepartment) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblLocation ON tblTransactions.ptrLocation = tblLocation.idxLocation) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblShift ON tblTransactions.ptrShift = tblShift.idxShift) LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions tblTransactions_1 ON tblTransactions.idxTransaction = tblTransactions_1.inptrPrevTrans)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "WHERE        (tblTransactions.Deleted = False) AND (tblTransactions.NotCurrent = False) AND (tblTransactions.CalcAsTransDate >= ?) AND (tblTransactions.CalcAsTransDate <= ?) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         AND (tblTransactions.Status = 1 OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.Status = 2 OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.Status = 3) AND (tblTransactions.ptrShift = ? OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile.ptrShift = ?)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "ORDER BY tblTransactions.CalcAsTransDate"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate1", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrShift", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrShift", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrShift1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrShift", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(13) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "SELECT        tblTransactions.idxTransaction, tblTransactions.ptrProfile, tblTransactions.Status, tblTransactions.TransDate, tblTransactions.CalcAsTransDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OnTimeStatus, tblTransactions.Snapped, tblTransactions.TransType, tblTransactions.AutoLunchValue, tblTransactions.ptrDepartment, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.ptrShift, tblTransactions.ptrLocation, tblTransactions.ptrCompany, tblTransactions.TransTotal, tblTransactions.DailyTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.WeekTotal, tblTransactions.RunningTotal, tblTransactions.Deleted, tblTransactions.Modified, tblTransactions.Inserted, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.ptrAccessUser, tblTransactions.[Note], tblTransactions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPrevTrans, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.inptrModified, tblTransactions.DollarAmount, tblTransactions.NotCurrent, tblTransactions.TimeAmount, tblTransactions.ModifiedDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.LeaveUnSnapped, tblTransactions.RegularTotal, tblTransactions.OT1Total, tblTransactions.OT2Total, tblTransactions.OT3Total, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.RegularTime, tblTransactions.OT1, tblTransactions.OT2, tblTransactions.OT3, tblProfile.NameDisplay, tblProfile.NameLong, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.CalcAsTransDate AS Expr1, tblCompany.NameCompany, tblLocation.NameLocation, tblShift.NameShift, tblDepartment.NameDepartment, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.Status AS StatusOUT, tblTransactions_1.CalcAsTransDate AS CalcAsOUT, tblTransactions_1.TransType AS TransTypeOUT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.TransTotal AS TransTotalOUT, tblTransactions_1.TransDate AS TransDateOUT, tblTransactions_1.StationName AS StationNameOUT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.OutTransTotal AS OutTransTotalOUT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "FROM            ((((((tblTransactions INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile ON tblTransactions.ptrProfile = tblProfile.idxProfile) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblCompany ON tblTransactions.ptrCompany = tblCompany.idxCompany) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblDepartment ON tblTransactions.ptrDepartment = tblDepartment.idxDepartment) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblLocation ON tblTransactions.ptrLocation = tblLocation.idxLocation) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblShift ON tblTransactions.ptrShift = tblShift.idxShift) LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions tblTransactions_1 ON tblTransactions.idxTransaction = tblTransactions_1.inptrPrevTrans)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "WHERE        (tblTransactions.Deleted = False) AND (tblTransactions.NotCurrent = False) AND (tblTransactions.CalcAsTransDate >= ?) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         (tblTransactions.CalcAsTransDate <= ?) AND (tblTransactions.Status = 0) AND (tblTransactions.Status <> 2) AND (tblTransactions.Status <> 3) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         (tblTransactions_1.OutTransTotal >= ?) AND (tblTransactions_1.OutTransTotal <= ?) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "ORDER BY tblTransactions.CalcAsTransDate"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate1", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OutTransTotal", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OutTransTotalOUT", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OutTransTotal1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OutTransTotalOUT", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT        tblTransactions.idxTransaction, tblTransactions.ptrProfile, tblTransactions.Status, tblTransactions.TransDate, tblTransactions.CalcAsTransDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OnTimeStatus, tblTransactions.Snapped, tblTransactions.TransType, tblTransactions.AutoLunchValue, tblTransactions.ptrDepartment, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.ptrShift, tblTransactions.ptrLocation, tblTransactions.ptrCompany, tblTransactions.TransTotal, tblTransactions.DailyTotal, tblTransactions.WeekTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.RunningTotal, tblTransactions.Deleted, tblTransactions.Modified, tblTransactions.Inserted, tblTransactions.ptrAccessUser, tblTransactions.[Note], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPrevTrans, tblTransactions.inptrModified, tblTransactions.DollarAmount, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.NotCurrent, tblTransactions.TimeAmount, tblTransactions.ModifiedDate, tblTransactions.LeaveUnSnapped, tblTransactions.RegularTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OT1Total, tblTransactions.OT2Total, tblTransactions.OT3Total, tblTransactions.RegularTime, tblTransactions.OT1, tblTransactions.OT2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OT3, tblProfile.NameDisplay, tblProfile.NameLong, tblTransactions.CalcAsTransDate AS Expr1, tblCompany.NameCompany, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblLocation.NameLocation, tblShift.NameShift, tblDepartment.NameDepartment, tblTransactions_1.Status AS StatusOUT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.CalcAsTransDate AS CalcAsOUT, tblTransactions_1.TransType AS TransTypeOUT, tblTransactions_1.TransTotal AS TransTotalOUT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.TransDate AS TransDateOUT, tblTransactions_1.StationName AS StationNameOUT, tblTransactions_1.OutTransTotal AS OutTransTotalOUT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "FROM            ((((((tblTransactions INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile ON tblTransactions.ptrProfile = tblProfile.idxProfile) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblCompany ON tblTransactions.ptrCompany = tblCompany.idxCompany) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblDepartment ON tblTransactions.ptrDepartment = tblDepartment.idxDepartment) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblLocation ON tblTransactions.ptrLocation = tblLocation.idxLocation) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblShift ON tblTransactions.ptrShift = tblShift.idxShift) LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions tblTransactions_1 ON tblTransactions.idxTransaction = tblTransactions_1.inptrPrevTrans)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "WHERE        (tblTransactions.Deleted = False) AND (tblTransactions.NotCurrent = False) AND (tblTransactions.CalcAsTransDate >= ?) AND (tblTransactions.CalcAsTransDate <= ?) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         AND (tblTransactions.Status = 0) AND (tblTransactions.Status <> 2) AND (tblTransactions.Status <> 3) AND (tblTransactions_1.OutTransTotal >= ?) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         (tblTransactions_1.OutTransTotal <= ?) AND (tblTransactions.ptrCompany = ? OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile.ptrCompany = ?) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "ORDER BY tblTransactions.CalcAsTransDate"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate1", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OutTransTotal", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OutTransTotalOUT", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OutTransTotal1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OutTransTotalOUT", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrCompany", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrCompany", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrCompany1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrCompany", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(15) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "SELECT        tblTransactions.idxTransaction, tblTransactions.ptrProfile, tblTransactions.Status, tblTransactions.TransDate, tblTransactions.CalcAsTransDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OnTimeStatus, tblTransactions.Snapped, tblTransactions.TransType, tblTransactions.AutoLunchValue, tblTransactions.ptrDepartment, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.ptrShift, tblTransactions.ptrLocation, tblTransactions.ptrCompany, tblTransactions.TransTotal, tblTransactions.DailyTotal, tblTransactions.WeekTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.RunningTotal, tblTransactions.Deleted, tblTransactions.Modified, tblTransactions.Inserted, tblTransactions.ptrAccessUser, tblTransactions.[Note], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPrevTrans, tblTransactions.inptrModified, tblTransactions.DollarAmount, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.NotCurrent, tblTransactions.TimeAmount, tblTransactions.ModifiedDate, tblTransactions.LeaveUnSnapped, tblTransactions.RegularTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OT1Total, tblTransactions.OT2Total, tblTransactions.OT3Total, tblTransactions.RegularTime, tblTransactions.OT1, tblTransactions.OT2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OT3, tblProfile.NameDisplay, tblProfile.NameLong, tblTransactions.CalcAsTransDate AS Expr1, tblCompany.NameCompany, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblLocation.NameLocation, tblShift.NameShift, tblDepartment.NameDepartment, tblTransactions_1.Status AS StatusOUT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.CalcAsTransDate AS CalcAsOUT, tblTransactions_1.TransType AS TransTypeOUT, tblTransactions_1.TransTotal AS TransTotalOUT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.TransDate AS TransDateOUT, tblTransactions_1.StationName AS StationNameOUT, tblTransactions_1.OutTransTotal AS OutTransTotalOUT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "FROM            ((((((tblTransactions INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile ON tblTransactions.ptrProfile = tblProfile.idxProfile) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblCompany ON tblTransactions.ptrCompany = tblCompany.idxCompany) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblDepartment ON tblTransactions.ptrDepartment = tblDepartment.idxDepartment) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblLocation ON tblTransactions.ptrLocation = tblLocation.idxLocation) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblShift ON tblTransactions.ptrShift = tblShift.idxShift) LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions tblTransactions_1 ON tblTransactions.idxTransaction = tblTransactions_1.inptrPrevTrans)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "WHERE        (tblTransactions.Deleted = False) AND (tblTransactions.NotCurrent = False) AND (tblTransactions.CalcAsTransDate >= ?) AND (tblTransactions.CalcAsTransDate <= ?) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         AND (tblTransactions.Status = 0) AND (tblTransactions.Status <> 2) AND (tblTransactions.Status <> 3) AND (tblTransactions_1.OutTransTotal >= ?) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         (tblTransactions_1.OutTransTotal <= ?) AND (tblTransactions.ptrDepartment = ? OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile.ptrDepartment = ?) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "ORDER BY tblTransactions.CalcAsTransDate"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate1", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OutTransTotal", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OutTransTotalOUT", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OutTransTotal1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OutTransTotalOUT", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrDepartment", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrDepartment", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrDepartment1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrDepartment", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "SELECT        tblTransactions.idxTransaction, tblTransactions.ptrProfile, tblTransactions.Status, tblTransactions.TransDate, tblTransactions.CalcAsTransDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OnTimeStatus, tblTransactions.Snapped, tblTransactions.TransType, tblTransactions.AutoLunchValue, tblTransactions.ptrDepartment, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.ptrShift, tblTransactions.ptrLocation, tblTransactions.ptrCompany, tblTransactions.TransTotal, tblTransactions.DailyTotal, tblTransactions.WeekTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.RunningTotal, tblTransactions.Deleted, tblTransactions.Modified, tblTransactions.Inserted, tblTransactions.ptrAccessUser, tblTransactions.[Note], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPrevTrans, tblTransactions.inptrModified, tblTransactions.DollarAmount, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.NotCurrent, tblTransactions.TimeAmount, tblTransactions.ModifiedDate, tblTransactions.LeaveUnSnapped, tblTransactions.RegularTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OT1Total, tblTransactions.OT2Total, tblTransactions.OT3Total, tblTransactions.RegularTime, tblTransactions.OT1, tblTransactions.OT2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OT3, tblProfile.NameDisplay, tblProfile.NameLong, tblTransactions.CalcAsTransDate AS Expr1, tblCompany.NameCompany, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblLocation.NameLocation, tblShift.NameShift, tblDepartment.NameDepartment, tblTransactions_1.Status AS StatusOUT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.CalcAsTransDate AS CalcAsOUT, tblTransactions_1.TransType AS TransTypeOUT, tblTransactions_1.TransTotal AS TransTotalOUT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.TransDate AS TransDateOUT, tblTransactions_1.StationName AS StationNameOUT, tblTransactions_1.OutTransTotal AS OutTransTotalOUT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "FROM            ((((((tblTransactions INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile ON tblTransactions.ptrProfile = tblProfile.idxProfile) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblCompany ON tblTransactions.ptrCompany = tblCompany.idxCompany) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblDepartment ON tblTransactions.ptrDepartment = tblDepartment.idxDepartment) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblLocation ON tblTransactions.ptrLocation = tblLocation.idxLocation) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblShift ON tblTransactions.ptrShift = tblShift.idxShift) LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions tblTransactions_1 ON tblTransactions.idxTransaction = tblTransactions_1.inptrPrevTrans)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "WHERE        (tblTransactions.Deleted = False) AND (tblTransactions.NotCurrent = False) AND (tblTransactions.CalcAsTransDate >= ?) AND (tblTransactions.CalcAsTransDate <= ?) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         AND (tblTransactions.Status = 0) AND (tblTransactions.Status <> 2) AND (tblTransactions.Status <> 3) AND (tblTransactions_1.OutTransTotal >= ?) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         (tblTransactions_1.OutTransTotal <= ?) AND (tblTransactions.ptrLocation = ? OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile.ptrLocation = ?)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "ORDER BY tblTransactions.CalcAsTransDate"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate1", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OutTransTotal", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OutTransTotalOUT", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OutTransTotal1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OutTransTotalOUT", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrLocation", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrLocation", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrLocation1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrLocation", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(17) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(17).Connection = Me.Connection
            Me._commandCollection(17).CommandText = "SELECT        tblTransactions.idxTransaction, tblTransactions.ptrProfile, tblTransactions.Status, tblTransactions.TransDate, tblTransactions.CalcAsTransDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OnTimeStatus, tblTransactions.Snapped, tblTransactions.TransType, tblTransactions.AutoLunchValue, tblTransactions.ptrDepartment, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.ptrShift, tblTransactions.ptrLocation, tblTransactions.ptrCompany, tblTransactions.TransTotal, tblTransactions.DailyTotal, tblTransactions.WeekTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.RunningTotal, tblTransactions.Deleted, tblTransactions.Modified, tblTransactions.Inserted, tblTransactions.ptrAccessUser, tblTransactions.[Note], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPrevTrans, tblTransactions.inptrModified, tblTransactions.DollarAmount, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.NotCurrent, tblTransactions.TimeAmount, tblTransactions.ModifiedDate, tblTransactions.LeaveUnSnapped, tblTransactions.RegularTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OT1Total, tblTransactions.OT2Total, tblTransactions.OT3Total, tblTransactions.RegularTime, tblTransactions.OT1, tblTransactions.OT2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OT3, tblProfile.NameDisplay, tblProfile.NameLong, tblTransactions.CalcAsTransDate AS Expr1, tblCompany.NameCompany, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblLocation.NameLocation, tblShift.NameShift, tblDepartment.NameDepartment, tblTransactions_1.Status AS StatusOUT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.CalcAsTransDate AS CalcAsOUT, tblTransactions_1.TransType AS TransTypeOUT, tblTransactions_1.TransTotal AS TransTotalOUT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.TransDate AS TransDateOUT, tblTransactions_1.StationName AS StationNameOUT, tblTransactions_1.OutTransTotal AS OutTransTotalOUT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "FROM            ((((((tblTransactions INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile ON tblTransactions.ptrProfile = tblProfile.idxProfile) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblCompany ON tblTransactions.ptrCompany = tblCompany.idxCompany) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblDepartment ON tblTransactions.ptrDepartment = tblDepartment.idxDepartment) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblLocation ON tblTransactions.ptrLocation = tblLocation.idxLocation) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblShift ON tblTransactions.ptrShift = tblShift.idxShift) LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions tblTransactions_1 ON tblTransactions.idxTransaction = tblTransactions_1.inptrPrevTrans)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "WHERE        (tblTransactions.Deleted = False) AND (tblTransactions.NotCurrent = False) AND (tblTransactions.CalcAsTransDate >= ?) AND (tblTransactions.CalcAsTransDate <= ?) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         AND (tblTransactions.Status = 0) AND (tblTransactions.Status <> 2) AND (tblTransactions.Status <> 3) AND (tblTransactions_1.OutTransTotal >= ?) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         (tblTransactions_1.OutTransTotal <= ?) AND (tblTransactions.ptrShift = ? OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile.ptrShift = ?) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "ORDER BY tblTransactions.CalcAsTransDate"
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate1", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OutTransTotal", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OutTransTotalOUT", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OutTransTotal1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OutTransTotalOUT", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrShift", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrShift", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrShift1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrShift", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(18) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(18).Connection = Me.Connection
            Me._commandCollection(18).CommandText = "SELECT        tblTransactions.idxTransaction, tblTransactions.ptrProfile, tblTransactions.Status, tblTransactions.TransDate, tblTransactions.CalcAsTransDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OnTimeStatus, tblTransactions.Snapped, tblTransactions.TransType, tblTransactions.AutoLunchValue, tblTransactions.ptrDepartment, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.ptrShift, tblTransactions.ptrLocation, tblTransactions.ptrCompany, tblTransactions.TransTotal, tblTransactions.DailyTotal, tblTransactions.WeekTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.RunningTotal, tblTransactions.Deleted, tblTransactions.Modified, tblTransactions.Inserted, tblTransactions.ptrAccessUser, tblTransactions.[Note], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPrevTrans, tblTransactions.inptrModified, tblTransactions.DollarAmount, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.NotCurrent, tblTransactions.TimeAmount, tblTransactions.ModifiedDate, tblTransactions.LeaveUnSnapped, tblTransactions.RegularTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OT1Total, tblTransactions.OT2Total, tblTransactions.OT3Total, tblTransactions.RegularTime, tblTransactions.OT1, tblTransactions.OT2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OT3, tblProfile.NameDisplay, tblProfile.NameLong, tblTransactions.CalcAsTransDate AS Expr1, tblCompany.NameCompany, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblLocation.NameLocation, tblShift.NameShift, tblDepartment.NameDepartment, tblTransactions_1.Status AS StatusOUT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.CalcAsTransDate AS CalcAsOUT, tblTransactions_1.TransType AS TransTypeOUT, tblTransactions_1.TransDate AS TransDateOUT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions_1.TransTotal AS TransTotalOUT, tblTransactions_1.OnTimeAmount AS OnTimeAmountOUT, tblTransactions_1.OutTransTotal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions.OnTimeAmount, tblProfile.UserID, tblProfile.iButton, tblProfile.IDEnable, tblProfile.AutoLunch, tblProfile.AutoLunchTime, tblProfile.SnapToEnable, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile.OnTimeEnable, tblProfile.AltID, tblProfile.Title, tblProfile.PayRate, tblOvertime.Rate1Multiplier, tblOvertime.Rate2Multiplier, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblOvertime.Rate3Multiplier" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "FROM            ((((((((tblTransactions INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblProfile ON tblTransactions.ptrProfile = tblProfile.idxProfile) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblCompany ON tblTransactions.ptrCompany = tblCompany.idxCompany) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblDepartment ON tblTransactions.ptrDepartment = tblDepartment.idxDepartment) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblLocation ON tblTransactions.ptrLocation = tblLocation.idxLocation) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblShift ON tblTransactions.ptrShift = tblShift.idxShift) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblPayType ON tblProfile.ptrPayType = tblPayType.idxPayType) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblOvertime ON tblPayType.ptrOvertime = tblOvertime.idxOvertime) LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblTransactions tblTransactions_1 ON tblTransactions.idxTransaction = tblTransactions_1.inptrPrevTrans)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "WHERE        (tblTransactions.Deleted = False) AND (tblTransactions.NotCurrent = False) AND (tblTransactions.CalcAsTransDate >= ?) AND (tblTransactions.CalcAsTransDate <= ?) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         AND (tblTransactions.ptrProfile = ?)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "ORDER BY tblTransactions.CalcAsTransDate"
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CalcAsTransDate1", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CalcAsTransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrProfile", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrProfile", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DSReports.tblTransactions3DataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCurrent(ByVal dataTable As DSReports.tblTransactions3DataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDateRange(ByVal dataTable As DSReports.tblTransactions3DataTable, ByVal CalcAsTransDate As Global.System.Nullable(Of Date), ByVal CalcAsTransDate1 As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (CalcAsTransDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CalcAsTransDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CalcAsTransDate1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CalcAsTransDate1.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDateRangeAndCompany(ByVal dataTable As DSReports.tblTransactions3DataTable, ByVal CalcAsTransDate As Global.System.Nullable(Of Date), ByVal CalcAsTransDate1 As Global.System.Nullable(Of Date), ByVal ptrCompany As Global.System.Nullable(Of Decimal), ByVal ptrCompany1 As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (CalcAsTransDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CalcAsTransDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CalcAsTransDate1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CalcAsTransDate1.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (ptrCompany.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(ptrCompany.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (ptrCompany1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(ptrCompany1.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDateRangeAndDepart(ByVal dataTable As DSReports.tblTransactions3DataTable, ByVal CalcAsTransDate As Global.System.Nullable(Of Date), ByVal CalcAsTransDate1 As Global.System.Nullable(Of Date), ByVal ptrDepartment As Global.System.Nullable(Of Decimal), ByVal ptrDepartment1 As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (CalcAsTransDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CalcAsTransDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CalcAsTransDate1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CalcAsTransDate1.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (ptrDepartment.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(ptrDepartment.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (ptrDepartment1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(ptrDepartment1.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDateRangeAndLocation(ByVal dataTable As DSReports.tblTransactions3DataTable, ByVal CalcAsTransDate As Global.System.Nullable(Of Date), ByVal CalcAsTransDate1 As Global.System.Nullable(Of Date), ByVal ptrLocation As Global.System.Nullable(Of Decimal), ByVal ptrLocation1 As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (CalcAsTransDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CalcAsTransDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CalcAsTransDate1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CalcAsTransDate1.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (ptrLocation.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(ptrLocation.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (ptrLocation1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(ptrLocation1.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDateRangeAndLongName(ByVal dataTable As DSReports.tblTransactions3DataTable, ByVal CalcAsTransDate As Global.System.Nullable(Of Date), ByVal CalcAsTransDate1 As Global.System.Nullable(Of Date), ByVal Param6 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (CalcAsTransDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CalcAsTransDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CalcAsTransDate1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CalcAsTransDate1.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Param6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param6")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Param6,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDateRangeAndShift(ByVal dataTable As DSReports.tblTransactions3DataTable, ByVal CalcAsTransDate As Global.System.Nullable(Of Date), ByVal CalcAsTransDate1 As Global.System.Nullable(Of Date), ByVal ptrShift As Global.System.Nullable(Of Decimal), ByVal ptrShift1 As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            If (CalcAsTransDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CalcAsTransDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CalcAsTransDate1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CalcAsTransDate1.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (ptrShift.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(ptrShift.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (ptrShift1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(ptrShift1.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDateRangeINOnly(ByVal dataTable As DSReports.tblTransactions3DataTable, ByVal CalcAsTransDate As Global.System.Nullable(Of Date), ByVal CalcAsTransDate1 As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            If (CalcAsTransDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CalcAsTransDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CalcAsTransDate1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CalcAsTransDate1.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDateRangeINOnlyAndCompany(ByVal dataTable As DSReports.tblTransactions3DataTable, ByVal CalcAsTransDate As Global.System.Nullable(Of Date), ByVal CalcAsTransDate1 As Global.System.Nullable(Of Date), ByVal ptrCompany As Global.System.Nullable(Of Decimal), ByVal ptrCompany1 As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            If (CalcAsTransDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CalcAsTransDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CalcAsTransDate1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CalcAsTransDate1.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (ptrCompany.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(ptrCompany.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (ptrCompany1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(ptrCompany1.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDateRangeINOnlyAndDept(ByVal dataTable As DSReports.tblTransactions3DataTable, ByVal CalcAsTransDate As Global.System.Nullable(Of Date), ByVal CalcAsTransDate1 As Global.System.Nullable(Of Date), ByVal ptrDepartment As Global.System.Nullable(Of Decimal), ByVal ptrDepartment1 As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            If (CalcAsTransDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CalcAsTransDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CalcAsTransDate1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CalcAsTransDate1.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (ptrDepartment.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(ptrDepartment.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (ptrDepartment1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(ptrDepartment1.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDateRangeINOnlyAndLocation(ByVal dataTable As DSReports.tblTransactions3DataTable, ByVal CalcAsTransDate As Global.System.Nullable(Of Date), ByVal CalcAsTransDate1 As Global.System.Nullable(Of Date), ByVal ptrLocation As Global.System.Nullable(Of Decimal), ByVal ptrLocation1 As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            If (CalcAsTransDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CalcAsTransDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CalcAsTransDate1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CalcAsTransDate1.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (ptrLocation.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(ptrLocation.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (ptrLocation1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(ptrLocation1.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDateRangeINOnlyAndShift(ByVal dataTable As DSReports.tblTransactions3DataTable, ByVal CalcAsTransDate As Global.System.Nullable(Of Date), ByVal CalcAsTransDate1 As Global.System.Nullable(Of Date), ByVal ptrShift As Global.System.Nullable(Of Decimal), ByVal ptrShift1 As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            If (CalcAsTransDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CalcAsTransDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CalcAsTransDate1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CalcAsTransDate1.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (ptrShift.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(ptrShift.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (ptrShift1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(ptrShift1.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDateRangeOUTOnly(ByVal dataTable As DSReports.tblTransactions3DataTable, ByVal CalcAsTransDate As Global.System.Nullable(Of Date), ByVal CalcAsTransDate1 As Global.System.Nullable(Of Date), ByVal OutTransTotal As Global.System.Nullable(Of Integer), ByVal OutTransTotal1 As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(13)
            If (CalcAsTransDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CalcAsTransDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CalcAsTransDate1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CalcAsTransDate1.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (OutTransTotal.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(OutTransTotal.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (OutTransTotal1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(OutTransTotal1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDateRangeOUTOnlyAndCompany(ByVal dataTable As DSReports.tblTransactions3DataTable, ByVal CalcAsTransDate As Global.System.Nullable(Of Date), ByVal CalcAsTransDate1 As Global.System.Nullable(Of Date), ByVal OutTransTotal As Global.System.Nullable(Of Integer), ByVal OutTransTotal1 As Global.System.Nullable(Of Integer), ByVal ptrCompany As Global.System.Nullable(Of Decimal), ByVal ptrCompany1 As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(14)
            If (CalcAsTransDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CalcAsTransDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CalcAsTransDate1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CalcAsTransDate1.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (OutTransTotal.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(OutTransTotal.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (OutTransTotal1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(OutTransTotal1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (ptrCompany.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(ptrCompany.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (ptrCompany1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(ptrCompany1.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDateRangeOUTOnlyAndDept(ByVal dataTable As DSReports.tblTransactions3DataTable, ByVal CalcAsTransDate As Global.System.Nullable(Of Date), ByVal CalcAsTransDate1 As Global.System.Nullable(Of Date), ByVal OutTransTotal As Global.System.Nullable(Of Integer), ByVal OutTransTotal1 As Global.System.Nullable(Of Integer), ByVal ptrDepartment As Global.System.Nullable(Of Decimal), ByVal ptrDepartment1 As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(15)
            If (CalcAsTransDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CalcAsTransDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CalcAsTransDate1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CalcAsTransDate1.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (OutTransTotal.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(OutTransTotal.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (OutTransTotal1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(OutTransTotal1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (ptrDepartment.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(ptrDepartment.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (ptrDepartment1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(ptrDepartment1.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDateRangeOUTOnlyAndLocation(ByVal dataTable As DSReports.tblTransactions3DataTable, ByVal CalcAsTransDate As Global.System.Nullable(Of Date), ByVal CalcAsTransDate1 As Global.System.Nullable(Of Date), ByVal OutTransTotal As Global.System.Nullable(Of Integer), ByVal OutTransTotal1 As Global.System.Nullable(Of Integer), ByVal ptrLocation As Global.System.Nullable(Of Decimal), ByVal ptrLocation1 As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(16)
            If (CalcAsTransDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CalcAsTransDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CalcAsTransDate1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CalcAsTransDate1.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (OutTransTotal.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(OutTransTotal.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (OutTransTotal1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(OutTransTotal1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (ptrLocation.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(ptrLocation.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (ptrLocation1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(ptrLocation1.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDateRangeOUTOnlyAndShift(ByVal dataTable As DSReports.tblTransactions3DataTable, ByVal CalcAsTransDate As Global.System.Nullable(Of Date), ByVal CalcAsTransDate1 As Global.System.Nullable(Of Date), ByVal OutTransTotal As Global.System.Nullable(Of Integer), ByVal OutTransTotal1 As Global.System.Nullable(Of Integer), ByVal ptrShift As Global.System.Nullable(Of Decimal), ByVal ptrShift1 As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(17)
            If (CalcAsTransDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CalcAsTransDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CalcAsTransDate1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CalcAsTransDate1.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (OutTransTotal.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(OutTransTotal.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (OutTransTotal1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(OutTransTotal1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (ptrShift.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(ptrShift.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (ptrShift1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(ptrShift1.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByProfileDateRange(ByVal dataTable As DSReports.tblTransactions3DataTable, ByVal CalcAsTransDate As Global.System.Nullable(Of Date), ByVal CalcAsTransDate1 As Global.System.Nullable(Of Date), ByVal ptrProfile As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(18)
            If (CalcAsTransDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CalcAsTransDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CalcAsTransDate1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CalcAsTransDate1.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (ptrProfile.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(ptrProfile.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByProfileDateRange(ByVal CalcAsTransDate As Global.System.Nullable(Of Date), ByVal CalcAsTransDate1 As Global.System.Nullable(Of Date), ByVal ptrProfile As Global.System.Nullable(Of Decimal)) As DSReports.tblTransactions3DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(18)
            If (CalcAsTransDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CalcAsTransDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CalcAsTransDate1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CalcAsTransDate1.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (ptrProfile.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(ptrProfile.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DSReports.tblTransactions3DataTable = New DSReports.tblTransactions3DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
