Option Strict Off
Option Explicit On

Namespace dsCurrentTableAdapters
    
    Partial Public Class tblShiftTableAdapter
        Inherits System.ComponentModel.Component

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update( _
                    ByVal ptrCustomShift As System.Nullable(Of Integer), _
                    ByVal NameShift As String, _
                    ByVal EnableLunches As Boolean, _
                    ByVal EnableAuto As Boolean, _
                    ByVal AutoShiftLen As System.Nullable(Of Date), _
                    ByVal AutoTimeTilLunch As System.Nullable(Of Date), _
                    ByVal AutoLunchLen As System.Nullable(Of Date), _
                    ByVal EnableMon As Boolean, _
                    ByVal EnableTue As Boolean, _
                    ByVal EnableWed As Boolean, _
                    ByVal EnableThu As Boolean, _
                    ByVal EnableFri As Boolean, _
                    ByVal EnableSat As Boolean, _
                    ByVal EnableSun As Boolean, _
                    ByVal BeginMon As System.Nullable(Of Date), _
                    ByVal BeginTue As System.Nullable(Of Date), _
                    ByVal BeginWed As System.Nullable(Of Date), _
                    ByVal BeginThu As System.Nullable(Of Date), _
                    ByVal BeginFri As System.Nullable(Of Date), _
                    ByVal BeginSat As System.Nullable(Of Date), _
                    ByVal BeginSun As System.Nullable(Of Date), _
                    ByVal EndMon As System.Nullable(Of Date), _
                    ByVal EndTue As System.Nullable(Of Date), _
                    ByVal EndWed As System.Nullable(Of Date), _
                    ByVal EndThu As System.Nullable(Of Date), _
                    ByVal EndFri As System.Nullable(Of Date), _
                    ByVal EndSat As System.Nullable(Of Date), _
                    ByVal EndSun As System.Nullable(Of Date), _
                    ByVal LunchBeginMon As System.Nullable(Of Date), _
                    ByVal LunchBeginTue As System.Nullable(Of Date), _
                    ByVal LunchBeginWed As System.Nullable(Of Date), _
                    ByVal LunchBeginThu As System.Nullable(Of Date), _
                    ByVal LunchBeginFri As System.Nullable(Of Date), _
                    ByVal LunchBeginSat As System.Nullable(Of Date), _
                    ByVal LunchBeginSun As System.Nullable(Of Date), _
                    ByVal LunchEndMon As System.Nullable(Of Date), _
                    ByVal LunchEndTue As System.Nullable(Of Date), _
                    ByVal LunchEndWed As System.Nullable(Of Date), _
                    ByVal LunchEndThu As System.Nullable(Of Date), _
                    ByVal LunchEndFri As System.Nullable(Of Date), _
                    ByVal LunchEndSat As System.Nullable(Of Date), _
                    ByVal LunchEndSun As System.Nullable(Of Date), _
                    ByVal DayBoundary As System.Nullable(Of Date), _
                    ByVal SnapInBeforeEnable As Boolean, _
                    ByVal SnapInBeforeTime As System.Nullable(Of Integer), _
                    ByVal SnapInAfterEnable As Boolean, _
                    ByVal SnapInAfterTime As System.Nullable(Of Integer), _
                    ByVal SnapOutBeforeEnable As Boolean, _
                    ByVal SnapOutBeforeTime As System.Nullable(Of Integer), _
                    ByVal SnapOutAfterEnable As Boolean, _
                    ByVal SnapOutAfterTime As System.Nullable(Of Integer), _
                    ByVal SnapLunchInBeforeEnable As Boolean, _
                    ByVal SnapLunchInBeforeTime As System.Nullable(Of Integer), _
                    ByVal SnapLunchInAfterEnable As Boolean, _
                    ByVal SnapLunchInAfterTime As System.Nullable(Of Integer), _
                    ByVal SnapLunchOutBeforeEnable As Boolean, _
                    ByVal SnapLunchOutBeforeTime As System.Nullable(Of Integer), _
                    ByVal SnapLunchOutAfterEnable As Boolean, _
                    ByVal SnapLunchOutAfterTime As System.Nullable(Of Integer), _
                    ByVal InEarlyEnable As Boolean, _
                    ByVal InEarlyTime As System.Nullable(Of Integer), _
                    ByVal InLateEnable As Boolean, _
                    ByVal InLateTime As System.Nullable(Of Integer), _
                    ByVal OutEarlyEnable As Boolean, _
                    ByVal OutEarlyTime As System.Nullable(Of Integer), _
                    ByVal OutLateEnable As Boolean, _
                    ByVal OutLateTime As System.Nullable(Of Integer), _
                    ByVal LunchInEarlyEnable As Boolean, _
                    ByVal LunchInEarlyTime As System.Nullable(Of Integer), _
                    ByVal LunchInLateEnable As Boolean, _
                    ByVal LunchInLateTime As System.Nullable(Of Integer), _
                    ByVal LunchOutEarlyEnable As Boolean, _
                    ByVal LunchOutEarlyTime As System.Nullable(Of Integer), _
                    ByVal LunchOutLateEnable As Boolean, _
                    ByVal LunchOutLateTime As System.Nullable(Of Integer), _
                    ByVal SortPriority As Integer, _
                    ByVal Deleted As Boolean, _
                    ByVal Original_idxShift As Double, _
                    ByVal Original_ptrCustomShift As System.Nullable(Of Integer), _
                    ByVal Original_NameShift As String, _
                    ByVal Original_EnableLunches As Boolean, _
                    ByVal Original_EnableAuto As Boolean, _
                    ByVal Original_AutoShiftLen As System.Nullable(Of Date), _
                    ByVal Original_AutoTimeTilLunch As System.Nullable(Of Date), _
                    ByVal Original_AutoLunchLen As System.Nullable(Of Date), _
                    ByVal Original_EnableMon As Boolean, _
                    ByVal Original_EnableTue As Boolean, _
                    ByVal Original_EnableWed As Boolean, _
                    ByVal Original_EnableThu As Boolean, _
                    ByVal Original_EnableFri As Boolean, _
                    ByVal Original_EnableSat As Boolean, _
                    ByVal Original_EnableSun As Boolean, _
                    ByVal Original_BeginMon As System.Nullable(Of Date), _
                    ByVal Original_BeginTue As System.Nullable(Of Date), _
                    ByVal Original_BeginWed As System.Nullable(Of Date), _
                    ByVal Original_BeginThu As System.Nullable(Of Date), _
                    ByVal Original_BeginFri As System.Nullable(Of Date), _
                    ByVal Original_BeginSat As System.Nullable(Of Date), _
                    ByVal Original_BeginSun As System.Nullable(Of Date), _
                    ByVal Original_EndMon As System.Nullable(Of Date), _
                    ByVal Original_EndTue As System.Nullable(Of Date), _
                    ByVal Original_EndWed As System.Nullable(Of Date), _
                    ByVal Original_EndThu As System.Nullable(Of Date), _
                    ByVal Original_EndFri As System.Nullable(Of Date), _
                    ByVal Original_EndSat As System.Nullable(Of Date), _
                    ByVal Original_EndSun As System.Nullable(Of Date), _
                    ByVal Original_LunchBeginMon As System.Nullable(Of Date), _
                    ByVal Original_LunchBeginTue As System.Nullable(Of Date), _
                    ByVal Original_LunchBeginWed As System.Nullable(Of Date), _
                    ByVal Original_LunchBeginThu As System.Nullable(Of Date), _
                    ByVal Original_LunchBeginFri As System.Nullable(Of Date), _
                    ByVal Original_LunchBeginSat As System.Nullable(Of Date), _
                    ByVal Original_LunchBeginSun As System.Nullable(Of Date), _
                    ByVal Original_LunchEndMon As System.Nullable(Of Date), _
                    ByVal Original_LunchEndTue As System.Nullable(Of Date), _
                    ByVal Original_LunchEndWed As System.Nullable(Of Date), _
                    ByVal Original_LunchEndThu As System.Nullable(Of Date), _
                    ByVal Original_LunchEndFri As System.Nullable(Of Date), _
                    ByVal Original_LunchEndSat As System.Nullable(Of Date), _
                    ByVal Original_LunchEndSun As System.Nullable(Of Date), _
                    ByVal Original_DayBoundary As System.Nullable(Of Date), _
                    ByVal Original_SnapInBeforeEnable As Boolean, _
                    ByVal Original_SnapInBeforeTime As System.Nullable(Of Integer), _
                    ByVal Original_SnapInAfterEnable As Boolean, _
                    ByVal Original_SnapInAfterTime As System.Nullable(Of Integer), _
                    ByVal Original_SnapOutBeforeEnable As Boolean, _
                    ByVal Original_SnapOutBeforeTime As System.Nullable(Of Integer), _
                    ByVal Original_SnapOutAfterEnable As Boolean, _
                    ByVal Original_SnapOutAfterTime As System.Nullable(Of Integer), _
                    ByVal Original_SnapLunchInBeforeEnable As Boolean, _
                    ByVal Original_SnapLunchInBeforeTime As System.Nullable(Of Integer), _
                    ByVal Original_SnapLunchInAfterEnable As Boolean, _
                    ByVal Original_SnapLunchInAfterTime As System.Nullable(Of Integer), _
                    ByVal Original_SnapLunchOutBeforeEnable As Boolean, _
                    ByVal Original_SnapLunchOutBeforeTime As System.Nullable(Of Integer), _
                    ByVal Original_SnapLunchOutAfterEnable As Boolean, _
                    ByVal Original_SnapLunchOutAfterTime As System.Nullable(Of Integer), _
                    ByVal Original_InEarlyEnable As Boolean, _
                    ByVal Original_InEarlyTime As System.Nullable(Of Integer), _
                    ByVal Original_InLateEnable As Boolean, _
                    ByVal Original_InLateTime As System.Nullable(Of Integer), _
                    ByVal Original_OutEarlyEnable As Boolean, _
                    ByVal Original_OutEarlyTime As System.Nullable(Of Integer), _
                    ByVal Original_OutLateEnable As Boolean, _
                    ByVal Original_OutLateTime As System.Nullable(Of Integer), _
                    ByVal Original_LunchInEarlyEnable As Boolean, _
                    ByVal Original_LunchInEarlyTime As System.Nullable(Of Integer), _
                    ByVal Original_LunchInLateEnable As Boolean, _
                    ByVal Original_LunchInLateTime As System.Nullable(Of Integer), _
                    ByVal Original_LunchOutEarlyEnable As Boolean, _
                    ByVal Original_LunchOutEarlyTime As System.Nullable(Of Integer), _
                    ByVal Original_LunchOutLateEnable As Boolean, _
                    ByVal Original_LunchOutLateTime As System.Nullable(Of Integer), _
                    ByVal Original_SortPriority As Integer, _
                    ByVal Original_Deleted As Boolean) As Integer
            Return Me.Update(Original_idxShift, ptrCustomShift, NameShift, EnableLunches, EnableAuto, AutoShiftLen, AutoTimeTilLunch, AutoLunchLen, EnableMon, EnableTue, EnableWed, EnableThu, EnableFri, EnableSat, EnableSun, BeginMon, BeginTue, BeginWed, BeginThu, BeginFri, BeginSat, BeginSun, EndMon, EndTue, EndWed, EndThu, EndFri, EndSat, EndSun, LunchBeginMon, LunchBeginTue, LunchBeginWed, LunchBeginThu, LunchBeginFri, LunchBeginSat, LunchBeginSun, LunchEndMon, LunchEndTue, LunchEndWed, LunchEndThu, LunchEndFri, LunchEndSat, LunchEndSun, DayBoundary, SnapInBeforeEnable, SnapInBeforeTime, SnapInAfterEnable, SnapInAfterTime, SnapOutBeforeEnable, SnapOutBeforeTime, SnapOutAfterEnable, SnapOutAfterTime, SnapLunchInBeforeEnable, SnapLunchInBeforeTime, SnapLunchInAfterEnable, SnapLunchInAfterTime, SnapLunchOutBeforeEnable, SnapLunchOutBeforeTime, SnapLunchOutAfterEnable, SnapLunchOutAfterTime, InEarlyEnable, InEarlyTime, InLateEnable, InLateTime, OutEarlyEnable, OutEarlyTime, OutLateEnable, OutLateTime, LunchInEarlyEnable, LunchInEarlyTime, LunchInLateEnable, LunchInLateTime, LunchOutEarlyEnable, LunchOutEarlyTime, LunchOutLateEnable, LunchOutLateTime, SortPriority, Deleted, Original_idxShift, Original_ptrCustomShift, Original_NameShift, Original_EnableLunches, Original_EnableAuto, Original_AutoShiftLen, Original_AutoTimeTilLunch, Original_AutoLunchLen, Original_EnableMon, Original_EnableTue, Original_EnableWed, Original_EnableThu, Original_EnableFri, Original_EnableSat, Original_EnableSun, Original_BeginMon, Original_BeginTue, Original_BeginWed, Original_BeginThu, Original_BeginFri, Original_BeginSat, Original_BeginSun, Original_EndMon, Original_EndTue, Original_EndWed, Original_EndThu, Original_EndFri, Original_EndSat, Original_EndSun, Original_LunchBeginMon, Original_LunchBeginTue, Original_LunchBeginWed, Original_LunchBeginThu, Original_LunchBeginFri, Original_LunchBeginSat, Original_LunchBeginSun, Original_LunchEndMon, Original_LunchEndTue, Original_LunchEndWed, Original_LunchEndThu, Original_LunchEndFri, Original_LunchEndSat, Original_LunchEndSun, Original_DayBoundary, Original_SnapInBeforeEnable, Original_SnapInBeforeTime, Original_SnapInAfterEnable, Original_SnapInAfterTime, Original_SnapOutBeforeEnable, Original_SnapOutBeforeTime, Original_SnapOutAfterEnable, Original_SnapOutAfterTime, Original_SnapLunchInBeforeEnable, Original_SnapLunchInBeforeTime, Original_SnapLunchInAfterEnable, Original_SnapLunchInAfterTime, Original_SnapLunchOutBeforeEnable, Original_SnapLunchOutBeforeTime, Original_SnapLunchOutAfterEnable, Original_SnapLunchOutAfterTime, Original_InEarlyEnable, Original_InEarlyTime, Original_InLateEnable, Original_InLateTime, Original_OutEarlyEnable, Original_OutEarlyTime, Original_OutLateEnable, Original_OutLateTime, Original_LunchInEarlyEnable, Original_LunchInEarlyTime, Original_LunchInLateEnable, Original_LunchInLateTime, Original_LunchOutEarlyEnable, Original_LunchOutEarlyTime, Original_LunchOutLateEnable, Original_LunchOutLateTime, Original_SortPriority, Original_Deleted)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Function GetIdxWithName(ByVal NameShift As String) As System.Nullable(Of Double)
            Dim command As System.Data.OleDb.OleDbCommand = Me.CommandCollection(1)
            If (NameShift Is Nothing) Then
                command.Parameters(0).Value = System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(NameShift, String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open) _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            If ((returnValue Is Nothing) _
                        OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
                Return New System.Nullable(Of Double)()
            Else
                Return New System.Nullable(Of Double)(CType(returnValue, Double))
            End If
        End Function
    End Class
End Namespace
