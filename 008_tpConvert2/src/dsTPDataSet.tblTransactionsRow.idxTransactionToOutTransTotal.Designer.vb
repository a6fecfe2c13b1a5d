Option Strict Off
Option Explicit On

Partial Public Class dsTPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblCompanyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRoundingMinutesNull()
            Me(Me.tabletblCompany.RoundingMinutesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tabletblCompany.AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddressNull()
            Me(Me.tabletblCompany.AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSortPriorityNull() As Boolean
            Return Me.IsNull(Me.tabletblCompany.SortPriorityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSortPriorityNull()
            Me(Me.tabletblCompany.SortPriorityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeletedNull() As Boolean
            Return Me.IsNull(Me.tabletblCompany.DeletedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeletedNull()
            Me(Me.tabletblCompany.DeletedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblProfileRows() As tblProfileRow()
            If (Me.Table.ChildRelations("tblCompanytblProfile") Is Nothing) Then
                Return New tblProfileRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblCompanytblProfile")),tblProfileRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblTransactionsRows() As tblTransactionsRow()
            If (Me.Table.ChildRelations("tblCompanytblTransactions") Is Nothing) Then
                Return New tblTransactionsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblCompanytblTransactions")),tblTransactionsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblTransactionsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblTransactions As tblTransactionsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTransactions = CType(Me.Table,tblTransactionsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idxTransaction() As Double
            Get
                Return CType(Me(Me.tabletblTransactions.idxTransactionColumn),Double)
            End Get
            Set
                Me(Me.tabletblTransactions.idxTransactionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptrProfile() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.ptrProfileColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptrProfile' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.ptrProfileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.StatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.TransDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransDate' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.TransDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OnTimeStatus() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.OnTimeStatusColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnTimeStatus' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.OnTimeStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Snapped() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.SnappedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Snapped' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.SnappedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransType() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.TransTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransType' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.TransTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptrDepartment() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.ptrDepartmentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptrDepartment' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.ptrDepartmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptrShift() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.ptrShiftColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptrShift' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.ptrShiftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptrLocation() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.ptrLocationColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptrLocation' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.ptrLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptrCompany() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.ptrCompanyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptrCompany' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.ptrCompanyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransTotal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.TransTotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransTotal' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.TransTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WeekTotal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.WeekTotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeekTotal' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.WeekTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RunningTotal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.RunningTotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RunningTotal' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.RunningTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Deleted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.DeletedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Deleted' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.DeletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modified() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.ModifiedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modified' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.ModifiedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Inserted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.InsertedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inserted' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.InsertedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptrAccessUser() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.ptrAccessUserColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptrAccessUser' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.ptrAccessUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeAmount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.TimeAmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeAmount' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.TimeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Note' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StationName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.StationNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StationName' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.StationNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptrJob1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.ptrJob1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptrJob1' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.ptrJob1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DailyTotal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.DailyTotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DailyTotal' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.DailyTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inptrPrevTrans() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.inptrPrevTransColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inptrPrevTrans' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.inptrPrevTransColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inptrModified() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.inptrModifiedColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inptrModified' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.inptrModifiedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dollarAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.dollarAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dollarAmount' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.dollarAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CalcAsTransDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.CalcAsTransDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CalcAsTransDate' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.CalcAsTransDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AutoLunchValue() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.AutoLunchValueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoLunchValue' in table 'tblTransactions' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.AutoLunchValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NotCurrent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.NotCurrentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NotCurrent' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.NotCurrentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModifiedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.ModifiedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifiedDate' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.ModifiedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LeaveUnSnapped() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.LeaveUnSnappedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeaveUnSnapped' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.LeaveUnSnappedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OT1Total() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.OT1TotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT1Total' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.OT1TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OT2Total() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.OT2TotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT2Total' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.OT2TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OT3Total() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.OT3TotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT3Total' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.OT3TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegularTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.RegularTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegularTime' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.RegularTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegularTotal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.RegularTotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegularTotal' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.RegularTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OT1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.OT1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT1' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.OT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OT2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.OT2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT2' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.OT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OT3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.OT3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT3' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.OT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OnTimeAmount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.OnTimeAmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnTimeAmount' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.OnTimeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OutTransTotal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransactions.OutTransTotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OutTransTotal' in table 'tblTransactions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransactions.OutTransTotalColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
