Option Strict Off
Option Explicit On

Partial Public Class DSOriginal
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblShiftRow
        Inherits Global.System.Data.DataRow
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InEarlyEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.InEarlyEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InEarlyEnable' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.InEarlyEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InEarlyTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.InEarlyTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InEarlyTime' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.InEarlyTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InLateEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.InLateEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InLateEnable' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.InLateEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InLateTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.InLateTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InLateTime' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.InLateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OutEarlyEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.OutEarlyEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OutEarlyEnable' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.OutEarlyEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OutEarlyTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.OutEarlyTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OutEarlyTime' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.OutEarlyTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OutLateEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.OutLateEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OutLateEnable' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.OutLateEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OutLateTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.OutLateTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OutLateTime' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.OutLateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LunchInEarlyEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.LunchInEarlyEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchInEarlyEnable' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.LunchInEarlyEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LunchInEarlyTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.LunchInEarlyTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchInEarlyTime' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.LunchInEarlyTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LunchInLateEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.LunchInLateEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchInLateEnable' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.LunchInLateEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LunchInLateTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.LunchInLateTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchInLateTime' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.LunchInLateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LunchOutEarlyEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.LunchOutEarlyEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchOutEarlyEnable' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.LunchOutEarlyEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LunchOutEarlyTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.LunchOutEarlyTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchOutEarlyTime' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.LunchOutEarlyTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LunchOutLateEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.LunchOutLateEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchOutLateEnable' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.LunchOutLateEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LunchOutLateTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.LunchOutLateTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchOutLateTime' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.LunchOutLateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SortPriority() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.SortPriorityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SortPriority' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.SortPriorityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Deleted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.DeletedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Deleted' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.DeletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BreakTime() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.BreakTimeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BreakTime' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.BreakTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnableIgnore() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.EnableIgnoreColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableIgnore' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.EnableIgnoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExcessTime() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblShift.ExcessTimeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExcessTime' in table 'tblShift' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblShift.ExcessTimeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
