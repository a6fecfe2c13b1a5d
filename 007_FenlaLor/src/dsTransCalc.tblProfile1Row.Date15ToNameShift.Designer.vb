Option Strict Off
Option Explicit On

Partial Public Class dsTransCalc
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblProfile1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date15() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date15Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date15' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date16() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date16Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date16' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date17() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date17Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date17' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date18() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date18Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date18' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date19() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date19Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date19' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date20() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date20Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date20' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date1Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date1HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date1Hours' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date1HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date2Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date2HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date2Hours' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date2HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date3Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date3HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date3Hours' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date3HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date4Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date4HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date4Hours' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date4HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date5Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date5HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date5Hours' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date5HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date6Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date6HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date6Hours' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date6HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date7Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date7HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date7Hours' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date7HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date8Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date8HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date8Hours' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date8HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date9Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date9HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date9Hours' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date9HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date10Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date10HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date10Hours' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date10HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date11Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date11HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date11Hours' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date11HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date12Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date12HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date12Hours' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date12HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date13Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date13HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date13Hours' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date13HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date14Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date14HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date14Hours' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date14HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date15Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date15HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date15Hours' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date15HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date16Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date16HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date16Hours' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date16HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date17Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date17HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date17Hours' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date17HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date18Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date18HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date18Hours' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date18HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date19Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date19HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date19Hours' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date19HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date20Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.Date20HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date20Hours' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.Date20HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BirthdayHours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.BirthdayHoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BirthdayHours' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.BirthdayHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OTQualify() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.OTQualifyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTQualify' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.OTQualifyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SickQualify() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.SickQualifyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SickQualify' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.SickQualifyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VacQualify() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.VacQualifyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VacQualify' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.VacQualifyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HolQualify() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.HolQualifyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HolQualify' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.HolQualifyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTOQualify() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.PTOQualifyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTOQualify' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.PTOQualifyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JuryQualify() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.JuryQualifyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JuryQualify' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.JuryQualifyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BereavementQualify() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.BereavementQualifyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BereavementQualify' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.BereavementQualifyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Hourly() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.HourlyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hourly' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.HourlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SalaryFixed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.SalaryFixedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalaryFixed' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.SalaryFixedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SalaryHours() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.SalaryHoursColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalaryHours' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.SalaryHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NameShift() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile1.NameShiftColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameShift' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile1.NameShiftColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
