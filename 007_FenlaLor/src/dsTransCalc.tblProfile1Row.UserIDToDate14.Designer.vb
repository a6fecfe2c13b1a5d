Partial Public Class dsTransCalc
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblProfile1Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblProfile1 As tblProfile1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.UserIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserID' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.UserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NameDisplay() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.NameDisplayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameDisplay' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.NameDisplayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property iButton() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.iButtonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iButton' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.iButtonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property iButtonFamily() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.iButtonFamilyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iButtonFamily' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.iButtonFamilyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property iButtonCS() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.iButtonCSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iButtonCS' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.iButtonCSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Active' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.ActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileType() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.ProfileTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfileType' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.ProfileTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.IDEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDEnable' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.IDEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AutoLunch() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.AutoLunchColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoLunch' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.AutoLunchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AutoLunchTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.AutoLunchTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoLunchTime' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.AutoLunchTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SnapToEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.SnapToEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SnapToEnable' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.SnapToEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OnTimeEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.OnTimeEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnTimeEnable' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.OnTimeEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KeyCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.KeyCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyCode' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.KeyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [Exception]() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.ExceptionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Exception' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.ExceptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayCycle() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.PayCycleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayCycle' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.PayCycleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WeekDefinition() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.WeekDefinitionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeekDefinition' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.WeekDefinitionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DayFirst() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.DayFirstColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DayFirst' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.DayFirstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DayLast() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.DayLastColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DayLast' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.DayLastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimePeriod() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.TimePeriodColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimePeriod' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.TimePeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RoundingType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.RoundingTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoundingType' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.RoundingTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RoundingMinutes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.RoundingMinutesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoundingMinutes' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.RoundingMinutesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NameHoliday() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.NameHolidayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameHoliday' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.NameHolidayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScheduleHours() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.ScheduleHoursColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScheduleHours' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.ScheduleHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Birthday() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.BirthdayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Birthday' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.BirthdayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date1() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date1' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date2() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date2' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date3() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date3' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date4() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date4' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date5() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date5Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date5' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date6() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date6Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date6' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date7() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date7Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date7' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date8() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date8Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date8' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date9() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date9Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date9' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date10() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date10Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date10' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date11() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date11Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date11' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date12() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date12Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date12' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date13() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date13Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date13' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date14() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date14Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date14' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date14Column) = value
            End Set
        End Property
        
    End Class
    
End Class
