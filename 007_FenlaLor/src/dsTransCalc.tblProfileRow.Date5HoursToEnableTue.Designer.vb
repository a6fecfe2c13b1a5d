Partial Public Class dsTransCalc
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblProfileRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date5Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date5HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date5Hours' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date5HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date6Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date6HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date6Hours' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date6HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date7Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date7HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date7Hours' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date7HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date8Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date8HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date8Hours' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date8HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date9Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date9HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date9Hours' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date9HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date10Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date10HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date10Hours' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date10HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date11Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date11HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date11Hours' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date11HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date12Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date12HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date12Hours' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date12HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date13Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date13HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date13Hours' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date13HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date14Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date14HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date14Hours' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date14HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date15Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date15HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date15Hours' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date15HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date16Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date16HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date16Hours' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date16HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date17Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date17HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date17Hours' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date17HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date18Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date18HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date18Hours' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date18HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date19Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date19HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date19Hours' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date19HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date20Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Date20HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date20Hours' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Date20HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BirthdayHours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.BirthdayHoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BirthdayHours' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.BirthdayHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SortPriority() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.SortPriorityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SortPriority' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.SortPriorityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OTQualify() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.OTQualifyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTQualify' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.OTQualifyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SickQualify() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.SickQualifyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SickQualify' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.SickQualifyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VacQualify() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.VacQualifyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VacQualify' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.VacQualifyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HolQualify() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.HolQualifyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HolQualify' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.HolQualifyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTOQualify() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.PTOQualifyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTOQualify' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.PTOQualifyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JuryQualify() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.JuryQualifyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JuryQualify' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.JuryQualifyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BereavementQualify() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.BereavementQualifyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BereavementQualify' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.BereavementQualifyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Hourly() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.HourlyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hourly' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.HourlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SalaryFixed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.SalaryFixedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalaryFixed' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.SalaryFixedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SalaryHours() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.SalaryHoursColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalaryHours' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.SalaryHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idxShift() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.idxShiftColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idxShift' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.idxShiftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ptrCustomShift() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.ptrCustomShiftColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptrCustomShift' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.ptrCustomShiftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NameShift() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.NameShiftColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameShift' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.NameShiftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnableLunches() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.EnableLunchesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableLunches' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.EnableLunchesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnableAuto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.EnableAutoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableAuto' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.EnableAutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AutoShiftLen() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.AutoShiftLenColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoShiftLen' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.AutoShiftLenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AutoTimeTilLunch() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.AutoTimeTilLunchColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoTimeTilLunch' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.AutoTimeTilLunchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AutoLunchLen() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.AutoLunchLenColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoLunchLen' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.AutoLunchLenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnableMon() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.EnableMonColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableMon' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.EnableMonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnableTue() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.EnableTueColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableTue' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.EnableTueColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
