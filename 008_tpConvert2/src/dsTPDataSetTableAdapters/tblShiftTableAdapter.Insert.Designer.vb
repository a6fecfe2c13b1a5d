Option Strict Off
Option Explicit On

Namespace dsTPDataSetTableAdapters
    
    Partial Public Class tblShiftTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal idxShift As Double, ByVal ptrCustomShift As Global.System.Nullable(Of Integer), ByVal NameShift As String, ByVal EnableMon As Boolean, ByVal EnableTue As Boolean, ByVal EnableWed As Boolean, ByVal EnableThu As Boolean, ByVal EnableFri As Boolean, ByVal EnableSat As Boolean, ByVal EnableSun As Boolean, ByVal BeginMon As Global.System.Nullable(Of Date), ByVal BeginTue As Global.System.Nullable(Of Date), ByVal BeginWed As Global.System.Nullable(Of Date), ByVal BeginThu As Global.System.Nullable(Of Date), ByVal BeginFri As Global.System.Nullable(Of Date), ByVal BeginSat As Global.System.Nullable(Of Date), ByVal BeginSun As Global.System.Nullable(Of Date), ByVal EndMon As Global.System.Nullable(Of Date), ByVal EndTue As Global.System.Nullable(Of Date), ByVal EndWed As Global.System.Nullable(Of Date), ByVal EndThu As Global.System.Nullable(Of Date), ByVal EndFri As Global.System.Nullable(Of Date), ByVal EndSat As Global.System.Nullable(Of Date), ByVal EndSun As Global.System.Nullable(Of Date), ByVal LunchBeginMon As Global.System.Nullable(Of Date), ByVal LunchBeginTue As Global.System.Nullable(Of Date), ByVal LunchBeginWed As Global.System.Nullable(Of Date), ByVal LunchBeginThu As Global.System.Nullable(Of Date), ByVal LunchBeginFri As Global.System.Nullable(Of Date), ByVal LunchBeginSat As Global.System.Nullable(Of Date), ByVal LunchBeginSun As Global.System.Nullable(Of Date), ByVal LunchEndMon As Global.System.Nullable(Of Date), ByVal LunchEndTue As Global.System.Nullable(Of Date), ByVal LunchEndWed As Global.System.Nullable(Of Date), ByVal LunchEndThu As Global.System.Nullable(Of Date), ByVal LunchEndFri As Global.System.Nullable(Of Date), ByVal LunchEndSat As Global.System.Nullable(Of Date), ByVal LunchEndSun As Global.System.Nullable(Of Date), ByVal DayBoundary As Global.System.Nullable(Of Date), ByVal InEarlyEnable As Boolean, ByVal InEarlyTime As Global.System.Nullable(Of Integer), ByVal InLateEnable As Boolean, ByVal InLateTime As Global.System.Nullable(Of Integer), ByVal LunchInEarlyEnable As Boolean, ByVal LunchInEarlyTime As Global.System.Nullable(Of Integer), ByVal LunchInLateEnable As Boolean, ByVal LunchInLateTime As Global.System.Nullable(Of Integer), ByVal LunchOutEarlyEnable As Boolean, ByVal LunchOutEarlyTime As Global.System.Nullable(Of Integer), ByVal LunchOutLateEnable As Boolean, ByVal LunchOutLateTime As Global.System.Nullable(Of Integer), ByVal OutEarlyEnable As Boolean, ByVal OutEarlyTime As Global.System.Nullable(Of Integer), ByVal OutLateEnable As Boolean, ByVal OutLateTime As Global.System.Nullable(Of Integer), ByVal SnapInAfterEnable As Boolean, ByVal SnapInAfterTime As Global.System.Nullable(Of Integer), ByVal SnapInBeforeEnable As Boolean, ByVal SnapInBeforeTime As Global.System.Nullable(Of Integer), ByVal SnapLunchInAfterEnable As Boolean, ByVal SnapLunchInAfterTime As Global.System.Nullable(Of Integer), ByVal SnapLunchInBeforeEnable As Boolean, ByVal SnapLunchInBeforeTime As Global.System.Nullable(Of Integer), ByVal SnapLunchOutAfterEnable As Boolean, ByVal SnapLunchOutAfterTime As Global.System.Nullable(Of Integer), ByVal SnapLunchOutBeforeEnable As Boolean, ByVal SnapLunchOutBeforeTime As Global.System.Nullable(Of Integer), ByVal SnapOutAfterEnable As Boolean, ByVal SnapOutAfterTime As Global.System.Nullable(Of Integer), ByVal SnapOutBeforeEnable As Boolean, ByVal SnapOutBeforeTime As Global.System.Nullable(Of Integer), ByVal AutoLunchLen As Global.System.Nullable(Of Date), ByVal AutoShiftLen As Global.System.Nullable(Of Date), ByVal AutoTimeTilLunch As Global.System.Nullable(Of Date), ByVal EnableAuto As Boolean, ByVal EnableLunches As Boolean, ByVal Deleted As Boolean, ByVal SortPriority As Integer) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(idxShift,Double)
            If (ptrCustomShift.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(ptrCustomShift.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (NameShift Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(NameShift,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(EnableMon,Boolean)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(EnableTue,Boolean)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(EnableWed,Boolean)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(EnableThu,Boolean)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(EnableFri,Boolean)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(EnableSat,Boolean)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(EnableSun,Boolean)
            If (BeginMon.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(BeginMon.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (BeginTue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(BeginTue.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (BeginWed.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(BeginWed.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (BeginThu.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(BeginThu.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (BeginFri.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(BeginFri.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (BeginSat.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(BeginSat.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (BeginSun.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(BeginSun.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (EndMon.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(EndMon.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (EndTue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(EndTue.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (EndWed.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(EndWed.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (EndThu.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(EndThu.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (EndFri.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(EndFri.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (EndSat.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(EndSat.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (EndSun.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(EndSun.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (LunchBeginMon.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(LunchBeginMon.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (LunchBeginTue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(LunchBeginTue.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (LunchBeginWed.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(LunchBeginWed.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (LunchBeginThu.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(LunchBeginThu.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (LunchBeginFri.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(LunchBeginFri.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (LunchBeginSat.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(LunchBeginSat.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (LunchBeginSun.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(LunchBeginSun.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (LunchEndMon.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(LunchEndMon.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (LunchEndTue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(LunchEndTue.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (LunchEndWed.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(LunchEndWed.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (LunchEndThu.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(LunchEndThu.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (LunchEndFri.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(LunchEndFri.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (LunchEndSat.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(LunchEndSat.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (LunchEndSun.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(LunchEndSun.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (DayBoundary.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(DayBoundary.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(InEarlyEnable,Boolean)
            If (InEarlyTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(InEarlyTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(InLateEnable,Boolean)
            If (InLateTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(InLateTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(LunchInEarlyEnable,Boolean)
            If (LunchInEarlyTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(LunchInEarlyTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(LunchInLateEnable,Boolean)
            If (LunchInLateTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(LunchInLateTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(LunchOutEarlyEnable,Boolean)
            If (LunchOutEarlyTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(LunchOutEarlyTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(LunchOutLateEnable,Boolean)
            If (LunchOutLateTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(LunchOutLateTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(OutEarlyEnable,Boolean)
            If (OutEarlyTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(OutEarlyTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(OutLateEnable,Boolean)
            If (OutLateTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(OutLateTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(SnapInAfterEnable,Boolean)
            If (SnapInAfterTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(SnapInAfterTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(SnapInBeforeEnable,Boolean)
            If (SnapInBeforeTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(SnapInBeforeTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(59).Value = CType(SnapLunchInAfterEnable,Boolean)
            If (SnapLunchInAfterTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(SnapLunchInAfterTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(61).Value = CType(SnapLunchInBeforeEnable,Boolean)
            If (SnapLunchInBeforeTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(SnapLunchInBeforeTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(63).Value = CType(SnapLunchOutAfterEnable,Boolean)
            If (SnapLunchOutAfterTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(SnapLunchOutAfterTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(65).Value = CType(SnapLunchOutBeforeEnable,Boolean)
            If (SnapLunchOutBeforeTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(SnapLunchOutBeforeTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(67).Value = CType(SnapOutAfterEnable,Boolean)
            If (SnapOutAfterTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(SnapOutAfterTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(69).Value = CType(SnapOutBeforeEnable,Boolean)
            If (SnapOutBeforeTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(SnapOutBeforeTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (AutoLunchLen.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(AutoLunchLen.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (AutoShiftLen.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(AutoShiftLen.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (AutoTimeTilLunch.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(AutoTimeTilLunch.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(74).Value = CType(EnableAuto,Boolean)
            Me.Adapter.InsertCommand.Parameters(75).Value = CType(EnableLunches,Boolean)
            Me.Adapter.InsertCommand.Parameters(76).Value = CType(Deleted,Boolean)
            Me.Adapter.InsertCommand.Parameters(77).Value = CType(SortPriority,Integer)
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
