Option Strict Off
Option Explicit On

Partial Public Class dsTPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblOvertimeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayDate2() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayDate2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayDate2' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayDate2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayRate2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayRate2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayRate2' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayRate2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayHours2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayHours2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayHours2' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayHours2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayComment2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayComment2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayComment2' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayComment2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayDate3() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayDate3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayDate3' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayDate3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayRate3() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayRate3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayRate3' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayRate3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayHours3() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayHours3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayHours3' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayHours3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayComment3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayComment3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayComment3' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayComment3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayDate4() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayDate4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayDate4' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayDate4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayRate4() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayRate4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayRate4' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayRate4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayHours4() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayHours4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayHours4' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayHours4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayComment4() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayComment4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayComment4' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayComment4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayDate5() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayDate5Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayDate5' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayDate5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayRate5() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayRate5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayRate5' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayRate5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayHours5() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayHours5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayHours5' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayHours5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayComment5() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayComment5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayComment5' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayComment5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayDate6() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayDate6Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayDate6' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayDate6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayRate6() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayRate6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayRate6' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayRate6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayHours6() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayHours6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayHours6' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayHours6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayComment6() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayComment6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayComment6' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayComment6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayDate7() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayDate7Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayDate7' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayDate7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayRate7() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayRate7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayRate7' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayRate7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayHours7() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayHours7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayHours7' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayHours7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayComment7() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayComment7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayComment7' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayComment7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayDate8() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayDate8Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayDate8' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayDate8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayRate8() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayRate8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayRate8' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayRate8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayHours8() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayHours8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayHours8' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayHours8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayComment8() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayComment8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayComment8' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayComment8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayDate9() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayDate9Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayDate9' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayDate9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayRate9() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayRate9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayRate9' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayRate9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayHours9() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayHours9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayHours9' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayHours9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayComment9() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayComment9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayComment9' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayComment9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayDate10() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayDate10Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayDate10' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayDate10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayRate10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayRate10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayRate10' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayRate10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayHours10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayHours10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayHours10' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayHours10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayComment10() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayComment10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayComment10' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayComment10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameOvertimeNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.NameOvertimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameOvertimeNull()
            Me(Me.tabletblOvertime.NameOvertimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncludeVacationNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.IncludeVacationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncludeVacationNull()
            Me(Me.tabletblOvertime.IncludeVacationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncludeSickNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.IncludeSickColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncludeSickNull()
            Me(Me.tabletblOvertime.IncludeSickColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncludeHolidayNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.IncludeHolidayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncludeHolidayNull()
            Me(Me.tabletblOvertime.IncludeHolidayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncludePTONull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.IncludePTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncludePTONull()
            Me(Me.tabletblOvertime.IncludePTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncludeJuryNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.IncludeJuryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncludeJuryNull()
            Me(Me.tabletblOvertime.IncludeJuryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncludeBereavementNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.IncludeBereavementColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncludeBereavementNull()
            Me(Me.tabletblOvertime.IncludeBereavementColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate1MultiplierNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate1MultiplierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate1MultiplierNull()
            Me(Me.tabletblOvertime.Rate1MultiplierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate1DayEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate1DayEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate1DayEnableNull()
            Me(Me.tabletblOvertime.Rate1DayEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate1DayHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate1DayHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate1DayHoursNull()
            Me(Me.tabletblOvertime.Rate1DayHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate1WeekEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate1WeekEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate1WeekEnableNull()
            Me(Me.tabletblOvertime.Rate1WeekEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
