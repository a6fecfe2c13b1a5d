Option Strict Off
Option Explicit On

Partial Public Class dsTPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblLocationRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameLocationNull() As Boolean
            Return Me.IsNull(Me.tabletblLocation.NameLocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameLocationNull()
            Me(Me.tabletblLocation.NameLocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSortPriorityNull() As Boolean
            Return Me.IsNull(Me.tabletblLocation.SortPriorityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSortPriorityNull()
            Me(Me.tabletblLocation.SortPriorityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeletedNull() As Boolean
            Return Me.IsNull(Me.tabletblLocation.DeletedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeletedNull()
            Me(Me.tabletblLocation.DeletedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblProfileRows() As tblProfileRow()
            If (Me.Table.ChildRelations("tblLocationtblProfile") Is Nothing) Then
                Return New tblProfileRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblLocationtblProfile")),tblProfileRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblTransactionsRows() As tblTransactionsRow()
            If (Me.Table.ChildRelations("tblLocationtblTransactions") Is Nothing) Then
                Return New tblTransactionsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblLocationtblTransactions")),tblTransactionsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblPayTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPayType As tblPayTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPayType = CType(Me.Table,tblPayTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idxPayType() As Double
            Get
                Return CType(Me(Me.tabletblPayType.idxPayTypeColumn),Double)
            End Get
            Set
                Me(Me.tabletblPayType.idxPayTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NamePayType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPayType.NamePayTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NamePayType' in table 'tblPayType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayType.NamePayTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OTQualify() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblPayType.OTQualifyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTQualify' in table 'tblPayType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayType.OTQualifyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptrOvertime() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblPayType.ptrOvertimeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptrOvertime' in table 'tblPayType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayType.ptrOvertimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SickQualify() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblPayType.SickQualifyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SickQualify' in table 'tblPayType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayType.SickQualifyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VacQualify() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblPayType.VacQualifyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VacQualify' in table 'tblPayType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayType.VacQualifyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HolQualify() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblPayType.HolQualifyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HolQualify' in table 'tblPayType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayType.HolQualifyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PTOQualify() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblPayType.PTOQualifyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTOQualify' in table 'tblPayType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayType.PTOQualifyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JuryQualify() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblPayType.JuryQualifyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JuryQualify' in table 'tblPayType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayType.JuryQualifyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BereavementQualify() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblPayType.BereavementQualifyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BereavementQualify' in table 'tblPayType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayType.BereavementQualifyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hourly() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblPayType.HourlyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hourly' in table 'tblPayType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayType.HourlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SalaryFixed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblPayType.SalaryFixedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalaryFixed' in table 'tblPayType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayType.SalaryFixedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SalaryHours() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblPayType.SalaryHoursColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalaryHours' in table 'tblPayType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayType.SalaryHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SortPriority() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPayType.SortPriorityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SortPriority' in table 'tblPayType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayType.SortPriorityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblOvertimeRow() As tblOvertimeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblOvertimetblPayType1")),tblOvertimeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblOvertimetblPayType1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNamePayTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblPayType.NamePayTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNamePayTypeNull()
            Me(Me.tabletblPayType.NamePayTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOTQualifyNull() As Boolean
            Return Me.IsNull(Me.tabletblPayType.OTQualifyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOTQualifyNull()
            Me(Me.tabletblPayType.OTQualifyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsptrOvertimeNull() As Boolean
            Return Me.IsNull(Me.tabletblPayType.ptrOvertimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetptrOvertimeNull()
            Me(Me.tabletblPayType.ptrOvertimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSickQualifyNull() As Boolean
            Return Me.IsNull(Me.tabletblPayType.SickQualifyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSickQualifyNull()
            Me(Me.tabletblPayType.SickQualifyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVacQualifyNull() As Boolean
            Return Me.IsNull(Me.tabletblPayType.VacQualifyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVacQualifyNull()
            Me(Me.tabletblPayType.VacQualifyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHolQualifyNull() As Boolean
            Return Me.IsNull(Me.tabletblPayType.HolQualifyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHolQualifyNull()
            Me(Me.tabletblPayType.HolQualifyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTOQualifyNull() As Boolean
            Return Me.IsNull(Me.tabletblPayType.PTOQualifyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTOQualifyNull()
            Me(Me.tabletblPayType.PTOQualifyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJuryQualifyNull() As Boolean
            Return Me.IsNull(Me.tabletblPayType.JuryQualifyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJuryQualifyNull()
            Me(Me.tabletblPayType.JuryQualifyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBereavementQualifyNull() As Boolean
            Return Me.IsNull(Me.tabletblPayType.BereavementQualifyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBereavementQualifyNull()
            Me(Me.tabletblPayType.BereavementQualifyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHourlyNull() As Boolean
            Return Me.IsNull(Me.tabletblPayType.HourlyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHourlyNull()
            Me(Me.tabletblPayType.HourlyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalaryFixedNull() As Boolean
            Return Me.IsNull(Me.tabletblPayType.SalaryFixedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalaryFixedNull()
            Me(Me.tabletblPayType.SalaryFixedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalaryHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblPayType.SalaryHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalaryHoursNull()
            Me(Me.tabletblPayType.SalaryHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSortPriorityNull() As Boolean
            Return Me.IsNull(Me.tabletblPayType.SortPriorityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSortPriorityNull()
            Me(Me.tabletblPayType.SortPriorityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblProfileRows() As tblProfileRow()
            If (Me.Table.ChildRelations("tblPayTypetblProfile") Is Nothing) Then
                Return New tblProfileRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblPayTypetblProfile")),tblProfileRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblPersonRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPerson As tblPersonDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPerson = CType(Me.Table,tblPersonDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idxPerson() As Double
            Get
                Return CType(Me(Me.tabletblPerson.idxPersonColumn),Double)
            End Get
            Set
                Me(Me.tabletblPerson.idxPersonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NameLast() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPerson.NameLastColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameLast' in table 'tblPerson' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPerson.NameLastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NameFirst() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPerson.NameFirstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameFirst' in table 'tblPerson' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPerson.NameFirstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NameMiddle() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPerson.NameMiddleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameMiddle' in table 'tblPerson' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPerson.NameMiddleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NameLong() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPerson.NameLongColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameLong' in table 'tblPerson' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPerson.NameLongColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSN() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPerson.SSNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSN' in table 'tblPerson' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPerson.SSNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateBirth() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblPerson.DateBirthColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateBirth' in table 'tblPerson' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPerson.DateBirthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPerson.PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone' in table 'tblPerson' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPerson.PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPerson.AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address' in table 'tblPerson' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPerson.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Deleted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblPerson.DeletedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Deleted' in table 'tblPerson' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPerson.DeletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameLastNull() As Boolean
            Return Me.IsNull(Me.tabletblPerson.NameLastColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameLastNull()
            Me(Me.tabletblPerson.NameLastColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameFirstNull() As Boolean
            Return Me.IsNull(Me.tabletblPerson.NameFirstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameFirstNull()
            Me(Me.tabletblPerson.NameFirstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameMiddleNull() As Boolean
            Return Me.IsNull(Me.tabletblPerson.NameMiddleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameMiddleNull()
            Me(Me.tabletblPerson.NameMiddleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameLongNull() As Boolean
            Return Me.IsNull(Me.tabletblPerson.NameLongColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameLongNull()
            Me(Me.tabletblPerson.NameLongColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSNNull() As Boolean
            Return Me.IsNull(Me.tabletblPerson.SSNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSNNull()
            Me(Me.tabletblPerson.SSNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateBirthNull() As Boolean
            Return Me.IsNull(Me.tabletblPerson.DateBirthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateBirthNull()
            Me(Me.tabletblPerson.DateBirthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblPerson.PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhoneNull()
            Me(Me.tabletblPerson.PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tabletblPerson.AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddressNull()
            Me(Me.tabletblPerson.AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeletedNull() As Boolean
            Return Me.IsNull(Me.tabletblPerson.DeletedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeletedNull()
            Me(Me.tabletblPerson.DeletedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblProfileRows() As tblProfileRow()
            If (Me.Table.ChildRelations("tblPersontblProfile") Is Nothing) Then
                Return New tblProfileRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblPersontblProfile")),tblProfileRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblProfileRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblProfile As tblProfileDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblProfile = CType(Me.Table,tblProfileDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idxProfile() As Double
            Get
                Return CType(Me(Me.tabletblProfile.idxProfileColumn),Double)
            End Get
            Set
                Me(Me.tabletblProfile.idxProfileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptrPerson() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblProfile.ptrPersonColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptrPerson' in table 'tblProfile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProfile.ptrPersonColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
