Option Strict Off
Option Explicit On

Namespace dsTPDataSetTableAdapters
    
    Partial Public Class tblShiftTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.tpConvert2.My.MySettings.Default.tpDataConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT idxShift, ptrCustomShift, NameShift, EnableMon, EnableTue, EnableWed, En"& _ 
                "ableThu, EnableFri, EnableSat, EnableSun, BeginMon, BeginTue, BeginWed, BeginTh"& _ 
                "u, BeginFri, BeginSat, BeginSun, EndMon, EndTue, EndWed, EndThu, EndFri, EndSat"& _ 
                ", EndSun, LunchBeginMon, LunchBeginTue, LunchBeginWed, LunchBeginThu, LunchBegi"& _ 
                "nFri, LunchBeginSat, LunchBeginSun, LunchEndMon, LunchEndTue, LunchEndWed, Lunc"& _ 
                "hEndThu, LunchEndFri, LunchEndSat, LunchEndSun, DayBoundary, InEarlyEnable, InE"& _ 
                "arlyTime, InLateEnable, InLateTime, LunchInEarlyEnable, LunchInEarlyTime, Lunch"& _ 
                "InLateEnable, LunchInLateTime, LunchOutEarlyEnable, LunchOutEarlyTime, LunchOutL"& _ 
                "ateEnable, LunchOutLateTime, OutEarlyEnable, OutEarlyTime, OutLateEnable, OutLa"& _ 
                "teTime, SnapInAfterEnable, SnapInAfterTime, SnapInBeforeEnable, SnapInBeforeTime"& _ 
                ", SnapLunchInAfterEnable, SnapLunchInAfterTime, SnapLunchInBeforeEnable, SnapLun"& _ 
                "chInBeforeTime, SnapLunchOutAfterEnable, SnapLunchOutAfterTime, SnapLunchOutBefo"& _ 
                "reEnable, SnapLunchOutBeforeTime, SnapOutAfterEnable, SnapOutAfterTime, SnapOutB"& _ 
                "eforeEnable, SnapOutBeforeTime, AutoLunchLen, AutoShiftLen, AutoTimeTilLunch, Ena"& _ 
                "bleAuto, EnableLunches, Deleted, SortPriority FROM tblShift"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As dsTPDataSet.tblShiftDataTable) As Integer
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
        Public Overridable Overloads Function GetData() As dsTPDataSet.tblShiftDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsTPDataSet.tblShiftDataTable = New dsTPDataSet.tblShiftDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataTable As dsTPDataSet.tblShiftDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataSet As dsTPDataSet) As Integer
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
