Option Strict Off
Option Explicit On

Namespace dsCurrentTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class tblOvertimeTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.tpConvert2.My.MySettings.Default.tpDataConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT idxOvertime, NameOvertime, IncludeVacation, IncludeSick, IncludeHoliday, "& _  
                "IncludePTO, IncludeJury, IncludeBereavement, Rate1Multiplier, Rate1DayEnable, Ra"& _  
                "te1DayHours, Rate1WeekEnable, Rate1WeekHours, Rate1HolidayEnable, Rate1HolidayHo"& _  
                "urs, Rate17thDayEnable, Rate17thDayHours, Rate16thDayEnable, Rate16thDayHours, R"& _  
                "ate1SatEnable, Rate1SatHours, Rate1SunEnable, Rate1SunHours, Rate2Multiplier, Ra"& _  
                "te2DayEnable, Rate2DayHours, Rate2WeekEnable, Rate2WeekHours, Rate2HolidayEnable"& _  
                ", Rate2HolidayHours, Rate27thDayEnable, Rate27thDayHours, Rate26thDayEnable, Rat"& _  
                "e26thDayHours, Rate2SatEnable, Rate2SatHours, Rate2SunEnable, Rate2SunHours, Rat"& _  
                "e3Multiplier, Rate3DayEnable, Rate3DayHours, Rate3WeekEnable, Rate3WeekHours, Ra"& _  
                "te3HolidayEnable, Rate3HolidayHours, Rate37thDayEnable, Rate37thDayHours, Rate36"& _  
                "thDayEnable, Rate36thDayHours, Rate3SatEnable, Rate3SatHours, Rate3SunEnable, Ra"& _  
                "te3SunHours, OtherDayDate1, OtherDayRate1, OtherDayHours1, OtherDayComment1, Oth"& _  
                "erDayDate2, OtherDayRate2, OtherDayHours2, OtherDayComment2, OtherDayDate3, Othe"& _  
                "rDayRate3, OtherDayHours3, OtherDayComment3, OtherDayDate4, OtherDayRate4, Other"& _  
                "DayHours4, OtherDayComment4, OtherDayDate5, OtherDayRate5, OtherDayHours5, Other"& _  
                "DayComment5, OtherDayDate6, OtherDayRate6, OtherDayHours6, OtherDayComment6, Oth"& _  
                "erDayDate7, OtherDayRate7, OtherDayHours7, OtherDayComment7, OtherDayDate8, Othe"& _  
                "rDayRate8, OtherDayHours8, OtherDayComment8, OtherDayDate9, OtherDayRate9, Other"& _  
                "DayHours9, OtherDayComment9, OtherDayDate10, OtherDayRate10, OtherDayHours10, Ot"& _  
                "herDayComment10, SortPriority FROM tblOvertime"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT idxOvertime FROM tblOvertime WHERE (NameOvertime = ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NameOvertime", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NameOvertime", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Function GetIdxWithName(ByVal NameOvertime As String) As Global.System.Nullable(Of Double)
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(1)
            If (NameOvertime Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(NameOvertime,String)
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
                Return New Global.System.Nullable(Of Double)()
            Else
                Return New Global.System.Nullable(Of Double)(CType(returnValue,Double))
            End If
        End Function
        
    End Class
    
End Namespace
