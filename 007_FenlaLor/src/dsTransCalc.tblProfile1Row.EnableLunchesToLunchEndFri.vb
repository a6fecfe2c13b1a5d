Imports FenlaLor.dsTransCalc
Imports FenlaLor.dsTransCalcTableAdapters
Imports System.Data.SqlClient
Imports System.Data
Partial Public Class dsTransCalc
    Inherits Global.System.Data.DataSet

    Partial Public Class tblProfile1Row
        Inherits Global.System.Data.DataRow

#Region " Vars "
#End Region

        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors when Just My Code is
        ''' on, so a breakpoint inside one may not stop there. The same attributes appear on every
        ''' property below.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EnableLunches() As Boolean
            Get
                ' For example, if EnableLunches holds DBNull this getter throws instead of
                ' returning False, so a missing flag is never silently read as off.
                Try
                    ' CType on DBNull.Value throws InvalidCastException, and the Catch below
                    ' relies on that. A Boolean cannot carry a missing value, so a null column can
                    ' only show up as an exception. Check the row's IsNull for this column first
                    ' when DBNull is an expected state.
                    Return CType(Me(Me.tabletblProfile1.EnableLunchesColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException becomes a StrongTypingException, and the original
                    ' is kept as the inner exception. Any other failure from the row indexer
                    ' passes through unchanged, such as reading a deleted row. The message names
                    ' DBNull, but any stored value that CType cannot turn into a Boolean ends up
                    ' here as well.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableLunches' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Boolean)
                ' Writing through the row indexer uses normal DataRow handling. Column-changing
                ' events fire, and a row that was Unchanged becomes Modified. A ReadOnly column or
                ' a deleted row makes the write throw. Because value is a non-nullable Boolean,
                ' this setter can never store DBNull, so clearing the column has to go through the
                ' indexer directly.
                Me(Me.tabletblProfile1.EnableLunchesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' EnableAuto reads and writes a single Boolean column of this row, reached through the
        ''' column object held by tabletblProfile1 rather than a column-name string. While an edit
        ''' opened with BeginEdit is still pending, the getter returns the proposed value, so a
        ''' caller sees its own unsaved change.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EnableAuto() As Boolean
            Get
                ' CType from Object goes through the Visual Basic runtime conversion, so a stored
                ' number would also convert, with 0 read as False and any other number, such as 5,
                ' read as True. If the column is typed Boolean it holds only True, False or
                ' DBNull.
                Try
                    ' EnableAuto and EnableLunches are separate columns, and nothing in this class
                    ' ties one to the other or to the Auto values. Any combination of flags can be
                    ' stored.
                    Return CType(Me(Me.tabletblProfile1.EnableAutoColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    ' StrongTypingException derives from DataException, so a handler for
                    ' DataException catches this failure. A handler for InvalidCastException does
                    ' not, because that exception travels only as InnerException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableAuto' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Boolean)
                ' Assigning False writes False, not DBNull. A Boolean variable never assigned in
                ' the caller also holds False, so passing it records an explicit off rather than
                ' leaving the column empty.
                Me(Me.tabletblProfile1.EnableAutoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' AutoShiftLen holds a Date, so any length has to be taken from its TimeOfDay. For
        ''' example, a stored time of 08:30 gives a TimeOfDay whose TotalHours is 8.5, whatever the
        ''' date part holds.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AutoShiftLen() As Date
            Get
                ' A row made with NewRow starts each column at its DefaultValue, which is DBNull
                ' unless the column defines another default, so reading this before the first
                ' assignment throws.
                Try
                    ' AutoShiftLen is typed Date even though the name reads as a length. CType
                    ' only succeeds when the stored value converts to Date, so this property type
                    ' has to match the column's DataType, and both must change together.
                    Return CType(Me(Me.tabletblProfile1.AutoShiftLenColumn), Date)
                Catch e As Global.System.InvalidCastException
                    ' The new exception's stack trace starts in this getter, while InnerException
                    ' keeps the conversion failure with its own trace and a message naming the
                    ' type actually found.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoShiftLen' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                ' A Date carries a calendar date as well as a time of day, and the whole value is
                ' stored. Two values with the same time but different date parts are not equal.
                Me(Me.tabletblProfile1.AutoShiftLenColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' AutoTimeTilLunch is a separate Date column. These accessors never relate it to
        ''' AutoShiftLen or AutoLunchLen, so any sum, bound or consistency check across the three
        ''' belongs to the caller.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AutoTimeTilLunch() As Date
            Get
                ' Each call reads and converts the column again with no cached copy, so a value
                ' written through the setter is returned by the very next read.
                Try
                    ' Same Date storage and the same DBNull rule as AutoShiftLen. A row that
                    ' leaves any automatic-lunch value unset throws here even when the automatic
                    ' flags are off.
                    Return CType(Me(Me.tabletblProfile1.AutoTimeTilLunchColumn), Date)
                Catch e As Global.System.InvalidCastException
                    ' A failure here stops only this read; the other columns of the same row stay
                    ' readable through their own getters.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoTimeTilLunch' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                ' Passing Nothing for a Date supplies the minimum DateTime value, so this setter
                ' stores that value and the column is not cleared.
                Me(Me.tabletblProfile1.AutoTimeTilLunchColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' AutoLunchLen is also a Date. If its TimeOfDay is added to another time, a length of
        ''' 00:45 added to 12:00 gives 12:45, and the date part of this value takes no part in that
        ''' sum.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AutoLunchLen() As Date
            Get
                ' Date is a structure, so the getter hands back a copy. Changing the returned
                ' value leaves the row alone until it is assigned back through the setter.
                Try
                    ' Same rule as the other automatic values: this getter never returns a default
                    ' for a missing value.
                    Return CType(Me(Me.tabletblProfile1.AutoLunchLenColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoLunchLen' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                ' A ColumnChanging handler on the table can replace the proposed value, so the
                ' value read back after this write may differ from the one passed in.
                Me(Me.tabletblProfile1.AutoLunchLenColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' EnableMon is the first of seven Boolean day flags running Monday to Sunday. DayOfWeek
        ''' numbers Sunday 0 and Monday 1, so turning a date's DayOfWeek into one of these
        ''' properties needs a per-day choice, such as a Select Case, in the calling code.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EnableMon() As Boolean
            Get
                Try
                    ' The seven weekday flags are independent columns. Nothing here links a flag
                    ' to that day's Begin, End or Lunch times, so a disabled day can still hold
                    ' times, and reading those times still needs non-DBNull values.
                    Return CType(Me(Me.tabletblProfile1.EnableMonColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableMon' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Boolean)
                ' On a row that is still Detached, this write is kept on the row and its RowState
                ' stays Detached. Only a row already in a table moves from Unchanged to Modified.
                Me(Me.tabletblProfile1.EnableMonColumn) = value
            End Set
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EnableTue() As Boolean
            Get
                Try
                    ' The row indexer takes no lock, and DataSet objects are safe only for
                    ' concurrent reads. Reading here while another thread writes the same row
                    ' needs a lock shared by both callers.
                    Return CType(Me(Me.tabletblProfile1.EnableTueColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableTue' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Boolean)
                ' Inside a BeginEdit block this write stays proposed. EndEdit commits it to the
                ' current version, and CancelEdit throws it away, leaving the earlier flag in
                ' place.
                Me(Me.tabletblProfile1.EnableTueColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The column object is fetched from tabletblProfile1 on every call, not cached in the row,
        ''' so the getter and setter always address whatever EnableWedColumn returns at that moment.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EnableWed() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblProfile1.EnableWedColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableWed' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tabletblProfile1.EnableWedColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The two attributes on EnableThu are listed in the opposite order to some other
        ''' properties. Attribute order carries no meaning, so both forms behave alike.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property EnableThu() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblProfile1.EnableThuColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableThu' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Boolean)
                ' The write goes through the same indexer as every setter, so any constraint the
                ' table places on this column is checked on this assignment when no edit is open,
                ' and a violation throws here.
                Me(Me.tabletblProfile1.EnableThuColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' As DayOfWeek values, Thursday is 4 and Friday 5, while Sunday is 0 and comes first,
        ''' unlike the Monday-first order of these properties. A loop from 0 to 6 meets EnableSun
        ''' before EnableMon.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property EnableFri() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblProfile1.EnableFriColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableFri' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tabletblProfile1.EnableFriColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' EnableSat is read and stored exactly like the weekday flags. Nothing in these accessors
        ''' treats a weekend day differently.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EnableSat() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblProfile1.EnableSatColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableSat' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tabletblProfile1.EnableSatColumn) = value
            End Set
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EnableSun() As Boolean
            Get
                Try
                    ' DayOfWeek puts Saturday at 6 and Sunday at 0, so stepping from Saturday to
                    ' the next day needs (6 + 1) Mod 7, which gives 0, to land on this flag.
                    Return CType(Me(Me.tabletblProfile1.EnableSunColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableSun' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tabletblProfile1.EnableSunColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' BeginMon is the first of seven Date columns for each day's start. EndMon minus BeginMon
        ''' gives a TimeSpan: 17:00 minus 08:00 on the same date gives 9 hours, and a Begin later
        ''' than End gives a negative span.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BeginMon() As Date
            Get
                Try
                    ' Begin and End are separate Date columns with no ordering check in this
                    ' class. Each setter stores its value as given, so a BeginMon later than
                    ' EndMon is accepted.
                    Return CType(Me(Me.tabletblProfile1.BeginMonColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeginMon' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                ' The stored Date keeps its date part, so comparing BeginMon with EndMon directly
                ' takes the date into account. For example, 08:00 on one day is later than 17:00
                ' on the day before, even though 08:00 is the earlier time of day.
                Me(Me.tabletblProfile1.BeginMonColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Each day's Begin is its own column, so writing BeginTue never changes BeginMon or any
        ''' other day.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BeginTue() As Date
            Get
                Try
                    ' Comparing the TimeOfDay of this value with that of EndTue ignores the date
                    ' part, so 08:00 then counts as earlier than 17:00 whatever dates the two
                    ' values carry.
                    Return CType(Me(Me.tabletblProfile1.BeginTueColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeginTue' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tabletblProfile1.BeginTueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BeginWed() As Date
            Get
                Try
                    Return CType(Me(Me.tabletblProfile1.BeginWedColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeginWed' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                ' DateTime comparison uses ticks alone and ignores Kind, so a UTC value and a
                ' local value for the same moment compare as different times if both kinds are
                ' written to these columns.
                Me(Me.tabletblProfile1.BeginWedColumn) = value
            End Set
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BeginThu() As Date
            Get
                Try
                    Return CType(Me(Me.tabletblProfile1.BeginThuColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeginThu' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tabletblProfile1.BeginThuColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The setter does not check that the date part falls on a Friday. A BeginFri value can
        ''' carry any date, and that date still counts in comparisons with other Date columns.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BeginFri() As Date
            Get
                Try
                    Return CType(Me(Me.tabletblProfile1.BeginFriColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeginFri' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tabletblProfile1.BeginFriColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BeginSat() As Date
            Get
                Try
                    Return CType(Me(Me.tabletblProfile1.BeginSatColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeginSat' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                ' Whether EnableSat is True or False has no effect on this write, so a weekend
                ' start time is stored the same way as a weekday one.
                Me(Me.tabletblProfile1.BeginSatColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BeginSun() As Date
            Get
                Try
                    Return CType(Me(Me.tabletblProfile1.BeginSunColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeginSun' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tabletblProfile1.BeginSunColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' For a shift that runs past midnight, EndMon needs a date part one day later than
        ''' BeginMon's for the difference to come out positive. For example, 22:00 to 06:00 the next
        ''' day differs by 8 hours, while the same two times on one date give minus 16 hours.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property EndMon() As Date
            Get
                Try
                    ' The same DBNull rule applies to each End column. A profile row needs every
                    ' day's times set before any of them can be read, whatever its Enable flags
                    ' say.
                    Return CType(Me(Me.tabletblProfile1.EndMonColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndMon' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                ' Storing EndMon does not touch BeginMon or the lunch columns. Keeping the times
                ' of one day consistent takes separate writes to each column.
                Me(Me.tabletblProfile1.EndMonColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' EndTue pairs with BeginTue the same way EndMon pairs with BeginMon. A shift from 07:30
        ''' to 16:00 on one date gives 8.5 hours.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EndTue() As Date
            Get
                Try
                    Return CType(Me(Me.tabletblProfile1.EndTueColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndTue' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tabletblProfile1.EndTueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property EndWed() As Date
            Get
                Try
                    Return CType(Me(Me.tabletblProfile1.EndWedColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndWed' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                ' For a row that was Unchanged, the value before this write stays readable through
                ' the indexer with DataRowVersion.Original until AcceptChanges makes the current
                ' value the original.
                Me(Me.tabletblProfile1.EndWedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property EndThu() As Date
            Get
                Try
                    Return CType(Me(Me.tabletblProfile1.EndThuColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndThu' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tabletblProfile1.EndThuColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property EndFri() As Date
            Get
                Try
                    Return CType(Me(Me.tabletblProfile1.EndFriColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndFri' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                ' On a row whose RowState is Added, this write keeps it Added rather than
                ' Modified, and the row still has no Original version to read.
                Me(Me.tabletblProfile1.EndFriColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' EndSat is read and written like the weekday End columns. A Saturday shift of 09:00 to
        ''' 13:00 on one date gives 4 hours when BeginSat is subtracted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property EndSat() As Date
            Get
                Try
                    Return CType(Me(Me.tabletblProfile1.EndSatColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndSat' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                ' RejectChanges on the row restores the value held before this write. For an Added
                ' row, it removes the row from its table instead.
                Me(Me.tabletblProfile1.EndSatColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' EndSun follows the same pattern. Sunday is DayOfWeek 0 but comes last in this property
        ''' order, so code that walks the properties from Monday reaches it seventh.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property EndSun() As Date
            Get
                Try
                    ' Reading never changes RowState; only writes through the setters mark the row
                    ' as changed.
                    Return CType(Me(Me.tabletblProfile1.EndSunColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndSun' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tabletblProfile1.EndSunColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' LunchBeginMon starts the Monday lunch window in its own Date column. LunchEndMon minus
        ''' LunchBeginMon gives the break: 12:30 minus 12:00 on the same date gives 30 minutes, and
        ''' an end before the begin gives a negative TimeSpan.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property LunchBeginMon() As Date
            Get
                Try
                    ' The lunch times follow the same rules as the shift times. Nothing here
                    ' checks that LunchBeginMon precedes LunchEndMon or that lunch falls inside
                    ' BeginMon to EndMon.
                    Return CType(Me(Me.tabletblProfile1.LunchBeginMonColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchBeginMon' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                ' As with every setter in this class, the value is written as it stands, and any
                ' row events the table raises fire on this one assignment.
                Me(Me.tabletblProfile1.LunchBeginMonColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' LunchBeginTue is independent of LunchBeginMon, so giving Tuesday the same lunch as
        ''' Monday takes a read of one column and a separate write to the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property LunchBeginTue() As Date
            Get
                Try
                    Return CType(Me(Me.tabletblProfile1.LunchBeginTueColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchBeginTue' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tabletblProfile1.LunchBeginTueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property LunchBeginWed() As Date
            Get
                Try
                    ' Working time net of lunch takes four reads. For example, BeginWed 08:00,
                    ' EndWed 17:00, LunchBeginWed 12:00 and LunchEndWed 12:30 on one date give 9
                    ' hours minus 30 minutes, or 8.5 hours.
                    Return CType(Me(Me.tabletblProfile1.LunchBeginWedColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchBeginWed' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tabletblProfile1.LunchBeginWedColumn) = value
            End Set
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LunchBeginThu() As Date
            Get
                Try
                    Return CType(Me(Me.tabletblProfile1.LunchBeginThuColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchBeginThu' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tabletblProfile1.LunchBeginThuColumn) = value
            End Set
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LunchBeginFri() As Date
            Get
                Try
                    ' LunchBeginFri against BeginFri is a plain Date comparison, so 12:00 counts
                    ' as after 08:00 only when the lunch value carries the same date part or a
                    ' later one.
                    Return CType(Me(Me.tabletblProfile1.LunchBeginFriColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchBeginFri' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tabletblProfile1.LunchBeginFriColumn) = value
            End Set
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LunchBeginSat() As Date
            Get
                Try
                    Return CType(Me(Me.tabletblProfile1.LunchBeginSatColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchBeginSat' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tabletblProfile1.LunchBeginSatColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Sunday's lunch start is stored and read exactly like the weekday ones, and its column
        ''' holds a value of its own whether or not EnableSun is set.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LunchBeginSun() As Date
            Get
                Try
                    Return CType(Me(Me.tabletblProfile1.LunchBeginSunColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchBeginSun' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tabletblProfile1.LunchBeginSunColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' LunchEndMon closes the Monday lunch window. Comparing it with EndMon shows whether lunch
        ''' ends before the shift does: 12:30 against 17:00 on the same date is earlier.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LunchEndMon() As Date
            Get
                Try
                    ' Each LunchEnd column is read on its own. A row whose LunchBegin holds a
                    ' value but whose LunchEnd is DBNull throws only when this getter is reached.
                    Return CType(Me(Me.tabletblProfile1.LunchEndMonColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchEndMon' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                ' Writing LunchEndMon raises column change events for this column alone, so a
                ' ColumnChanged handler that checks the whole lunch window must read LunchBeginMon
                ' itself.
                Me(Me.tabletblProfile1.LunchEndMonColumn) = value
            End Set
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LunchEndTue() As Date
            Get
                Try
                    ' LunchEndTue minus LunchBeginTue gives Tuesday's break; 13:00 minus 12:15 on
                    ' the same date gives 45 minutes.
                    Return CType(Me(Me.tabletblProfile1.LunchEndTueColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchEndTue' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tabletblProfile1.LunchEndTueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property LunchEndWed() As Date
            Get
                Try
                    ' While an edit is open, this returns the proposed LunchEndWed, so a check
                    ' made between BeginEdit and EndEdit sees values that CancelEdit could still
                    ' discard.
                    Return CType(Me(Me.tabletblProfile1.LunchEndWedColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchEndWed' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tabletblProfile1.LunchEndWedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property LunchEndThu() As Date
            Get
                Try
                    ' LunchEndThu is read with the same conversion, so a stored 12:45 comes back
                    ' as a Date with that time of day and its stored date part unchanged.
                    Return CType(Me(Me.tabletblProfile1.LunchEndThuColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchEndThu' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tabletblProfile1.LunchEndThuColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' LunchEndFri works like the other LunchEnd columns. With EndFri at 17:00 and LunchEndFri
        ''' at 13:00 on one date, EndFri minus LunchEndFri gives the 4 hours left after lunch.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property LunchEndFri() As Date
            Get
                Try
                    Return CType(Me(Me.tabletblProfile1.LunchEndFriColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LunchEndFri' in table 'tblProfile1' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                ' A change to LunchEndFri does not update EndFri or any derived value, so anything
                ' computed from these columns has to be recalculated after this write.
                Me(Me.tabletblProfile1.LunchEndFriColumn) = value
            End Set
        End Property

    End Class

End Class
