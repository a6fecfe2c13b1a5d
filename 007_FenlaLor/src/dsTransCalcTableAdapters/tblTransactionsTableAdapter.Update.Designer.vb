Namespace dsTransCalcTableAdapters
    
    Partial Public Class tblTransactionsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal idxTransaction As Double,  _
                    ByVal ptrProfile As Double,  _
                    ByVal Status As Global.System.Nullable(Of Integer),  _
                    ByVal TransDate As Global.System.Nullable(Of Date),  _
                    ByVal CalcAsTransDate As Global.System.Nullable(Of Date),  _
                    ByVal OnTimeStatus As Global.System.Nullable(Of Integer),  _
                    ByVal Snapped As Boolean,  _
                    ByVal TransType As Global.System.Nullable(Of Short),  _
                    ByVal AutoLunchValue As Global.System.Nullable(Of Integer),  _
                    ByVal ptrDepartment As Global.System.Nullable(Of Double),  _
                    ByVal ptrShift As Global.System.Nullable(Of Double),  _
                    ByVal ptrLocation As Global.System.Nullable(Of Double),  _
                    ByVal ptrCompany As Global.System.Nullable(Of Double),  _
                    ByVal TransTotal As Global.System.Nullable(Of Integer),  _
                    ByVal DailyTotal As Global.System.Nullable(Of Integer),  _
                    ByVal WeekTotal As Global.System.Nullable(Of Integer),  _
                    ByVal RunningTotal As Global.System.Nullable(Of Integer),  _
                    ByVal Deleted As Boolean,  _
                    ByVal Modified As Boolean,  _
                    ByVal Inserted As Boolean,  _
                    ByVal ptrAccessUser As Global.System.Nullable(Of Double),  _
                    ByVal Note As String,  _
                    ByVal StationName As String,  _
                    ByVal ptrJob1 As Global.System.Nullable(Of Double),  _
                    ByVal inptrPrevTrans As Global.System.Nullable(Of Double),  _
                    ByVal inptrModified As Global.System.Nullable(Of Double),  _
                    ByVal DollarAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal NotCurrent As Boolean,  _
                    ByVal TimeAmount As Global.System.Nullable(Of Short),  _
                    ByVal ModifiedDate As Global.System.Nullable(Of Date),  _
                    ByVal LeaveUnSnapped As Boolean,  _
                    ByVal RegularTotal As Global.System.Nullable(Of Integer),  _
                    ByVal OT1Total As Global.System.Nullable(Of Integer),  _
                    ByVal OT2Total As Global.System.Nullable(Of Integer),  _
                    ByVal OT3Total As Global.System.Nullable(Of Integer),  _
                    ByVal RegularTime As Global.System.Nullable(Of Integer),  _
                    ByVal OT1 As Global.System.Nullable(Of Integer),  _
                    ByVal OT2 As Global.System.Nullable(Of Integer),  _
                    ByVal OT3 As Global.System.Nullable(Of Integer),  _
                    ByVal Ignore As Boolean,  _
                    ByVal OnTimeAmount As Global.System.Nullable(Of Integer),  _
                    ByVal OutTransTotal As Global.System.Nullable(Of Integer),  _
                    ByVal Approved As Boolean,  _
                    ByVal SuppressLunch As Boolean,  _
                    ByVal PR4 As Global.System.Nullable(Of Integer),  _
                    ByVal PR4Total As Global.System.Nullable(Of Integer),  _
                    ByVal PR5 As Global.System.Nullable(Of Integer),  _
                    ByVal PR5Total As Global.System.Nullable(Of Integer),  _
                    ByVal PR6 As Global.System.Nullable(Of Integer),  _
                    ByVal PR6Total As Global.System.Nullable(Of Integer),  _
                    ByVal Original_idxTransaction As Double,  _
                    ByVal Original_ptrProfile As Double,  _
                    ByVal Original_Status As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TransDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_CalcAsTransDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_OnTimeStatus As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Snapped As Boolean,  _
                    ByVal Original_TransType As Global.System.Nullable(Of Short),  _
                    ByVal Original_AutoLunchValue As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ptrDepartment As Global.System.Nullable(Of Double),  _
                    ByVal Original_ptrShift As Global.System.Nullable(Of Double),  _
                    ByVal Original_ptrLocation As Global.System.Nullable(Of Double),  _
                    ByVal Original_ptrCompany As Global.System.Nullable(Of Double),  _
                    ByVal Original_TransTotal As Global.System.Nullable(Of Integer),  _
                    ByVal Original_DailyTotal As Global.System.Nullable(Of Integer),  _
                    ByVal Original_WeekTotal As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RunningTotal As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Deleted As Boolean,  _
                    ByVal Original_Modified As Boolean,  _
                    ByVal Original_Inserted As Boolean,  _
                    ByVal Original_ptrAccessUser As Global.System.Nullable(Of Double),  _
                    ByVal Original_Note As String,  _
                    ByVal Original_StationName As String,  _
                    ByVal Original_ptrJob1 As Global.System.Nullable(Of Double),  _
                    ByVal Original_inptrPrevTrans As Global.System.Nullable(Of Double),  _
                    ByVal Original_inptrModified As Global.System.Nullable(Of Double),  _
                    ByVal Original_DollarAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_NotCurrent As Boolean,  _
                    ByVal Original_TimeAmount As Global.System.Nullable(Of Short),  _
                    ByVal Original_ModifiedDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_LeaveUnSnapped As Boolean,  _
                    ByVal Original_RegularTotal As Global.System.Nullable(Of Integer),  _
                    ByVal Original_OT1Total As Global.System.Nullable(Of Integer),  _
                    ByVal Original_OT2Total As Global.System.Nullable(Of Integer),  _
                    ByVal Original_OT3Total As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RegularTime As Global.System.Nullable(Of Integer),  _
                    ByVal Original_OT1 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_OT2 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_OT3 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Ignore As Boolean,  _
                    ByVal Original_OnTimeAmount As Global.System.Nullable(Of Integer),  _
                    ByVal Original_OutTransTotal As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Approved As Boolean,  _
                    ByVal Original_SuppressLunch As Boolean,  _
                    ByVal Original_PR4 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_PR4Total As Global.System.Nullable(Of Integer),  _
                    ByVal Original_PR5 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_PR5Total As Global.System.Nullable(Of Integer),  _
                    ByVal Original_PR6 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_PR6Total As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(idxTransaction,Double)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ptrProfile,Double)
            If (Status.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Status.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (TransDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(TransDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (CalcAsTransDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(CalcAsTransDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (OnTimeStatus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(OnTimeStatus.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Snapped,Boolean)
            If (TransType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(TransType.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (AutoLunchValue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(AutoLunchValue.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (ptrDepartment.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(ptrDepartment.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (ptrShift.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(ptrShift.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (ptrLocation.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(ptrLocation.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (ptrCompany.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(ptrCompany.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (TransTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(TransTotal.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (DailyTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(DailyTotal.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (WeekTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(WeekTotal.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (RunningTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(RunningTotal.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Deleted,Boolean)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Modified,Boolean)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Inserted,Boolean)
            If (ptrAccessUser.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(ptrAccessUser.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Note Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Note,String)
            End If
            If (StationName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(StationName,String)
            End If
            If (ptrJob1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(ptrJob1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (inptrPrevTrans.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(inptrPrevTrans.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (inptrModified.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(inptrModified.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (DollarAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(DollarAmount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(NotCurrent,Boolean)
            If (TimeAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(TimeAmount.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (ModifiedDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(ModifiedDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(LeaveUnSnapped,Boolean)
            If (RegularTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(RegularTotal.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (OT1Total.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(OT1Total.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (OT2Total.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(OT2Total.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (OT3Total.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(OT3Total.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (RegularTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(RegularTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (OT1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(OT1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (OT2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(OT2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (OT3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(OT3.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Ignore,Boolean)
            If (OnTimeAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(OnTimeAmount.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (OutTransTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(OutTransTotal.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Approved,Boolean)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(SuppressLunch,Boolean)
            If (PR4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(PR4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (PR4Total.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(PR4Total.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (PR5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(PR5.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (PR5Total.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(PR5Total.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (PR6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(PR6.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (PR6Total.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(PR6Total.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_idxTransaction,Double)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_ptrProfile,Double)
            If (Original_Status.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_Status.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Original_TransDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_TransDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Original_CalcAsTransDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_CalcAsTransDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Original_OnTimeStatus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_OnTimeStatus.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_Snapped,Boolean)
            If (Original_TransType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_TransType.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Original_AutoLunchValue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_AutoLunchValue.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Original_ptrDepartment.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_ptrDepartment.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Original_ptrShift.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_ptrShift.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Original_ptrLocation.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_ptrLocation.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Original_ptrCompany.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_ptrCompany.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Original_TransTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_TransTotal.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Original_DailyTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_DailyTotal.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Original_WeekTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_WeekTotal.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_RunningTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_RunningTotal.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_Deleted,Boolean)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_Modified,Boolean)
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_Inserted,Boolean)
            If (Original_ptrAccessUser.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_ptrAccessUser.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_Note Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_Note,String)
            End If
            If (Original_StationName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_StationName,String)
            End If
            If (Original_ptrJob1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_ptrJob1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Original_inptrPrevTrans.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_inptrPrevTrans.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_inptrModified.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_inptrModified.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (Original_DollarAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_DollarAmount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_NotCurrent,Boolean)
            If (Original_TimeAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_TimeAmount.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Original_ModifiedDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_ModifiedDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_LeaveUnSnapped,Boolean)
            If (Original_RegularTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_RegularTotal.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (Original_OT1Total.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_OT1Total.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_OT2Total.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_OT2Total.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_OT3Total.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_OT3Total.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Original_RegularTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_RegularTime.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Original_OT1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_OT1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Original_OT2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_OT2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_OT3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_OT3.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_Ignore,Boolean)
            If (Original_OnTimeAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_OnTimeAmount.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (Original_OutTransTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_OutTransTotal.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_Approved,Boolean)
            Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_SuppressLunch,Boolean)
            If (Original_PR4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_PR4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (Original_PR4Total.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_PR4Total.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (Original_PR5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_PR5.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (Original_PR5Total.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_PR5Total.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (Original_PR6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_PR6.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (Original_PR6Total.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_PR6Total.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
