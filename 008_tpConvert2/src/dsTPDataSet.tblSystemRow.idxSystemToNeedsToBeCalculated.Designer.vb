Option Strict Off
Option Explicit On

Partial Public Class dsTPDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblOvertimeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayHours7Null()
            Me(Me.tabletblOvertime.OtherDayHours7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayComment7Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayComment7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayComment7Null()
            Me(Me.tabletblOvertime.OtherDayComment7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayDate8Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayDate8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayDate8Null()
            Me(Me.tabletblOvertime.OtherDayDate8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayRate8Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayRate8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayRate8Null()
            Me(Me.tabletblOvertime.OtherDayRate8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayHours8Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayHours8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayHours8Null()
            Me(Me.tabletblOvertime.OtherDayHours8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayComment8Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayComment8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayComment8Null()
            Me(Me.tabletblOvertime.OtherDayComment8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayDate9Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayDate9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayDate9Null()
            Me(Me.tabletblOvertime.OtherDayDate9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayRate9Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayRate9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayRate9Null()
            Me(Me.tabletblOvertime.OtherDayRate9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayHours9Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayHours9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayHours9Null()
            Me(Me.tabletblOvertime.OtherDayHours9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayComment9Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayComment9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayComment9Null()
            Me(Me.tabletblOvertime.OtherDayComment9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayDate10Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayDate10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayDate10Null()
            Me(Me.tabletblOvertime.OtherDayDate10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayRate10Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayRate10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayRate10Null()
            Me(Me.tabletblOvertime.OtherDayRate10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayHours10Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayHours10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayHours10Null()
            Me(Me.tabletblOvertime.OtherDayHours10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherDayComment10Null() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.OtherDayComment10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherDayComment10Null()
            Me(Me.tabletblOvertime.OtherDayComment10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSortPriorityNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.SortPriorityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSortPriorityNull()
            Me(Me.tabletblOvertime.SortPriorityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPayTypeRows() As tblPayTypeRow()
            If (Me.Table.ChildRelations("tblOvertimetblPayType1") Is Nothing) Then
                Return New tblPayTypeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblOvertimetblPayType1")),tblPayTypeRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblSystemRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblSystem As tblSystemDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSystem = CType(Me.Table,tblSystemDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idxSystem() As Double
            Get
                Return CType(Me(Me.tabletblSystem.idxSystemColumn),Double)
            End Get
            Set
                Me(Me.tabletblSystem.idxSystemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DBVersion() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.DBVersionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DBVersion' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.DBVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Job1Enable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.Job1EnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Job1Enable' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.Job1EnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserDefined1Enable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.UserDefined1EnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserDefined1Enable' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.UserDefined1EnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data1PromptText() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.Data1PromptTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Data1PromptText' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.Data1PromptTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data1PromptLength() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.Data1PromptLengthColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Data1PromptLength' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.Data1PromptLengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserIDLength() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.UserIDLengthColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserIDLength' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.UserIDLengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBeforeAutoLunch() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.TimeBeforeAutoLunchColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeBeforeAutoLunch' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.TimeBeforeAutoLunchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartDatePeriod() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.StartDatePeriodColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartDatePeriod' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.StartDatePeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndDatePeriod() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.EndDatePeriodColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndDatePeriod' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.EndDatePeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InBuffer() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.InBufferColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InBuffer' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.InBufferColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OutBuffer() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.OutBufferColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OutBuffer' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.OutBufferColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerialNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.SerialNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerialNumber' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.SerialNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegistrationDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.RegistrationDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegistrationDate' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.RegistrationDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstName' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.LastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastName' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Company() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.CompanyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Company' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.CompanyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.Address1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.Address2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.PostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalCode' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.PostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Country() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.CountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Country' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.CountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastHolidayInsertion() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.LastHolidayInsertionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastHolidayInsertion' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.LastHolidayInsertionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AMPM() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.AMPMColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMPM' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.AMPMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExtractedTimePeriod() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.ExtractedTimePeriodColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtractedTimePeriod' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.ExtractedTimePeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NeedsToBeCalculated() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.NeedsToBeCalculatedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NeedsToBeCalculated' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.NeedsToBeCalculatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDBVersionNull() As Boolean
            Return Me.IsNull(Me.tabletblSystem.DBVersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDBVersionNull()
            Me(Me.tabletblSystem.DBVersionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJob1EnableNull() As Boolean
            Return Me.IsNull(Me.tabletblSystem.Job1EnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJob1EnableNull()
            Me(Me.tabletblSystem.Job1EnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserDefined1EnableNull() As Boolean
            Return Me.IsNull(Me.tabletblSystem.UserDefined1EnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserDefined1EnableNull()
            Me(Me.tabletblSystem.UserDefined1EnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsData1PromptTextNull() As Boolean
            Return Me.IsNull(Me.tabletblSystem.Data1PromptTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetData1PromptTextNull()
            Me(Me.tabletblSystem.Data1PromptTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsData1PromptLengthNull() As Boolean
            Return Me.IsNull(Me.tabletblSystem.Data1PromptLengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetData1PromptLengthNull()
            Me(Me.tabletblSystem.Data1PromptLengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserIDLengthNull() As Boolean
            Return Me.IsNull(Me.tabletblSystem.UserIDLengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserIDLengthNull()
            Me(Me.tabletblSystem.UserIDLengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeBeforeAutoLunchNull() As Boolean
            Return Me.IsNull(Me.tabletblSystem.TimeBeforeAutoLunchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeBeforeAutoLunchNull()
            Me(Me.tabletblSystem.TimeBeforeAutoLunchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartDatePeriodNull() As Boolean
            Return Me.IsNull(Me.tabletblSystem.StartDatePeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartDatePeriodNull()
            Me(Me.tabletblSystem.StartDatePeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndDatePeriodNull() As Boolean
            Return Me.IsNull(Me.tabletblSystem.EndDatePeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndDatePeriodNull()
            Me(Me.tabletblSystem.EndDatePeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInBufferNull() As Boolean
            Return Me.IsNull(Me.tabletblSystem.InBufferColumn)
        End Function
        
    End Class
    
End Class
