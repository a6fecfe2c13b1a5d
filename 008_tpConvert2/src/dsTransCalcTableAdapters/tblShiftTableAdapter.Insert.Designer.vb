Option Strict Off
Option Explicit On

Namespace dsTransCalcTableAdapters
    
    Partial Public Class tblShiftTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overridable Overloads Function Insert( _
                    ByVal idxShift As Double,  _
                    ByVal ptrCustomShift As Global.System.Nullable(Of Integer),  _
                    ByVal NameShift As String,  _
                    ByVal EnableLunches As Boolean,  _
                    ByVal EnableAuto As Boolean,  _
                    ByVal AutoShiftLen As Global.System.Nullable(Of Date),  _
                    ByVal AutoTimeTilLunch As Global.System.Nullable(Of Date),  _
                    ByVal AutoLunchLen As Global.System.Nullable(Of Date),  _
                    ByVal EnableMon As Boolean,  _
                    ByVal EnableTue As Boolean,  _
                    ByVal EnableWed As Boolean,  _
                    ByVal EnableThu As Boolean,  _
                    ByVal EnableFri As Boolean,  _
                    ByVal EnableSat As Boolean,  _
                    ByVal EnableSun As Boolean,  _
                    ByVal BeginMon As Global.System.Nullable(Of Date),  _
                    ByVal BeginTue As Global.System.Nullable(Of Date),  _
                    ByVal BeginWed As Global.System.Nullable(Of Date),  _
                    ByVal BeginThu As Global.System.Nullable(Of Date),  _
                    ByVal BeginFri As Global.System.Nullable(Of Date),  _
                    ByVal BeginSat As Global.System.Nullable(Of Date),  _
                    ByVal BeginSun As Global.System.Nullable(Of Date),  _
                    ByVal EndMon As Global.System.Nullable(Of Date),  _
                    ByVal EndTue As Global.System.Nullable(Of Date),  _
                    ByVal EndWed As Global.System.Nullable(Of Date),  _
                    ByVal EndThu As Global.System.Nullable(Of Date),  _
                    ByVal EndFri As Global.System.Nullable(Of Date),  _
                    ByVal EndSat As Global.System.Nullable(Of Date),  _
                    ByVal EndSun As Global.System.Nullable(Of Date),  _
                    ByVal LunchBeginMon As Global.System.Nullable(Of Date),  _
                    ByVal LunchBeginTue As Global.System.Nullable(Of Date),  _
                    ByVal LunchBeginWed As Global.System.Nullable(Of Date),  _
                    ByVal LunchBeginThu As Global.System.Nullable(Of Date),  _
                    ByVal LunchBeginFri As Global.System.Nullable(Of Date),  _
                    ByVal LunchBeginSat As Global.System.Nullable(Of Date),  _
                    ByVal LunchBeginSun As Global.System.Nullable(Of Date),  _
                    ByVal LunchEndMon As Global.System.Nullable(Of Date),  _
                    ByVal LunchEndTue As Global.System.Nullable(Of Date),  _
                    ByVal LunchEndWed As Global.System.Nullable(Of Date),  _
                    ByVal LunchEndThu As Global.System.Nullable(Of Date),  _
                    ByVal LunchEndFri As Global.System.Nullable(Of Date),  _
                    ByVal LunchEndSat As Global.System.Nullable(Of Date),  _
                    ByVal LunchEndSun As Global.System.Nullable(Of Date),  _
                    ByVal DayBoundary As Global.System.Nullable(Of Date),  _
                    ByVal SnapInBeforeEnable As Boolean,  _
                    ByVal SnapInBeforeTime As Global.System.Nullable(Of Integer),  _
                    ByVal SnapInAfterEnable As Boolean,  _
                    ByVal SnapInAfterTime As Global.System.Nullable(Of Integer),  _
                    ByVal SnapOutBeforeEnable As Boolean,  _
                    ByVal SnapOutBeforeTime As Global.System.Nullable(Of Integer),  _
                    ByVal SnapOutAfterEnable As Boolean,  _
                    ByVal SnapOutAfterTime As Global.System.Nullable(Of Integer),  _
                    ByVal SnapLunchInBeforeEnable As Boolean,  _
                    ByVal SnapLunchInBeforeTime As Global.System.Nullable(Of Integer),  _
                    ByVal SnapLunchInAfterEnable As Boolean,  _
                    ByVal SnapLunchInAfterTime As Global.System.Nullable(Of Integer),  _
                    ByVal SnapLunchOutBeforeEnable As Boolean,  _
                    ByVal SnapLunchOutBeforeTime As Global.System.Nullable(Of Integer),  _
                    ByVal SnapLunchOutAfterEnable As Boolean,  _
                    ByVal SnapLunchOutAfterTime As Global.System.Nullable(Of Integer),  _
                    ByVal InEarlyEnable As Boolean,  _
                    ByVal InEarlyTime As Global.System.Nullable(Of Integer),  _
                    ByVal InLateEnable As Boolean,  _
                    ByVal InLateTime As Global.System.Nullable(Of Integer),  _
                    ByVal OutEarlyEnable As Boolean,  _
                    ByVal OutEarlyTime As Global.System.Nullable(Of Integer),  _
                    ByVal OutLateEnable As Boolean,  _
                    ByVal OutLateTime As Global.System.Nullable(Of Integer),  _
                    ByVal LunchInEarlyEnable As Boolean,  _
                    ByVal LunchInEarlyTime As Global.System.Nullable(Of Integer),  _
                    ByVal LunchInLateEnable As Boolean,  _
                    ByVal LunchInLateTime As Global.System.Nullable(Of Integer),  _
                    ByVal LunchOutEarlyEnable As Boolean,  _
                    ByVal LunchOutEarlyTime As Global.System.Nullable(Of Integer),  _
                    ByVal LunchOutLateEnable As Boolean,  _
                    ByVal LunchOutLateTime As Global.System.Nullable(Of Integer),  _
                    ByVal SortPriority As Integer,  _
                    ByVal Deleted As Boolean) As Integer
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
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(EnableLunches,Boolean)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(EnableAuto,Boolean)
            If (AutoShiftLen.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(AutoShiftLen.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (AutoTimeTilLunch.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(AutoTimeTilLunch.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (AutoLunchLen.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(AutoLunchLen.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(EnableMon,Boolean)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(EnableTue,Boolean)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(EnableWed,Boolean)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(EnableThu,Boolean)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(EnableFri,Boolean)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(EnableSat,Boolean)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(EnableSun,Boolean)
            If (BeginMon.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(BeginMon.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (BeginTue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(BeginTue.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (BeginWed.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(BeginWed.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (BeginThu.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(BeginThu.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (BeginFri.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(BeginFri.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (BeginSat.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(BeginSat.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (BeginSun.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(BeginSun.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (EndMon.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(EndMon.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (EndTue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(EndTue.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (EndWed.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(EndWed.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (EndThu.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(EndThu.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (EndFri.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(EndFri.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (EndSat.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(EndSat.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (EndSun.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(EndSun.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (LunchBeginMon.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(LunchBeginMon.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (LunchBeginTue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(LunchBeginTue.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (LunchBeginWed.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(LunchBeginWed.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (LunchBeginThu.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(LunchBeginThu.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (LunchBeginFri.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(LunchBeginFri.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (LunchBeginSat.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(LunchBeginSat.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (LunchBeginSun.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(LunchBeginSun.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (LunchEndMon.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(LunchEndMon.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (LunchEndTue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(LunchEndTue.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (LunchEndWed.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(LunchEndWed.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (LunchEndThu.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(LunchEndThu.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (LunchEndFri.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(LunchEndFri.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (LunchEndSat.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(LunchEndSat.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (LunchEndSun.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(LunchEndSun.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (DayBoundary.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(DayBoundary.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(SnapInBeforeEnable,Boolean)
            If (SnapInBeforeTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(SnapInBeforeTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(SnapInAfterEnable,Boolean)
            If (SnapInAfterTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(SnapInAfterTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(SnapOutBeforeEnable,Boolean)
            If (SnapOutBeforeTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(SnapOutBeforeTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(SnapOutAfterEnable,Boolean)
            If (SnapOutAfterTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(SnapOutAfterTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(SnapLunchInBeforeEnable,Boolean)
            If (SnapLunchInBeforeTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(SnapLunchInBeforeTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(SnapLunchInAfterEnable,Boolean)
            If (SnapLunchInAfterTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(SnapLunchInAfterTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(56).Value = CType(SnapLunchOutBeforeEnable,Boolean)
            If (SnapLunchOutBeforeTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(SnapLunchOutBeforeTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(58).Value = CType(SnapLunchOutAfterEnable,Boolean)
            If (SnapLunchOutAfterTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(SnapLunchOutAfterTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(60).Value = CType(InEarlyEnable,Boolean)
            If (InEarlyTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(InEarlyTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(62).Value = CType(InLateEnable,Boolean)
            If (InLateTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(InLateTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(64).Value = CType(OutEarlyEnable,Boolean)
            If (OutEarlyTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(OutEarlyTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(66).Value = CType(OutLateEnable,Boolean)
            If (OutLateTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(OutLateTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(68).Value = CType(LunchInEarlyEnable,Boolean)
            If (LunchInEarlyTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(LunchInEarlyTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(70).Value = CType(LunchInLateEnable,Boolean)
            If (LunchInLateTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(LunchInLateTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(72).Value = CType(LunchOutEarlyEnable,Boolean)
            If (LunchOutEarlyTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(LunchOutEarlyTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(74).Value = CType(LunchOutLateEnable,Boolean)
            If (LunchOutLateTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(LunchOutLateTime.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(76).Value = CType(SortPriority,Integer)
            Me.Adapter.InsertCommand.Parameters(77).Value = CType(Deleted,Boolean)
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
