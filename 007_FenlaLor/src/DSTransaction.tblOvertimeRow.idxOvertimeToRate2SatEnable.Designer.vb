Option Strict Off
Option Explicit On

Partial Public Class DSTransaction
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblHolidaysRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GettblProfileRows() As tblProfileRow()
            If (Me.Table.ChildRelations("tblHolidaystblProfile") Is Nothing) Then
                Return New tblProfileRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblHolidaystblProfile")),tblProfileRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GettblProfile1Rows() As tblProfile1Row()
            If (Me.Table.ChildRelations("tblHolidaystblProfile1") Is Nothing) Then
                Return New tblProfile1Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblHolidaystblProfile1")),tblProfile1Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblOvertimeRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblOvertime As tblOvertimeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblOvertime = CType(Me.Table,tblOvertimeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idxOvertime() As Double
            Get
                Return CType(Me(Me.tabletblOvertime.idxOvertimeColumn),Double)
            End Get
            Set
                Me(Me.tabletblOvertime.idxOvertimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NameOvertime() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.NameOvertimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameOvertime' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.NameOvertimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludeVacation() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.IncludeVacationColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncludeVacation' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.IncludeVacationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludeSick() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.IncludeSickColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncludeSick' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.IncludeSickColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludeHoliday() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.IncludeHolidayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncludeHoliday' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.IncludeHolidayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludePTO() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.IncludePTOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncludePTO' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.IncludePTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludeJury() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.IncludeJuryColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncludeJury' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.IncludeJuryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludeBereavement() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.IncludeBereavementColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncludeBereavement' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.IncludeBereavementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate1Multiplier() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate1MultiplierColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate1Multiplier' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate1MultiplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate1DayEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate1DayEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate1DayEnable' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate1DayEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate1DayHours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate1DayHoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate1DayHours' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate1DayHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate1WeekEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate1WeekEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate1WeekEnable' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate1WeekEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate1WeekHours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate1WeekHoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate1WeekHours' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate1WeekHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate1HolidayEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate1HolidayEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate1HolidayEnable' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate1HolidayEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate1HolidayHours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate1HolidayHoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate1HolidayHours' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate1HolidayHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate17thDayEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate17thDayEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate17thDayEnable' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate17thDayEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate17thDayHours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate17thDayHoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate17thDayHours' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate17thDayHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate16thDayEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate16thDayEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate16thDayEnable' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate16thDayEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate16thDayHours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate16thDayHoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate16thDayHours' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate16thDayHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate1SatEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate1SatEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate1SatEnable' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate1SatEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate1SatHours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate1SatHoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate1SatHours' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate1SatHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate1SunEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate1SunEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate1SunEnable' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate1SunEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate1SunHours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate1SunHoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate1SunHours' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate1SunHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate2Multiplier() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate2MultiplierColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate2Multiplier' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate2MultiplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate2DayEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate2DayEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate2DayEnable' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate2DayEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate2DayHours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate2DayHoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate2DayHours' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate2DayHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate2WeekEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate2WeekEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate2WeekEnable' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate2WeekEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate2WeekHours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate2WeekHoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate2WeekHours' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate2WeekHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate2HolidayEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate2HolidayEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate2HolidayEnable' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate2HolidayEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate2HolidayHours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate2HolidayHoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate2HolidayHours' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate2HolidayHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate27thDayEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate27thDayEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate27thDayEnable' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate27thDayEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate27thDayHours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate27thDayHoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate27thDayHours' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate27thDayHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate26thDayEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate26thDayEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate26thDayEnable' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate26thDayEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate26thDayHours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate26thDayHoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate26thDayHours' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate26thDayHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate2SatEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate2SatEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate2SatEnable' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate2SatEnableColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
