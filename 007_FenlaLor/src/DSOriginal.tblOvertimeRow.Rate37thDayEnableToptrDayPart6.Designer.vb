Option Strict Off
Option Explicit On

Partial Public Class DSOriginal
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblOvertimeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate37thDayEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate37thDayEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate37thDayEnable' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate37thDayEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate37thDayHours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate37thDayHoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate37thDayHours' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate37thDayHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate36thDayEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate36thDayEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate36thDayEnable' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate36thDayEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate36thDayHours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate36thDayHoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate36thDayHours' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate36thDayHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate3SatEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate3SatEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate3SatEnable' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate3SatEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate3SatHours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate3SatHoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate3SatHours' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate3SatHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate3SunEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate3SunEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate3SunEnable' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate3SunEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate3SunHours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.Rate3SunHoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate3SunHours' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.Rate3SunHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SortPriority() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.SortPriorityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SortPriority' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.SortPriorityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnableDayPart1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.EnableDayPart1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableDayPart1' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.EnableDayPart1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnableDayPart2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.EnableDayPart2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableDayPart2' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.EnableDayPart2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnableDayPart3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.EnableDayPart3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableDayPart3' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.EnableDayPart3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnableDayPart4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.EnableDayPart4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableDayPart4' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.EnableDayPart4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnableDayPart5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.EnableDayPart5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableDayPart5' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.EnableDayPart5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnableDayPart6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.EnableDayPart6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableDayPart6' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.EnableDayPart6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ptrDayPart1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.ptrDayPart1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptrDayPart1' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.ptrDayPart1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ptrDayPart2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.ptrDayPart2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptrDayPart2' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.ptrDayPart2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ptrDayPart3() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.ptrDayPart3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptrDayPart3' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.ptrDayPart3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ptrDayPart4() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.ptrDayPart4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptrDayPart4' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.ptrDayPart4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ptrDayPart5() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.ptrDayPart5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptrDayPart5' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.ptrDayPart5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ptrDayPart6() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.ptrDayPart6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptrDayPart6' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.ptrDayPart6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNameOvertimeNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.NameOvertimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNameOvertimeNull()
            Me(Me.tabletblOvertime.NameOvertimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIncludeVacationNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.IncludeVacationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIncludeVacationNull()
            Me(Me.tabletblOvertime.IncludeVacationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIncludeSickNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.IncludeSickColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIncludeSickNull()
            Me(Me.tabletblOvertime.IncludeSickColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIncludeHolidayNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.IncludeHolidayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIncludeHolidayNull()
            Me(Me.tabletblOvertime.IncludeHolidayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIncludePTONull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.IncludePTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIncludePTONull()
            Me(Me.tabletblOvertime.IncludePTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIncludeJuryNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.IncludeJuryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIncludeJuryNull()
            Me(Me.tabletblOvertime.IncludeJuryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIncludeBereavementNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.IncludeBereavementColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIncludeBereavementNull()
            Me(Me.tabletblOvertime.IncludeBereavementColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRate1MultiplierNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate1MultiplierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRate1MultiplierNull()
            Me(Me.tabletblOvertime.Rate1MultiplierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRate1DayEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate1DayEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRate1DayEnableNull()
            Me(Me.tabletblOvertime.Rate1DayEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRate1DayHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate1DayHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRate1DayHoursNull()
            Me(Me.tabletblOvertime.Rate1DayHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRate1WeekEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate1WeekEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRate1WeekEnableNull()
            Me(Me.tabletblOvertime.Rate1WeekEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRate1WeekHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate1WeekHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRate1WeekHoursNull()
            Me(Me.tabletblOvertime.Rate1WeekHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRate1HolidayEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate1HolidayEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRate1HolidayEnableNull()
            Me(Me.tabletblOvertime.Rate1HolidayEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRate1HolidayHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate1HolidayHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRate1HolidayHoursNull()
            Me(Me.tabletblOvertime.Rate1HolidayHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRate17thDayEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate17thDayEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRate17thDayEnableNull()
            Me(Me.tabletblOvertime.Rate17thDayEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRate17thDayHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate17thDayHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRate17thDayHoursNull()
            Me(Me.tabletblOvertime.Rate17thDayHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRate16thDayEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate16thDayEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRate16thDayEnableNull()
            Me(Me.tabletblOvertime.Rate16thDayEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRate16thDayHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate16thDayHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRate16thDayHoursNull()
            Me(Me.tabletblOvertime.Rate16thDayHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRate1SatEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate1SatEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRate1SatEnableNull()
            Me(Me.tabletblOvertime.Rate1SatEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
