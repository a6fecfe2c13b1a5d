Option Strict Off
Option Explicit On

Namespace dsTransCalcTableAdapters
    
    Partial Public Class tblTransactionsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.ZalvaRexConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(4) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT idxTransaction, ptrProfile, Status, TransDate, CalcAsTransDate, OnTimeSta"& _ 
                "tus, Snapped, TransType, AutoLunchValue, ptrDepartment, ptrShift, ptrLocation, p"& _ 
                "trCompany, TransTotal, DailyTotal, WeekTotal, RunningTotal, Deleted, Modified, I"& _ 
                "nserted, ptrAccessUser, [Note], StationName, ptrJob1, inptrPrevTrans, inptrModifi"& _ 
                "ed, DollarAmount, NotCurrent, TimeAmount, ModifiedDate, LeaveUnSnapped, RegularT"& _ 
                "otal, OT1Total, OT2Total, OT3Total, RegularTime, OT1, OT2, OT3, [Ignore], OnTimeA"& _ 
                "mount, OutTransTotal, Approved, SuppressLunch, PR4, PR4Total, PR5, PR5Total, PR6"& _ 
                ", PR6Total FROM tblTransactions WHERE (ptrProfile = ?) AND (Deleted = False) AND"& _ 
                " (NotCurrent = False) ORDER BY TransDate"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrProfile", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrProfile", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT TransDate, OnTimeAmount, OutTransTotal, PR6 FROM tblTransactions WHERE (T"& _ 
                "ransDate = ?) AND (ptrProfile = ?) AND (TransType = 12 OR TransType = 13 OR Tran"& _ 
                "sType = 45 OR TransType = 46) AND (Deleted = False) AND (NotCurrent = False)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("TransDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TransDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrProfile", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrProfile", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT        tblTransactions.idxTransaction, tblTransactions.ptrProfile, tblTra"& _ 
                "nsactions.Status, tblTransactions.TransDate, tblTransactions.CalcAsTransDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblTransactions.OnTimeStatus, tblTransactions.Snapp"& _ 
                "ed, tblTransactions.TransType, tblTransactions.AutoLunchValue, tblTransactions.p"& _ 
                "trDepartment, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblTransactions.ptrShift, tblTransactions.ptrLocation, "& _ 
                "tblTransactions.ptrCompany, tblTransactions.TransTotal, tblTransactions.DailyTot"& _ 
                "al, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblTransactions.WeekTotal, tblTransactions.RunningTota"& _ 
                "l, tblTransactions.Deleted, tblTransactions.Modified, tblTransactions.Inserted, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblTransactions.ptrAccessUser, tblTransactions.[Note]"& _ 
                ", tblTransactions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPre"& _ 
                "vTrans, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblTransactions.inptrModified, tblTransactions.DollarA"& _ 
                "mount, tblTransactions.NotCurrent, tblTransactions.TimeAmount, tblTransactions.M"& _ 
                "odifiedDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblTransactions.LeaveUnSnapped, tblTransactions.Regula"& _ 
                "rTotal, tblTransactions.OT1Total, tblTransactions.OT2Total, tblTransactions.OT3T"& _ 
                "otal, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblTransactions.RegularTime, tblTransactions.OT1, tblT"& _ 
                "ransactions.OT2, tblTransactions.OT3, tblTransactions.[Ignore], tblTransactions."& _ 
                "OnTimeAmount, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblTransactions.OutTransTotal, tblProfile.UserID, tblP"& _ 
                "rofile.NameDisplay, tblProfile.NameLong, tblProfile.iButton, tblProfile.iButtonF"& _ 
                "amily, tblProfile.iButtonCS,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                          tblProfile.iButtonColor, tblProfile.Active, tblProfil"& _ 
                "e.AltID, tblProfile.Title, tblProfile.PayRate, tblProfile.KeyCode, tblShift.Name"& _ 
                "Shift, tblLocation.NameLocation, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblDepartment.NameDepartment, tblCompany.NameCompany, "& _ 
                "tblPayType.NamePayType, tblTransactions.SuppressLunch, tblProfile.PayRate1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM            ((((((tblTransactions INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblProfile ON tblTransactions.ptrProfile = tblProfile"& _ 
                ".idxProfile) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblShift ON tblTransactions.ptrShift = tblShift.idxSh"& _ 
                "ift) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblLocation ON tblTransactions.ptrLocation = tblLocati"& _ 
                "on.idxLocation) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblDepartment ON tblTransactions.ptrDepartment = tblDe"& _ 
                "partment.idxDepartment) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblCompany ON tblTransactions.ptrCompany = tblCompany."& _ 
                "idxCompany) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblPayType ON tblProfile.ptrPayType = tblPayType.idxP"& _ 
                "ayType)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE        (tblTransactions.Deleted = False) AND (tblTransactions.NotCur"& _ 
                "rent = False)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY tblTransactions.TransDate"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT Approved, AutoLunchValue, CalcAsTransDate, DailyTotal, Deleted, DollarAmo"& _ 
                "unt, [Ignore], Inserted, LeaveUnSnapped, Modified, ModifiedDate, NotCurrent, [No"& _ 
                "te], OT1, OT1Total, OT2, OT2Total, OT3, OT3Total, OnTimeAmount, OnTimeStatus, Ou"& _ 
                "tTransTotal, PR4, PR4Total, PR5, PR5Total, PR6, PR6Total, RegularTime, RegularTo"& _ 
                "tal, RunningTotal, Snapped, StationName, Status, SuppressLunch, TimeAmount, Tran"& _ 
                "sDate, TransTotal, TransType, WeekTotal, idxTransaction, inptrModified, inptrPre"& _ 
                "vTrans, ptrAccessUser, ptrCompany, ptrDepartment, ptrJob1, ptrLocation, ptrProfil"& _ 
                "e, ptrShift FROM tblTransactions WHERE (Deleted = False) AND (NotCurrent = False"& _ 
                ") ORDER BY TransDate"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT        tblTransactions.Status, tblTransactions.TransDate, tblTransactio"& _ 
                "ns.TransType, tblTransactions.StationName, tblTransactions.[Ignore], tblProfile."& _ 
                "UserID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblTransactions.ptrProfile, tblProfile.idxProfile"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM            (tblTransactions INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         tblProfile ON tblTransactions.ptrProfile = tblProfile"& _ 
                ".idxProfile)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE        (tblTransactions.Deleted = False) AND (tblTransactions.NotCu"& _ 
                "rrent = False)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillByProIdx(ByVal dataTable As dsTransCalc.tblTransactionsDataTable, ByVal ptrProfile As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (ptrProfile.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(ptrProfile.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Fill(ByVal dataTable As dsTransCalc.tblTransactionsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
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
        Public Overloads Overridable Function GetwProfile() As dsTransCalc.tblTransactionsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Dim dataTable As dsTransCalc.tblTransactionsDataTable = New dsTransCalc.tblTransactionsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByAll(ByVal dataTable As dsTransCalc.tblTransactionsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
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
        Public Overloads Overridable Function GetAllTrans() As dsTransCalc.tblTransactionsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Dim dataTable As dsTransCalc.tblTransactionsDataTable = New dsTransCalc.tblTransactionsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As dsTransCalc.tblTransactionsDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As dsTransCalc) As Integer
            Return Me.Adapter.Update(dataSet, "tblTransactions")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
