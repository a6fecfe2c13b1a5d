Option Strict Off
Option Explicit On

Namespace dsTransCalcTableAdapters
    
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
            Me._commandCollection(0).CommandText = "SELECT idxShift, ptrCustomShift, NameShift, EnableLunches, EnableAuto, AutoShiftL"& _ 
"en, AutoTimeTilLunch, AutoLunchLen, EnableMon, EnableTue, EnableWed, EnableThu, Ena"& _ 
"bleFri, EnableSat, EnableSun, BeginMon, BeginTue, BeginWed, BeginThu, BeginFri, Be"& _ 
"ginSat, BeginSun, EndMon, EndTue, EndWed, EndThu, EndFri, EndSat, EndSun, LunchBeg"& _ 
"inMon, LunchBeginTue, LunchBeginWed, LunchBeginThu, LunchBeginFri, LunchBeginSat,"& _ 
" LunchBeginSun, LunchEndMon, LunchEndTue, LunchEndWed, LunchEndThu, LunchEndFri, "& _ 
"LunchEndSat, LunchEndSun, DayBoundary, SnapInBeforeEnable, SnapInBeforeTime, Snap"& _ 
"InAfterEnable, SnapInAfterTime, SnapOutBeforeEnable, SnapOutBeforeTime, SnapOutAft"& _ 
"erEnable, SnapOutAfterTime, SnapLunchInBeforeEnable, SnapLunchInBeforeTime, SnapLu"& _ 
"nchInAfterEnable, SnapLunchInAfterTime, SnapLunchOutBeforeEnable, SnapLunchOutBefo"& _ 
"reTime, SnapLunchOutAfterEnable, SnapLunchOutAfterTime, InEarlyEnable, InEarlyTime"& _ 
", InLateEnable, InLateTime, OutEarlyEnable, OutEarlyTime, OutLateEnable, OutLateTi"& _ 
"me, LunchInEarlyEnable, LunchInEarlyTime, LunchInLateEnable, LunchInLateTime, Lunc"& _ 
"hOutEarlyEnable, LunchOutEarlyTime, LunchOutLateEnable, LunchOutLateTime, SortPrio"& _ 
"rity, Deleted FROM tblShift"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As dsTransCalc.tblShiftDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overridable Overloads Function GetData() As dsTransCalc.tblShiftDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsTransCalc.tblShiftDataTable = New dsTransCalc.tblShiftDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataTable As dsTransCalc.tblShiftDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataSet As dsTransCalc) As Integer
            Return Me.Adapter.Update(dataSet, "tblShift")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
