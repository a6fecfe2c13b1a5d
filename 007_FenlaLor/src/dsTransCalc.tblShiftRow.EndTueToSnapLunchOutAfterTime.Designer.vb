Option Strict Off
Option Explicit On

Partial Public Class dsTransCalc
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblShiftRow
        Inherits Global.System.Data.DataRow
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SnapInBeforeEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.SnapInBeforeEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SnapInBeforeEnable' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.SnapInBeforeEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SnapInBeforeTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.SnapInBeforeTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SnapInBeforeTime' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.SnapInBeforeTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SnapInAfterEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.SnapInAfterEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SnapInAfterEnable' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.SnapInAfterEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SnapInAfterTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.SnapInAfterTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SnapInAfterTime' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.SnapInAfterTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SnapOutBeforeEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.SnapOutBeforeEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SnapOutBeforeEnable' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.SnapOutBeforeEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SnapOutBeforeTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.SnapOutBeforeTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SnapOutBeforeTime' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.SnapOutBeforeTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SnapOutAfterEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.SnapOutAfterEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SnapOutAfterEnable' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.SnapOutAfterEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SnapOutAfterTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.SnapOutAfterTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SnapOutAfterTime' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.SnapOutAfterTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SnapLunchInBeforeEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.SnapLunchInBeforeEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SnapLunchInBeforeEnable' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.SnapLunchInBeforeEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SnapLunchInBeforeTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.SnapLunchInBeforeTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SnapLunchInBeforeTime' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.SnapLunchInBeforeTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SnapLunchInAfterEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.SnapLunchInAfterEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SnapLunchInAfterEnable' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.SnapLunchInAfterEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SnapLunchInAfterTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.SnapLunchInAfterTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SnapLunchInAfterTime' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.SnapLunchInAfterTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SnapLunchOutBeforeEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.SnapLunchOutBeforeEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SnapLunchOutBeforeEnable' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.SnapLunchOutBeforeEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SnapLunchOutBeforeTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.SnapLunchOutBeforeTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SnapLunchOutBeforeTime' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.SnapLunchOutBeforeTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SnapLunchOutAfterEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.SnapLunchOutAfterEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SnapLunchOutAfterEnable' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.SnapLunchOutAfterEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SnapLunchOutAfterTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.SnapLunchOutAfterTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SnapLunchOutAfterTime' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.SnapLunchOutAfterTimeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
