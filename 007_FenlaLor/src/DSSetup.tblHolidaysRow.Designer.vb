Option Strict Off
Option Explicit On

Partial Public Class DSSetup
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblHolidaysRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblHolidays As tblHolidaysDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date9() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date9Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date9' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date10() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date10Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date10' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date11() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date11Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date11' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date12() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date12Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date12' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date13() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date13Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date13' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date14() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date14Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date14' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date15() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date15Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date15' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date16() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date16Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date16' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date17() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date17Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date17' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date18() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date18Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date18' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date19() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date19Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date19' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date20() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date20Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date20' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date1Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date1HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date1Hours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date1HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date2Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date2HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date2Hours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date2HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date3Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date3HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date3Hours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date3HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date4Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date4HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date4Hours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date4HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date5Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date5HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date5Hours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date5HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date6Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date6HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date6Hours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date6HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date7Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date7HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date7Hours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date7HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date8Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date8HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date8Hours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date8HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date9Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date9HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date9Hours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date9HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date10Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date10HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date10Hours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date10HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date11Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date11HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date11Hours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date11HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date12Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date12HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date12Hours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date12HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date13Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date13HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date13Hours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date13HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date14Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date14HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date14Hours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date14HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date15Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date15HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date15Hours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date15HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date16Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date16HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date16Hours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date16HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date17Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date17HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date17Hours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date17HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date18Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date18HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date18Hours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date18HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date19Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date19HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date19Hours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date19HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date20Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date20HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date20Hours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date20HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BirthdayHours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.BirthdayHoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BirthdayHours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.BirthdayHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SortPriority() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.SortPriorityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SortPriority' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.SortPriorityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNameHolidayNull() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.NameHolidayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNameHolidayNull()
            Me(Me.tabletblHolidays.NameHolidayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsScheduleHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.ScheduleHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetScheduleHoursNull()
            Me(Me.tabletblHolidays.ScheduleHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBirthdayNull() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.BirthdayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBirthdayNull()
            Me(Me.tabletblHolidays.BirthdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDate1Null() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDate1Null()
            Me(Me.tabletblHolidays.Date1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDate2Null() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDate2Null()
            Me(Me.tabletblHolidays.Date2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDate3Null() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date3Column)
        End Function
        
    End Class
    
End Class
