Partial Public Class DSReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblSystemRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblSystem As tblSystemDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSupportRegistrationNull() As Boolean
            Return Me.IsNull(Me.tabletblSystem.SupportRegistrationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSupportRegistrationNull()
            Me(Me.tabletblSystem.SupportRegistrationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSuppressVetroWizardNull() As Boolean
            Return Me.IsNull(Me.tabletblSystem.SuppressVetroWizardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSuppressVetroWizardNull()
            Me(Me.tabletblSystem.SuppressVetroWizardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSuppressSalaryInsertNull() As Boolean
            Return Me.IsNull(Me.tabletblSystem.SuppressSalaryInsertColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSuppressSalaryInsertNull()
            Me(Me.tabletblSystem.SuppressSalaryInsertColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblTransactions1Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblTransactions1 As tblTransactions1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTransactions1 = CType(Me.Table,tblTransactions1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idxTransaction() As Double
            Get
                Return CType(Me(Me.tabletblTransactions1.idxTransactionColumn),Double)
            End Get
            Set
                Me(Me.tabletblTransactions1.idxTransactionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ptrProfile() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.ptrProfileColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptrProfile' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.ptrProfileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.StatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.TransDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransDate' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.TransDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CalcAsTransDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.CalcAsTransDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CalcAsTransDate' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.CalcAsTransDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OnTimeStatus() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.OnTimeStatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnTimeStatus' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.OnTimeStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OnTimeAmount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.OnTimeAmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnTimeAmount' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.OnTimeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Snapped() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.SnappedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Snapped' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.SnappedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransType() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.TransTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransType' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.TransTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AutoLunchValue() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.AutoLunchValueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoLunchValue' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.AutoLunchValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ptrDepartment() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.ptrDepartmentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptrDepartment' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.ptrDepartmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ptrShift() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.ptrShiftColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptrShift' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.ptrShiftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ptrLocation() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.ptrLocationColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptrLocation' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.ptrLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ptrCompany() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.ptrCompanyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptrCompany' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.ptrCompanyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransTotal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.TransTotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransTotal' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.TransTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OutTransTotal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.OutTransTotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OutTransTotal' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.OutTransTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DailyTotal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.DailyTotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DailyTotal' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.DailyTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WeekTotal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.WeekTotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeekTotal' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.WeekTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RunningTotal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.RunningTotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RunningTotal' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.RunningTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Deleted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.DeletedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Deleted' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.DeletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Modified() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.ModifiedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modified' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.ModifiedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Inserted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.InsertedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inserted' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.InsertedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ptrAccessUser() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.ptrAccessUserColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptrAccessUser' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.ptrAccessUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Note' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StationName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.StationNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StationName' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.StationNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ptrJob1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.ptrJob1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptrJob1' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.ptrJob1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property inptrPrevTrans() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.inptrPrevTransColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inptrPrevTrans' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.inptrPrevTransColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property inptrModified() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.inptrModifiedColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inptrModified' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.inptrModifiedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DollarAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.DollarAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DollarAmount' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.DollarAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NotCurrent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.NotCurrentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NotCurrent' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.NotCurrentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimeAmount() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.TimeAmountColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeAmount' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.TimeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifiedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.ModifiedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifiedDate' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.ModifiedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LeaveUnSnapped() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.LeaveUnSnappedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeaveUnSnapped' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.LeaveUnSnappedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RegularTotal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.RegularTotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegularTotal' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.RegularTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OT1Total() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions1.OT1TotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT1Total' in table 'tblTransactions1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions1.OT1TotalColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
