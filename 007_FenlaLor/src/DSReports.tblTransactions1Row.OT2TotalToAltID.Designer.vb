Partial Public Class DSReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblTransactions1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OT2Total() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.OT2TotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT2Total' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.OT2TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OT3Total() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.OT3TotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT3Total' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.OT3TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RegularTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.RegularTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegularTime' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.RegularTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OT1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.OT1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT1' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.OT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OT2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.OT2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT2' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.OT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OT3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.OT3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT3' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.OT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ignore() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.IgnoreColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ignore' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.IgnoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Approved() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.ApprovedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Approved' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.ApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApprovedBy() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.ApprovedByColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovedBy' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.ApprovedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SuppressLunch() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.SuppressLunchColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SuppressLunch' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.SuppressLunchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PR4Total() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.PR4TotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PR4Total' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.PR4TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PR5Total() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.PR5TotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PR5Total' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.PR5TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PR6Total() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.PR6TotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PR6Total' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.PR6TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PR4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.PR4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PR4' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.PR4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PR5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.PR5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PR5' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.PR5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PR6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.PR6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PR6' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.PR6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NameLong() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.NameLongColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameLong' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.NameLongColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NameDisplay() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.NameDisplayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameDisplay' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.NameDisplayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NameCompany() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.NameCompanyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameCompany' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.NameCompanyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NameLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.NameLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameLocation' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.NameLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NameDepartment() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.NameDepartmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameDepartment' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.NameDepartmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NameShift() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.NameShiftColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameShift' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.NameShiftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CalcAsOUT() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.CalcAsOUTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CalcAsOUT' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.CalcAsOUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StatusOUT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.StatusOUTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatusOUT' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.StatusOUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransTypeOUT() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.TransTypeOUTColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransTypeOUT' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.TransTypeOUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransTotalOUT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.TransTotalOUTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransTotalOUT' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.TransTotalOUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransDateOUT() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.TransDateOUTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransDateOUT' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.TransDateOUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StationNameOUT() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.StationNameOUTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StationNameOUT' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.StationNameOUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OnTimeAmountOUT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.OnTimeAmountOUTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnTimeAmountOUT' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.OnTimeAmountOUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OutTransTotalOUT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.OutTransTotalOUTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OutTransTotalOUT' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.OutTransTotalOUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.UserIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserID' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.UserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property iButton() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.iButtonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iButton' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.iButtonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Active' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.ActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.IDEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDEnable' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.IDEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AutoLunch() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.AutoLunchColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoLunch' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.AutoLunchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SnapToEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.SnapToEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SnapToEnable' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.SnapToEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OnTimeEnable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.OnTimeEnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnTimeEnable' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.OnTimeEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AltID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.AltIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltID' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.AltIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
