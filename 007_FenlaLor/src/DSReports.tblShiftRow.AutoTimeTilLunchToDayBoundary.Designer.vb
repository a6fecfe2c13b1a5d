Option Strict Off
Option Explicit On

Partial Public Class DSReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblShiftRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblShift As tblShiftDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AutoTimeTilLunch() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.AutoTimeTilLunchColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoTimeTilLunch' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.AutoTimeTilLunchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AutoLunchLen() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.AutoLunchLenColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoLunchLen' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.AutoLunchLenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnableMon() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.EnableMonColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableMon' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.EnableMonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnableTue() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.EnableTueColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableTue' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.EnableTueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnableWed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.EnableWedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableWed' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.EnableWedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnableThu() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.EnableThuColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableThu' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.EnableThuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnableFri() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.EnableFriColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableFri' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.EnableFriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnableSat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.EnableSatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableSat' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.EnableSatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnableSun() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.EnableSunColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableSun' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.EnableSunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BeginMon() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.BeginMonColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeginMon' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.BeginMonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BeginTue() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.BeginTueColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeginTue' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.BeginTueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BeginWed() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.BeginWedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeginWed' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.BeginWedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BeginThu() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.BeginThuColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeginThu' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.BeginThuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BeginFri() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.BeginFriColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeginFri' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.BeginFriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BeginSat() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.BeginSatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeginSat' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.BeginSatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BeginSun() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.BeginSunColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeginSun' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.BeginSunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EndMon() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.EndMonColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndMon' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.EndMonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EndTue() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.EndTueColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndTue' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.EndTueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EndWed() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.EndWedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndWed' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.EndWedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EndThu() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.EndThuColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndThu' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.EndThuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EndFri() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.EndFriColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndFri' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.EndFriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EndSat() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.EndSatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndSat' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.EndSatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EndSun() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.EndSunColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndSun' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.EndSunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LunchBeginMon() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.LunchBeginMonColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchBeginMon' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.LunchBeginMonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LunchBeginTue() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.LunchBeginTueColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchBeginTue' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.LunchBeginTueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LunchBeginWed() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.LunchBeginWedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchBeginWed' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.LunchBeginWedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LunchBeginThu() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.LunchBeginThuColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchBeginThu' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.LunchBeginThuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LunchBeginFri() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.LunchBeginFriColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchBeginFri' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.LunchBeginFriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LunchBeginSat() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.LunchBeginSatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchBeginSat' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.LunchBeginSatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LunchBeginSun() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.LunchBeginSunColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchBeginSun' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.LunchBeginSunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LunchEndMon() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.LunchEndMonColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchEndMon' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.LunchEndMonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LunchEndTue() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.LunchEndTueColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchEndTue' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.LunchEndTueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LunchEndWed() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.LunchEndWedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchEndWed' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.LunchEndWedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LunchEndThu() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.LunchEndThuColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchEndThu' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.LunchEndThuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LunchEndFri() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.LunchEndFriColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchEndFri' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.LunchEndFriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LunchEndSat() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.LunchEndSatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchEndSat' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.LunchEndSatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LunchEndSun() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.LunchEndSunColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchEndSun' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.LunchEndSunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DayBoundary() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.DayBoundaryColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DayBoundary' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.DayBoundaryColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
