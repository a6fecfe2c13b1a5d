Option Strict Off
Option Explicit On

Partial Public Class dsTransCalc
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblProfileRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SnapOutBeforeEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.SnapOutBeforeEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SnapOutBeforeEnable' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.SnapOutBeforeEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SnapOutBeforeTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.SnapOutBeforeTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SnapOutBeforeTime' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.SnapOutBeforeTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SnapOutAfterEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.SnapOutAfterEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SnapOutAfterEnable' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.SnapOutAfterEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SnapOutAfterTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.SnapOutAfterTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SnapOutAfterTime' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.SnapOutAfterTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SnapLunchInBeforeEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.SnapLunchInBeforeEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SnapLunchInBeforeEnable' in table 'tblProfile' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.SnapLunchInBeforeEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SnapLunchInBeforeTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.SnapLunchInBeforeTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SnapLunchInBeforeTime' in table 'tblProfile' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.SnapLunchInBeforeTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SnapLunchInAfterEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.SnapLunchInAfterEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SnapLunchInAfterEnable' in table 'tblProfile' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.SnapLunchInAfterEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SnapLunchInAfterTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.SnapLunchInAfterTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SnapLunchInAfterTime' in table 'tblProfile' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.SnapLunchInAfterTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SnapLunchOutBeforeEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.SnapLunchOutBeforeEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SnapLunchOutBeforeEnable' in table 'tblProfile' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.SnapLunchOutBeforeEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SnapLunchOutBeforeTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.SnapLunchOutBeforeTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SnapLunchOutBeforeTime' in table 'tblProfile' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.SnapLunchOutBeforeTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SnapLunchOutAfterEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.SnapLunchOutAfterEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SnapLunchOutAfterEnable' in table 'tblProfile' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.SnapLunchOutAfterEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SnapLunchOutAfterTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.SnapLunchOutAfterTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SnapLunchOutAfterTime' in table 'tblProfile' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.SnapLunchOutAfterTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InEarlyEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.InEarlyEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InEarlyEnable' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.InEarlyEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InEarlyTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.InEarlyTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InEarlyTime' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.InEarlyTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InLateEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.InLateEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InLateEnable' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.InLateEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InLateTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.InLateTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InLateTime' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.InLateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OutEarlyEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.OutEarlyEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OutEarlyEnable' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.OutEarlyEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OutEarlyTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.OutEarlyTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OutEarlyTime' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.OutEarlyTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OutLateEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.OutLateEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OutLateEnable' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.OutLateEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OutLateTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.OutLateTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OutLateTime' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.OutLateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LunchInEarlyEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.LunchInEarlyEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchInEarlyEnable' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.LunchInEarlyEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LunchInEarlyTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.LunchInEarlyTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchInEarlyTime' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.LunchInEarlyTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LunchInLateEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.LunchInLateEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchInLateEnable' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.LunchInLateEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LunchInLateTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.LunchInLateTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchInLateTime' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.LunchInLateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LunchOutEarlyEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.LunchOutEarlyEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchOutEarlyEnable' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.LunchOutEarlyEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LunchOutEarlyTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.LunchOutEarlyTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchOutEarlyTime' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.LunchOutEarlyTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LunchOutLateEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.LunchOutLateEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchOutLateEnable' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.LunchOutLateEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LunchOutLateTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.LunchOutLateTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchOutLateTime' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.LunchOutLateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Expr2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.Expr2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr2' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.Expr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ptrOvertime() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.ptrOvertimeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptrOvertime' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.ptrOvertimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NameDisplay() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.NameDisplayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameDisplay' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.NameDisplayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsptrPersonNull() As Boolean
            Return Me.IsNull(Me.tabletblProfile.ptrPersonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetptrPersonNull()
            Me(Me.tabletblProfile.ptrPersonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUserIDNull() As Boolean
            Return Me.IsNull(Me.tabletblProfile.UserIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUserIDNull()
            Me(Me.tabletblProfile.UserIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsiButtonNull() As Boolean
            Return Me.IsNull(Me.tabletblProfile.iButtonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetiButtonNull()
            Me(Me.tabletblProfile.iButtonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsiButtonFamilyNull() As Boolean
            Return Me.IsNull(Me.tabletblProfile.iButtonFamilyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetiButtonFamilyNull()
            Me(Me.tabletblProfile.iButtonFamilyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsiButtonCSNull() As Boolean
            Return Me.IsNull(Me.tabletblProfile.iButtonCSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetiButtonCSNull()
            Me(Me.tabletblProfile.iButtonCSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsiButtonColorNull() As Boolean
            Return Me.IsNull(Me.tabletblProfile.iButtonColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetiButtonColorNull()
            Me(Me.tabletblProfile.iButtonColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsActiveNull() As Boolean
            Return Me.IsNull(Me.tabletblProfile.ActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetActiveNull()
            Me(Me.tabletblProfile.ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
