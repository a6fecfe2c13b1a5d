' Gives typed, column-by-column access to rows of two tables in the DSOriginal DataSet. Each row
' class reads and writes cells through DataRow's indexer, keyed by column objects from the row's
' typed table. The tblSystemRow constructor caches that table reference, and every property
' depends on that cached reference. Most getters convert the stored object to the property type
' and turn a failed cast on a DBNull cell into a StrongTypingException. Paired Is…Null and
' Set…Null methods let callers test for a null before reading and clear a cell, so the safe order
' is to check the Is…Null method first and only then read the property.
Option Strict Off
Option Explicit On

Imports System.CodeDom.Compiler


Partial Public Class DSOriginal
    Inherits DataSet

    Partial Public Class tblTransactionsRow
        Inherits DataRow

        ''' <summary>
        ''' Stores DBNull in the OnTimeAmount cell through the row's table reference. Convert.DBNull
        ''' is the same singleton as DBNull.Value, so afterwards IsNull on that column returns True
        ''' and a typed read of the cell no longer yields a number.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetOnTimeAmountNull()
            Me(Me.tabletblTransactions.OnTimeAmountColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests the current value of OutTransTotal for DBNull without converting it, so it never
        ''' throws on a null cell. Calling it before reading the value avoids the cast failure that
        ''' a DBNull cell would cause.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsOutTransTotalNull() As Boolean
            Return Me.IsNull(Me.tabletblTransactions.OutTransTotalColumn)
        End Function

        ''' <summary>
        ''' Clears OutTransTotal by writing DBNull, which marks the row Modified if it was
        ''' Unchanged. IsOutTransTotalNull then reports True until a real value is assigned again.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetOutTransTotalNull()
            Me(Me.tabletblTransactions.OutTransTotalColumn) = System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblSystemRow
        Inherits DataRow

        ''' <summary>
        ''' Typed view of the table that owns this row. It is set once in the constructor, and every
        ''' property and Is/Set…Null method uses it to look up its column object.
        ''' </summary>
        Private tabletblSystem As tblSystemDataTable

        ''' <summary>
        ''' Friend, and it takes a DataRowBuilder, which only a DataTable can supply. Rows are
        ''' therefore obtained from the table's own row factory, such as NewRow, rather than
        ''' constructed directly by callers.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Runs after the base constructor has attached the row to its table. The CType throws
            ' InvalidCastException if that table is not a tblSystemDataTable, so every later
            ' column lookup can rely on the typed table.
            Me.tabletblSystem = CType(Me.Table, tblSystemDataTable)
        End Sub

        ''' <summary>
        ''' Unlike the other properties, the getter has no Try block. A DBNull cell therefore
        ''' surfaces as a plain InvalidCastException rather than a StrongTypingException.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property idxSystem() As Double
            Get
                ' CType on an Object goes through VB's runtime conversion because Option Strict is
                ' Off. A boxed Double is unboxed directly, and other numeric types are widened to
                ' Double.
                Return CType(Me(Me.tabletblSystem.idxSystemColumn), Double)
            End Get
            Set(ByVal value As Double)
                ' The DataRow indexer validates the value against the column's type and raises
                ' ColumnChanging and ColumnChanged. It also moves an attached, unchanged row to
                ' the Modified state.
                Me(Me.tabletblSystem.idxSystemColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reading this property when the cell holds DBNull throws. Callers that can meet a missing
        ''' version should call IsDBVersionNull first, or SetDBVersionNull to clear it deliberately.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property DBVersion() As Double
            Get
                ' Only InvalidCastException is caught. Any other failure from the indexer, such as
                ' a row that has been deleted, propagates unchanged.
                Try
                    Return CType(Me(Me.tabletblSystem.DBVersionColumn), Double)
                Catch e As InvalidCastException
                    ' The original cast exception is kept as the inner exception, so the
                    ' conversion detail is still available when debugging.
                    Throw New StrongTypingException("The value for column 'DBVersion' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tabletblSystem.DBVersionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Under Option Strict Off, CType to Boolean also accepts numeric objects. For example, a
        ''' stored 1 or -1 reads as True and 0 reads as False; only DBNull, or a value that cannot
        ''' convert, ends in the catch.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Job1Enable() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblSystem.Job1EnableColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Job1Enable' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tabletblSystem.Job1EnableColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Guarded by IsUserDefined1EnableNull and SetUserDefined1EnableNull further down, which
        ''' read and write the same column object.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property UserDefined1Enable() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblSystem.UserDefined1EnableColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UserDefined1Enable' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tabletblSystem.UserDefined1EnableColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull cell is not the same as Nothing. Converting it to String fails and the getter
        ''' throws instead of returning Nothing, so test IsData1PromptTextNull before reading.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Data1PromptText() As String
            Get
                Try
                    Return CType(Me(Me.tabletblSystem.Data1PromptTextColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Data1PromptText' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblSystem.Data1PromptTextColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' If the stored object is not a Short, VB's conversion rounds to the nearest even number.
        ''' For example, 2.5 reads as 2 and 3.5 reads as 4, and values outside -32768 to 32767 raise
        ''' OverflowException, which the catch does not wrap.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Data1PromptLength() As Short
            Get
                Try
                    Return CType(Me(Me.tabletblSystem.Data1PromptLengthColumn), Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Data1PromptLength' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tabletblSystem.Data1PromptLengthColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same Short conversion and null rule as Data1PromptLength. Its null test is
        ''' IsUserIDLengthNull.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property UserIDLength() As Short
            Get
                Try
                    Return CType(Me(Me.tabletblSystem.UserIDLengthColumn), Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UserIDLength' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tabletblSystem.UserIDLengthColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Read as a 32-bit Integer. A DBNull cell throws a StrongTypingException like the other
        ''' getters, and any non-integral numeric object is rounded by VB's conversion.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property TimeBeforeAutoLunch() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblSystem.TimeBeforeAutoLunchColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TimeBeforeAutoLunch' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletblSystem.TimeBeforeAutoLunchColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' To test for null before reading, callers can pass StartDatePeriodColumn to the row's
        ''' IsNull, as the Is…Null methods below do for other columns. The getter itself only
        ''' unboxes the stored Date.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property StartDatePeriod() As Date
            Get
                Try
                    Return CType(Me(Me.tabletblSystem.StartDatePeriodColumn), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'StartDatePeriod' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tabletblSystem.StartDatePeriodColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Read and written independently of StartDatePeriod. Nothing in these accessors compares
        ''' the two dates, so any ordering between them is up to the callers.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property EndDatePeriod() As Date
            Get
                Try
                    Return CType(Me(Me.tabletblSystem.EndDatePeriodColumn), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EndDatePeriod' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tabletblSystem.EndDatePeriodColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Short value with the same conversion behaviour as Data1PromptLength.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property InBuffer() As Short
            Get
                Try
                    Return CType(Me(Me.tabletblSystem.InBufferColumn), Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'InBuffer' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tabletblSystem.InBufferColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Paired in shape with InBuffer. Each property reads and writes its own column, and
        ''' neither depends on the other's value.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property OutBuffer() As Short
            Get
                Try
                    Return CType(Me(Me.tabletblSystem.OutBufferColumn), Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'OutBuffer' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tabletblSystem.OutBufferColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returned exactly as stored, without trimming or validation. The setter writes whatever
        ''' string it is given.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property SerialNumber() As String
            Get
                Try
                    Return CType(Me(Me.tabletblSystem.SerialNumberColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SerialNumber' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblSystem.SerialNumberColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date is a value type, so a null cell cannot be represented as Nothing here. The only
        ''' null signal is the StrongTypingException from the getter.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property RegistrationDate() As Date
            Get
                Try
                    Return CType(Me(Me.tabletblSystem.RegistrationDateColumn), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'RegistrationDate' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tabletblSystem.RegistrationDateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The contact text properties from here through Phone share the same shape: a String cast
        ''' that throws a StrongTypingException on DBNull, and a setter that stores the value
        ''' without checks.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FirstName() As String
            Get
                Try
                    Return CType(Me(Me.tabletblSystem.FirstNameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FirstName' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblSystem.FirstNameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Independent of FirstName; the row does not combine the two names.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property LastName() As String
            Get
                Try
                    Return CType(Me(Me.tabletblSystem.LastNameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LastName' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblSystem.LastNameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Plain string column; a null cell throws on read.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Company() As String
            Get
                Try
                    Return CType(Me(Me.tabletblSystem.CompanyColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Company' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblSystem.CompanyColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Address1 and Address2 are separate cells, and either one may be null independently.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Address1() As String
            Get
                Try
                    Return CType(Me(Me.tabletblSystem.Address1Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Address1' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblSystem.Address1Column) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Address2() As String
            Get
                Try
                    Return CType(Me(Me.tabletblSystem.Address2Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Address2' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblSystem.Address2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' City, State, PostalCode and Country are each read with their own cast, so one null cell
        ''' throws only for its own property.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property City() As String
            Get
                Try
                    Return CType(Me(Me.tabletblSystem.CityColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'City' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblSystem.CityColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property State() As String
            Get
                Try
                    Return CType(Me(Me.tabletblSystem.StateColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'State' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblSystem.StateColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property PostalCode() As String
            Get
                Try
                    Return CType(Me(Me.tabletblSystem.PostalCodeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PostalCode' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblSystem.PostalCodeColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Country() As String
            Get
                Try
                    Return CType(Me(Me.tabletblSystem.CountryColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Country' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblSystem.CountryColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The stored string is returned without any format check.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Email() As String
            Get
                Try
                    Return CType(Me(Me.tabletblSystem.EmailColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Email' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblSystem.EmailColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Stored and returned as text, so formatting is kept as entered.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Phone() As String
            Get
                Try
                    Return CType(Me(Me.tabletblSystem.PhoneColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Phone' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblSystem.PhoneColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter unboxes the stored Date. The setter replaces it, and the row is marked
        ''' Modified when it was Unchanged.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property LastHolidayInsertion() As Date
            Get
                Try
                    Return CType(Me(Me.tabletblSystem.LastHolidayInsertionColumn), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LastHolidayInsertion' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tabletblSystem.LastHolidayInsertionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same Boolean conversion as Job1Enable, so numeric cells map nonzero to True.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property AMPM() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblSystem.AMPMColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AMPM' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tabletblSystem.AMPMColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag; a DBNull cell throws rather than reading as False.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ExtractedTimePeriod() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblSystem.ExtractedTimePeriodColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ExtractedTimePeriod' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tabletblSystem.ExtractedTimePeriodColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Changing this flag through the setter goes through the same indexer events as any other
        ''' column.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NeedsToBeCalculated() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblSystem.NeedsToBeCalculatedColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'NeedsToBeCalculated' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tabletblSystem.NeedsToBeCalculatedColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String column, returned exactly as stored.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property SupportRegistration() As String
            Get
                Try
                    Return CType(Me(Me.tabletblSystem.SupportRegistrationColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SupportRegistration' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblSystem.SupportRegistrationColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag read with the same Try/Catch wrapping as the other flags.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property SuppressVetroWizard() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblSystem.SuppressVetroWizardColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SuppressVetroWizard' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tabletblSystem.SuppressVetroWizardColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Like SuppressVetroWizard, a null cell throws a StrongTypingException instead of
        ''' defaulting to False.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property SuppressSalaryInsert() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblSystem.SuppressSalaryInsertColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SuppressSalaryInsert' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tabletblSystem.SuppressSalaryInsertColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Checks the current version of the DBVersion cell for DBNull without any cast, which
        ''' makes it the non-throwing way to decide whether the DBVersion getter can be called.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsDBVersionNull() As Boolean
            Return Me.IsNull(Me.tabletblSystem.DBVersionColumn)
        End Function

        ''' <summary>
        ''' After this call IsDBVersionNull returns True and the getter throws. The row's original
        ''' version keeps the previous value until AcceptChanges runs.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetDBVersionNull()
            Me(Me.tabletblSystem.DBVersionColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Non-throwing check to make before reading Job1Enable.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsJob1EnableNull() As Boolean
            Return Me.IsNull(Me.tabletblSystem.Job1EnableColumn)
        End Function

        ''' <summary>
        ''' Clears the flag to DBNull, which differs from setting it False: afterwards the
        ''' Job1Enable getter throws.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetJob1EnableNull()
            Me(Me.tabletblSystem.Job1EnableColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Uses the same column object as the UserDefined1Enable property, so both always refer to
        ''' one cell.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsUserDefined1EnableNull() As Boolean
            Return Me.IsNull(Me.tabletblSystem.UserDefined1EnableColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull, which is distinct from setting the flag to False.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetUserDefined1EnableNull()
            Me(Me.tabletblSystem.UserDefined1EnableColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Use this before reading Data1PromptText, since the getter throws on DBNull rather than
        ''' returning Nothing.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsData1PromptTextNull() As Boolean
            Return Me.IsNull(Me.tabletblSystem.Data1PromptTextColumn)
        End Function

        ''' <summary>
        ''' Afterwards Data1PromptText reads throw until a string is assigned again.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetData1PromptTextNull()
            Me(Me.tabletblSystem.Data1PromptTextColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks for DBNull only, so a stored 0 still reports False here.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsData1PromptLengthNull() As Boolean
            Return Me.IsNull(Me.tabletblSystem.Data1PromptLengthColumn)
        End Function

        ''' <summary>
        ''' Clears the cell to DBNull, which is distinct from storing 0.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetData1PromptLengthNull()
            Me(Me.tabletblSystem.Data1PromptLengthColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks UserIDLength for DBNull without converting it, so it does not throw.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsUserIDLengthNull() As Boolean
            Return Me.IsNull(Me.tabletblSystem.UserIDLengthColumn)
        End Function

        ''' <summary>
        ''' After this call IsUserIDLengthNull returns True and the UserIDLength getter throws.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetUserIDLengthNull()
            Me(Me.tabletblSystem.UserIDLengthColumn) = System.Convert.DBNull
        End Sub
    End Class

End Class
