Option Strict Off
Option Explicit On

Namespace dsProfileTableAdapters
    
    Partial Public Class tblShiftTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.tpDataConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT idxShift, ptrCustomShift, NameShift, EnableLunches, EnableAuto, AutoShif"& _ 
                "tLen, AutoTimeTilLunch, AutoLunchLen, EnableMon, EnableTue, EnableWed, EnableTh"& _ 
                "u, EnableFri, EnableSat, EnableSun, BeginMon, BeginTue, BeginWed, BeginThu, Begi"& _ 
                "nFri, BeginSat, BeginSun, EndMon, EndTue, EndWed, EndThu, EndFri, EndSat, EndSun"& _ 
                ", LunchBeginMon, LunchBeginTue, LunchBeginWed, LunchBeginThu, LunchBeginFri, Lun"& _ 
                "chBeginSat, LunchBeginSun, LunchEndMon, LunchEndTue, LunchEndWed, LunchEndThu, L"& _ 
                "unchEndFri, LunchEndSat, LunchEndSun, DayBoundary, SnapInBeforeEnable, SnapInBef"& _ 
                "oreTime, SnapInAfterEnable, SnapInAfterTime, SnapOutBeforeEnable, SnapOutBeforeT"& _ 
                "ime, SnapOutAfterEnable, SnapOutAfterTime, SnapLunchInBeforeEnable, SnapLunchInB"& _ 
                "eforeTime, SnapLunchInAfterEnable, SnapLunchInAfterTime, SnapLunchOutBeforeEnabl"& _ 
                "e, SnapLunchOutBeforeTime, SnapLunchOutAfterEnable, SnapLunchOutAfterTime, InEar"& _ 
                "lyEnable, InEarlyTime, InLateEnable, InLateTime, OutEarlyEnable, OutEarlyTime, O"& _ 
                "utLateEnable, OutLateTime, LunchInEarlyEnable, LunchInEarlyTime, LunchInLateEnab"& _ 
                "le, LunchInLateTime, LunchOutEarlyEnable, LunchOutEarlyTime, LunchOutLateEnable,"& _ 
                " LunchOutLateTime, SortPriority, Deleted FROM tblShift"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Overloads Function Fill(ByVal dataTable As dsProfile.tblShiftDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Overloads Function GetData() As dsProfile.tblShiftDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsProfile.tblShiftDataTable = New dsProfile.tblShiftDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Overloads Function Update(ByVal dataTable As dsProfile.tblShiftDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Overloads Function Update(ByVal dataSet As dsProfile) As Integer
            Return Me.Adapter.Update(dataSet, "tblShift")
        End Function
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
