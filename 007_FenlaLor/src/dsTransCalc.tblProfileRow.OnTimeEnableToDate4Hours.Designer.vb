Partial Public Class dsTransCalc
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblProfileRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OnTimeEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.OnTimeEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnTimeEnable' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.OnTimeEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KeyCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.KeyCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyCode' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.KeyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Deleted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.DeletedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Deleted' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.DeletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [Exception]() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.ExceptionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Exception' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.ExceptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayCycle() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.PayCycleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayCycle' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.PayCycleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WeekDefinition() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.WeekDefinitionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeekDefinition' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.WeekDefinitionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DayFirst() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.DayFirstColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DayFirst' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.DayFirstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DayLast() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.DayLastColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DayLast' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.DayLastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimePeriod() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.TimePeriodColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimePeriod' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.TimePeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RoundingType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.RoundingTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoundingType' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.RoundingTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RoundingMinutes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.RoundingMinutesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoundingMinutes' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.RoundingMinutesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idxHoliday() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.idxHolidayColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idxHoliday' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.idxHolidayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NameHoliday() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.NameHolidayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameHoliday' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.NameHolidayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScheduleHours() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.ScheduleHoursColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScheduleHours' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.ScheduleHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Birthday() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.BirthdayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Birthday' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.BirthdayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date1() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date1' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date2() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date2' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date3() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date3' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date4() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date4' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date5() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date5Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date5' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date6() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date6Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date6' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date7() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date7Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date7' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date8() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date8Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date8' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date9() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date9Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date9' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date10() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date10Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date10' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date11() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date11Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date11' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date12() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date12Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date12' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date13() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date13Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date13' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date14() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date14Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date14' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date15() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date15Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date15' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date16() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date16Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date16' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date17() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date17Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date17' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date18() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date18Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date18' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date19() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date19Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date19' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date20() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date20Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date20' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date1Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date1HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date1Hours' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date1HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date2Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date2HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date2Hours' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date2HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date3Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date3HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date3Hours' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date3HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date4Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date4HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date4Hours' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date4HoursColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
