Partial Public Class DSReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblTransactions3Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblTransactions3 As tblTransactions3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ptrCompany() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.ptrCompanyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptrCompany' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.ptrCompanyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransTotal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.TransTotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransTotal' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.TransTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DailyTotal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.DailyTotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DailyTotal' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.DailyTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WeekTotal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.WeekTotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeekTotal' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.WeekTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RunningTotal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.RunningTotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RunningTotal' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.RunningTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Deleted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.DeletedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Deleted' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.DeletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Modified() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.ModifiedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modified' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.ModifiedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Inserted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.InsertedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inserted' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.InsertedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ptrAccessUser() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.ptrAccessUserColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptrAccessUser' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.ptrAccessUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Note' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StationName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.StationNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StationName' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.StationNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ptrJob1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.ptrJob1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptrJob1' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.ptrJob1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property inptrPrevTrans() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.inptrPrevTransColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inptrPrevTrans' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.inptrPrevTransColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property inptrModified() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.inptrModifiedColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inptrModified' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.inptrModifiedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DollarAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.DollarAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DollarAmount' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.DollarAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NotCurrent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.NotCurrentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NotCurrent' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.NotCurrentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TimeAmount() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.TimeAmountColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeAmount' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.TimeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifiedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.ModifiedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifiedDate' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.ModifiedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LeaveUnSnapped() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.LeaveUnSnappedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeaveUnSnapped' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.LeaveUnSnappedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OT1Total() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.OT1TotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT1Total' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.OT1TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OT2Total() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.OT2TotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT2Total' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.OT2TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OT3Total() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.OT3TotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT3Total' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.OT3TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RegularTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.RegularTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegularTime' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.RegularTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NameLong() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.NameLongColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameLong' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.NameLongColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NameDisplay() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.NameDisplayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameDisplay' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.NameDisplayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RegularTotal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.RegularTotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegularTotal' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.RegularTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OT1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.OT1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT1' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.OT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OT2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.OT2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT2' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.OT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OT3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.OT3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT3' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.OT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ptrProfile() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.ptrProfileColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptrProfile' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.ptrProfileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NameCompany() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.NameCompanyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameCompany' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.NameCompanyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NameLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.NameLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameLocation' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.NameLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NameDepartment() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.NameDepartmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameDepartment' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.NameDepartmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NameShift() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.NameShiftColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameShift' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.NameShiftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CalcAsOUT() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.CalcAsOUTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CalcAsOUT' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.CalcAsOUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StatusOUT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.StatusOUTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatusOUT' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.StatusOUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransTypeOUT() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.TransTypeOUTColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransTypeOUT' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.TransTypeOUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransTotalOUT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions3.TransTotalOUTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransTotalOUT' in table 'tblTransactions3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions3.TransTotalOUTColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
