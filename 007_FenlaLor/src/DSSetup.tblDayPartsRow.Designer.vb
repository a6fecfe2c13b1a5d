Option Strict Off
Option Explicit On

Partial Public Class DSSetup
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblDayPartsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblDayParts As tblDayPartsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Start1Hol() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblDayParts.Start1HolColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Start1Hol' in table 'tblDayParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDayParts.Start1HolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property End1Mon() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblDayParts.End1MonColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'End1Mon' in table 'tblDayParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDayParts.End1MonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property End1Tue() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblDayParts.End1TueColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'End1Tue' in table 'tblDayParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDayParts.End1TueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property End1Wed() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblDayParts.End1WedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'End1Wed' in table 'tblDayParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDayParts.End1WedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property End1Thu() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblDayParts.End1ThuColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'End1Thu' in table 'tblDayParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDayParts.End1ThuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property End1Fri() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblDayParts.End1FriColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'End1Fri' in table 'tblDayParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDayParts.End1FriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property End1Sat() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblDayParts.End1SatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'End1Sat' in table 'tblDayParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDayParts.End1SatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property End1Sun() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblDayParts.End1SunColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'End1Sun' in table 'tblDayParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDayParts.End1SunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property End1Hol() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblDayParts.End1HolColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'End1Hol' in table 'tblDayParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDayParts.End1HolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Enable2Mon() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblDayParts.Enable2MonColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enable2Mon' in table 'tblDayParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDayParts.Enable2MonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Enable2Tue() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblDayParts.Enable2TueColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enable2Tue' in table 'tblDayParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDayParts.Enable2TueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Enable2Wed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblDayParts.Enable2WedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enable2Wed' in table 'tblDayParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDayParts.Enable2WedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Enable2Thu() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblDayParts.Enable2ThuColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enable2Thu' in table 'tblDayParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDayParts.Enable2ThuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Enable2Fri() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblDayParts.Enable2FriColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enable2Fri' in table 'tblDayParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDayParts.Enable2FriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Enable2Sat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblDayParts.Enable2SatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enable2Sat' in table 'tblDayParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDayParts.Enable2SatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Enable2Sun() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblDayParts.Enable2SunColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enable2Sun' in table 'tblDayParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDayParts.Enable2SunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Enable2Hol() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblDayParts.Enable2HolColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enable2Hol' in table 'tblDayParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDayParts.Enable2HolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Start2Mon() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblDayParts.Start2MonColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Start2Mon' in table 'tblDayParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDayParts.Start2MonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Start2Tue() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblDayParts.Start2TueColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Start2Tue' in table 'tblDayParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDayParts.Start2TueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Start2Wed() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblDayParts.Start2WedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Start2Wed' in table 'tblDayParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDayParts.Start2WedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Start2Thu() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblDayParts.Start2ThuColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Start2Thu' in table 'tblDayParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDayParts.Start2ThuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Start2Fri() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblDayParts.Start2FriColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Start2Fri' in table 'tblDayParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDayParts.Start2FriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Start2Sat() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblDayParts.Start2SatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Start2Sat' in table 'tblDayParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDayParts.Start2SatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Start2Sun() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblDayParts.Start2SunColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Start2Sun' in table 'tblDayParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDayParts.Start2SunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Start2Hol() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblDayParts.Start2HolColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Start2Hol' in table 'tblDayParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDayParts.Start2HolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property End2Mon() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblDayParts.End2MonColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'End2Mon' in table 'tblDayParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDayParts.End2MonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property End2Tue() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblDayParts.End2TueColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'End2Tue' in table 'tblDayParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDayParts.End2TueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property End2Wed() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblDayParts.End2WedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'End2Wed' in table 'tblDayParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDayParts.End2WedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property End2Thu() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblDayParts.End2ThuColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'End2Thu' in table 'tblDayParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDayParts.End2ThuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property End2Fri() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblDayParts.End2FriColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'End2Fri' in table 'tblDayParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDayParts.End2FriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property End2Sat() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblDayParts.End2SatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'End2Sat' in table 'tblDayParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDayParts.End2SatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property End2Sun() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblDayParts.End2SunColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'End2Sun' in table 'tblDayParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDayParts.End2SunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property End2Hol() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblDayParts.End2HolColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'End2Hol' in table 'tblDayParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDayParts.End2HolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPayrateIndexNull() As Boolean
            Return Me.IsNull(Me.tabletblDayParts.PayrateIndexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPayrateIndexNull()
            Me(Me.tabletblDayParts.PayrateIndexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPayrateNameNull() As Boolean
            Return Me.IsNull(Me.tabletblDayParts.PayrateNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPayrateNameNull()
            Me(Me.tabletblDayParts.PayrateNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPayRateMultNull() As Boolean
            Return Me.IsNull(Me.tabletblDayParts.PayRateMultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPayRateMultNull()
            Me(Me.tabletblDayParts.PayRateMultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPayRateAdditionNull() As Boolean
            Return Me.IsNull(Me.tabletblDayParts.PayRateAdditionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPayRateAdditionNull()
            Me(Me.tabletblDayParts.PayRateAdditionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEnable1MonNull() As Boolean
            Return Me.IsNull(Me.tabletblDayParts.Enable1MonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEnable1MonNull()
            Me(Me.tabletblDayParts.Enable1MonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEnable1TueNull() As Boolean
            Return Me.IsNull(Me.tabletblDayParts.Enable1TueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEnable1TueNull()
            Me(Me.tabletblDayParts.Enable1TueColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
