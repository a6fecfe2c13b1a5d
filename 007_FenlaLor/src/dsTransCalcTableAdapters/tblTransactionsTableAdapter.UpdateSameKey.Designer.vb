Option Strict Off
Option Explicit On

Namespace dsTransCalcTableAdapters
Partial Public Class tblTransactionsTableAdapter
    Inherits Global.System.ComponentModel.Component
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Overloads Overridable Function Update(ByVal ptrProfile As Double, ByVal Status As Global.System.Nullable(Of Integer), ByVal TransDate As Global.System.Nullable(Of Date), ByVal CalcAsTransDate As Global.System.Nullable(Of Date), ByVal OnTimeStatus As Global.System.Nullable(Of Integer), ByVal Snapped As Boolean, ByVal TransType As Global.System.Nullable(Of Short), ByVal AutoLunchValue As Global.System.Nullable(Of Integer), ByVal ptrDepartment As Global.System.Nullable(Of Double), ByVal ptrShift As Global.System.Nullable(Of Double), ByVal ptrLocation As Global.System.Nullable(Of Double), ByVal ptrCompany As Global.System.Nullable(Of Double), ByVal TransTotal As Global.System.Nullable(Of Integer), ByVal DailyTotal As Global.System.Nullable(Of Integer), ByVal WeekTotal As Global.System.Nullable(Of Integer), ByVal RunningTotal As Global.System.Nullable(Of Integer), ByVal Deleted As Boolean, ByVal Modified As Boolean, ByVal Inserted As Boolean, ByVal ptrAccessUser As Global.System.Nullable(Of Double), ByVal Note As String, ByVal StationName As String, ByVal ptrJob1 As Global.System.Nullable(Of Double), ByVal inptrPrevTrans As Global.System.Nullable(Of Double), ByVal inptrModified As Global.System.Nullable(Of Double), ByVal DollarAmount As Global.System.Nullable(Of Decimal), ByVal NotCurrent As Boolean, ByVal TimeAmount As Global.System.Nullable(Of Short), ByVal ModifiedDate As Global.System.Nullable(Of Date), ByVal LeaveUnSnapped As Boolean, ByVal RegularTotal As Global.System.Nullable(Of Integer), ByVal OT1Total As Global.System.Nullable(Of Integer), ByVal OT2Total As Global.System.Nullable(Of Integer), ByVal OT3Total As Global.System.Nullable(Of Integer), ByVal RegularTime As Global.System.Nullable(Of Integer), ByVal OT1 As Global.System.Nullable(Of Integer), ByVal OT2 As Global.System.Nullable(Of Integer), ByVal OT3 As Global.System.Nullable(Of Integer), ByVal Ignore As Boolean, ByVal OnTimeAmount As Global.System.Nullable(Of Integer), ByVal OutTransTotal As Global.System.Nullable(Of Integer), ByVal Approved As Boolean, ByVal SuppressLunch As Boolean, ByVal PR4 As Global.System.Nullable(Of Integer), ByVal PR4Total As Global.System.Nullable(Of Integer), ByVal PR5 As Global.System.Nullable(Of Integer), ByVal PR5Total As Global.System.Nullable(Of Integer), ByVal PR6 As Global.System.Nullable(Of Integer), ByVal PR6Total As Global.System.Nullable(Of Integer), ByVal Original_idxTransaction As Double, ByVal Original_ptrProfile As Double, ByVal Original_Status As Nullable(Of Integer), ByVal Original_TransDate As Nullable(Of Date), ByVal Original_CalcAsTransDate As Nullable(Of Date), ByVal Original_OnTimeStatus As Nullable(Of Integer), ByVal Original_Snapped As Boolean, ByVal Original_TransType As Nullable(Of Short), ByVal Original_AutoLunchValue As Nullable(Of Integer), ByVal Original_ptrDepartment As Nullable(Of Double), ByVal Original_ptrShift As Nullable(Of Double), ByVal Original_ptrLocation As Nullable(Of Double), ByVal Original_ptrCompany As Nullable(Of Double), ByVal Original_TransTotal As Nullable(Of Integer), ByVal Original_DailyTotal As Nullable(Of Integer), ByVal Original_WeekTotal As Nullable(Of Integer), ByVal Original_RunningTotal As Nullable(Of Integer), ByVal Original_Deleted As Boolean, ByVal Original_Modified As Boolean, ByVal Original_Inserted As Boolean, ByVal Original_ptrAccessUser As Nullable(Of Double), ByVal Original_Note As String, ByVal Original_StationName As String, ByVal Original_ptrJob1 As Nullable(Of Double), ByVal Original_inptrPrevTrans As Nullable(Of Double), ByVal Original_inptrModified As Nullable(Of Double), ByVal Original_DollarAmount As Nullable(Of Decimal), ByVal Original_NotCurrent As Boolean, ByVal Original_TimeAmount As Nullable(Of Short), ByVal Original_ModifiedDate As Nullable(Of Date), ByVal Original_LeaveUnSnapped As Boolean, ByVal Original_RegularTotal As Nullable(Of Integer), ByVal Original_OT1Total As Nullable(Of Integer), ByVal Original_OT2Total As Nullable(Of Integer), ByVal Original_OT3Total As Nullable(Of Integer), ByVal Original_RegularTime As Nullable(Of Integer), ByVal Original_OT1 As Nullable(Of Integer), ByVal Original_OT2 As Nullable(Of Integer), ByVal Original_OT3 As Nullable(Of Integer), ByVal Original_Ignore As Boolean, ByVal Original_OnTimeAmount As Nullable(Of Integer), ByVal Original_OutTransTotal As Nullable(Of Integer), ByVal Original_Approved As Boolean, ByVal Original_SuppressLunch As Boolean, ByVal Original_PR4 As Global.System.Nullable(Of Integer), ByVal Original_PR4Total As Global.System.Nullable(Of Integer), ByVal Original_PR5 As Global.System.Nullable(Of Integer), ByVal Original_PR5Total As Global.System.Nullable(Of Integer), ByVal Original_PR6 As Global.System.Nullable(Of Integer), ByVal Original_PR6Total As Global.System.Nullable(Of Integer)) As Integer
        Return Me.Update(Original_idxTransaction, ptrProfile, Status, TransDate, CalcAsTransDate, OnTimeStatus, Snapped, TransType, AutoLunchValue, ptrDepartment, ptrShift, ptrLocation, ptrCompany, TransTotal, DailyTotal, WeekTotal, RunningTotal, Deleted, Modified, Inserted, ptrAccessUser, Note, StationName, ptrJob1, inptrPrevTrans, inptrModified, DollarAmount, NotCurrent, TimeAmount, ModifiedDate, LeaveUnSnapped, RegularTotal, OT1Total, OT2Total, OT3Total, RegularTime, OT1, OT2, OT3, Ignore, OnTimeAmount, OutTransTotal, Approved, SuppressLunch, PR4, PR4Total, PR5, PR5Total, PR6, PR6Total, Original_idxTransaction, Original_ptrProfile, Original_Status, Original_TransDate, Original_CalcAsTransDate, Original_OnTimeStatus, Original_Snapped, Original_TransType, Original_AutoLunchValue, Original_ptrDepartment, Original_ptrShift, Original_ptrLocation, Original_ptrCompany, Original_TransTotal, Original_DailyTotal, Original_WeekTotal, Original_RunningTotal, Original_Deleted, Original_Modified, Original_Inserted, Original_ptrAccessUser, Original_Note, Original_StationName, Original_ptrJob1, Original_inptrPrevTrans, Original_inptrModified, Original_DollarAmount, Original_NotCurrent, Original_TimeAmount, Original_ModifiedDate, Original_LeaveUnSnapped, Original_RegularTotal, Original_OT1Total, Original_OT2Total, Original_OT3Total, Original_RegularTime, Original_OT1, Original_OT2, Original_OT3, Original_Ignore, Original_OnTimeAmount, Original_OutTransTotal, Original_Approved, Original_SuppressLunch, Original_PR4, Original_PR4Total, Original_PR5, Original_PR5Total, Original_PR6, Original_PR6Total)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function CheckForHoliday(ByVal TransDate As Global.System.Nullable(Of Date), ByVal ptrProfile As Global.System.Nullable(Of Decimal)) As Object
        Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(1)
        If (TransDate.HasValue = true) Then
            command.Parameters(0).Value = CType(TransDate.Value,Date)
        Else
            command.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (ptrProfile.HasValue = true) Then
            command.Parameters(1).Value = CType(ptrProfile.Value,Decimal)
        Else
            command.Parameters(1).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
        If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            command.Connection.Open
        End If
        Dim returnValue As Object
        Try 
            returnValue = command.ExecuteScalar
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                command.Connection.Close
            End If
        End Try
        If ((returnValue Is Nothing)  _
                    OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
            Return Nothing
        Else
            Return CType(returnValue,Object)
        End If
    End Function
End Class
End Namespace
