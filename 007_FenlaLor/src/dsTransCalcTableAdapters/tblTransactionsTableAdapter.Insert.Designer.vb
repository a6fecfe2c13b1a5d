Option Strict Off
Option Explicit On

Namespace dsTransCalcTableAdapters
    
    Partial Public Class tblTransactionsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal idxTransaction As Double, ByVal ptrProfile As Double, ByVal Status As Global.System.Nullable(Of Integer), ByVal TransDate As Global.System.Nullable(Of Date), ByVal CalcAsTransDate As Global.System.Nullable(Of Date), ByVal OnTimeStatus As Global.System.Nullable(Of Integer), ByVal Snapped As Boolean, ByVal TransType As Global.System.Nullable(Of Short), ByVal AutoLunchValue As Global.System.Nullable(Of Integer), ByVal ptrDepartment As Global.System.Nullable(Of Double), ByVal ptrShift As Global.System.Nullable(Of Double), ByVal ptrLocation As Global.System.Nullable(Of Double), ByVal ptrCompany As Global.System.Nullable(Of Double), ByVal TransTotal As Global.System.Nullable(Of Integer), ByVal DailyTotal As Global.System.Nullable(Of Integer), ByVal WeekTotal As Global.System.Nullable(Of Integer), ByVal RunningTotal As Global.System.Nullable(Of Integer), ByVal Deleted As Boolean, ByVal Modified As Boolean, ByVal Inserted As Boolean, ByVal ptrAccessUser As Global.System.Nullable(Of Double), ByVal Note As String, ByVal StationName As String, ByVal ptrJob1 As Global.System.Nullable(Of Double), ByVal inptrPrevTrans As Global.System.Nullable(Of Double), ByVal inptrModified As Global.System.Nullable(Of Double), ByVal DollarAmount As Global.System.Nullable(Of Decimal), ByVal NotCurrent As Boolean, ByVal TimeAmount As Global.System.Nullable(Of Short), ByVal ModifiedDate As Global.System.Nullable(Of Date), ByVal LeaveUnSnapped As Boolean, ByVal RegularTotal As Global.System.Nullable(Of Integer), ByVal OT1Total As Global.System.Nullable(Of Integer), ByVal OT2Total As Global.System.Nullable(Of Integer), ByVal OT3Total As Global.System.Nullable(Of Integer), ByVal RegularTime As Global.System.Nullable(Of Integer), ByVal OT1 As Global.System.Nullable(Of Integer), ByVal OT2 As Global.System.Nullable(Of Integer), ByVal OT3 As Global.System.Nullable(Of Integer), ByVal Ignore As Boolean, ByVal OnTimeAmount As Global.System.Nullable(Of Integer), ByVal OutTransTotal As Global.System.Nullable(Of Integer), ByVal Approved As Boolean, ByVal SuppressLunch As Boolean, ByVal PR4 As Global.System.Nullable(Of Integer), ByVal PR4Total As Global.System.Nullable(Of Integer), ByVal PR5 As Global.System.Nullable(Of Integer), ByVal PR5Total As Global.System.Nullable(Of Integer), ByVal PR6 As Global.System.Nullable(Of Integer), ByVal PR6Total As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(idxTransaction,Double)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(ptrProfile,Double)
            If (Status.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Status.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (TransDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(TransDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (CalcAsTransDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(CalcAsTransDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (OnTimeStatus.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(OnTimeStatus.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Snapped,Boolean)
            If (TransType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(TransType.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (AutoLunchValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(AutoLunchValue.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (ptrDepartment.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(ptrDepartment.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (ptrShift.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(ptrShift.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (ptrLocation.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(ptrLocation.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (ptrCompany.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(ptrCompany.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (TransTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(TransTotal.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (DailyTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(DailyTotal.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (WeekTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(WeekTotal.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (RunningTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(RunningTotal.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Deleted,Boolean)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Modified,Boolean)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Inserted,Boolean)
            If (ptrAccessUser.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(ptrAccessUser.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Note Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Note,String)
            End If
            If (StationName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(StationName,String)
            End If
            If (ptrJob1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(ptrJob1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (inptrPrevTrans.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(inptrPrevTrans.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (inptrModified.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(inptrModified.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (DollarAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(DollarAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(NotCurrent,Boolean)
            If (TimeAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(TimeAmount.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (ModifiedDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(ModifiedDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(LeaveUnSnapped,Boolean)
            If (RegularTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(RegularTotal.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (OT1Total.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(OT1Total.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (OT2Total.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(OT2Total.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (OT3Total.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(OT3Total.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (RegularTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(RegularTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (OT1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(OT1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (OT2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(OT2.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (OT3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(OT3.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(Ignore,Boolean)
            If (OnTimeAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(OnTimeAmount.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (OutTransTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(OutTransTotal.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(Approved,Boolean)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(SuppressLunch,Boolean)
            If (PR4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(PR4.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (PR4Total.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(PR4Total.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (PR5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(PR5.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (PR5Total.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(PR5Total.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (PR6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(PR6.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (PR6Total.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(PR6Total.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
