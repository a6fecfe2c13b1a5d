' Gives each row of the department, job, jury, location and pay-type tables typed access to its
' columns, on top of the plain object indexer of DataRow. Each row class keeps a reference to its
' own typed table, taken once when the row is built, and reads and writes every field through that
' table's column objects. The idx columns are read with a bare cast. Every other column turns a
' failed cast from DBNull into a StrongTypingException, so callers check the column's IsXNull
' function, where the row class has one, before reading. Department, job and location rows can
' also fetch dependent rows through named child relations, getting an empty array when a relation
' is absent.
Partial Public Class DSSetup
    Inherits System.Data.DataSet
    
    Partial Public Class tblDepartmentRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Typed view of the table that owns this row, set once in the constructor. Every property
        ''' and null helper below reads its column objects from here rather than looking columns up
        ''' by name.
        ''' </summary>
        Private tabletblDepartment As tblDepartmentDataTable
        
        ''' <summary>
        ''' Only code given a DataRowBuilder can build a row, so rows come from the table's own row
        ''' factory. The base constructor attaches the row to its table before the cast below runs.
        ''' The cast throws InvalidCastException if that table is not a tblDepartmentDataTable, so a
        ''' row of this class can never exist on another table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caching the cast once saves repeating it on every property access. It assumes the
            ' row never moves to another table.
            Me.tabletblDepartment = CType(Me.Table,tblDepartmentDataTable)
        End Sub
        
        ''' <summary>
        ''' The getter has no Try block. A DBNull in this column therefore surfaces as a raw
        ''' InvalidCastException from CType, not the StrongTypingException the other getters raise.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idxDepartment() As Double
            Get
                Return CType(Me(Me.tabletblDepartment.idxDepartmentColumn),Double)
            End Get
            Set
                ' The value is boxed and stored through the DataRow indexer, so column constraints
                ' and row change events run as they would for an untyped write.
                Me(Me.tabletblDepartment.idxDepartmentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading a DBNull here makes the String cast fail, and the getter rethrows that as a
        ''' StrongTypingException with the cast error as inner exception. Check IsNameDepartmentNull
        ''' first if the column may be empty.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NameDepartment() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblDepartment.NameDepartmentColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'NameDepartment' in table 'tblDepartment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDepartment.NameDepartmentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Integer cast fails on DBNull and is rethrown as a StrongTypingException, so an empty
        ''' priority cannot be read as zero. Test IsSortPriorityNull first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SortPriority() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblDepartment.SortPriorityColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'SortPriority' in table 'tblDepartment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDepartment.SortPriorityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DBNull cannot be cast to Boolean, so an unset flag is not read as False. The getter
        ''' throws StrongTypingException instead, and callers that treat a null as not deleted must
        ''' test IsDeletedNull first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Deleted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblDepartment.DeletedColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Deleted' in table 'tblDepartment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDepartment.DeletedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when the stored value is DBNull. This is the guard to call before the
        ''' NameDepartment getter, which throws on that value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNameDepartmentNull() As Boolean
            Return Me.IsNull(Me.tabletblDepartment.NameDepartmentColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNameDepartmentNull()
            ' Stores DBNull, because the typed setter accepts only a String and gives no way to
            ' write a null through it. A later read of NameDepartment then throws until a real
            ' value is set.
            Me(Me.tabletblDepartment.NameDepartmentColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the SortPriority getter. It returns True exactly in the case where that getter
        ''' would throw StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSortPriorityNull() As Boolean
            Return Me.IsNull(Me.tabletblDepartment.SortPriorityColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into the priority column. Assigning 0 through the typed setter would store
        ''' a real zero rather than an empty value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSortPriorityNull()
            Me(Me.tabletblDepartment.SortPriorityColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the Deleted getter, which throws rather than returning False when the flag
        ''' holds DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDeletedNull() As Boolean
            Return Me.IsNull(Me.tabletblDepartment.DeletedColumn)
        End Function
        
        ''' <summary>
        ''' Clears the flag to DBNull, leaving it neither True nor False. Code that later reads
        ''' Deleted must then test IsDeletedNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDeletedNull()
            Me(Me.tabletblDepartment.DeletedColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Looks up the child relation by its exact name on each call. If the table has no relation
        ''' of that name, the lookup yields Nothing and an empty array is returned instead of an
        ''' exception. Renaming the relation in the schema silently turns this into an always-empty
        ''' result.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GettblAccessRightsDepartmentRows() As tblAccessRightsDepartmentRow()
            If (Me.Table.ChildRelations("tblDepartmenttblAccessRightsDepartment") Is Nothing) Then
                ' The upper bound is -1, so the array has Length 0. Callers can loop over the
                ' result without a Nothing check.
                Return New tblAccessRightsDepartmentRow(-1) {}
            Else
                ' GetChildRows returns a DataRow array. The cast to tblAccessRightsDepartmentRow()
                ' succeeds only when the child table produces arrays of that row type, so the
                ' relation must point at the matching typed table.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblDepartmenttblAccessRightsDepartment")),tblAccessRightsDepartmentRow())
            End If
        End Function
        
        ''' <summary>
        ''' Returns the transaction rows whose parent is this department through the relation of
        ''' that exact name, or a zero-length array when the relation is absent. Transaction rows
        ''' are also reachable from job and location rows through their own relations.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GettblTransactionsRows() As tblTransactionsRow()
            If (Me.Table.ChildRelations("tblDepartmenttblTransactions") Is Nothing) Then
                Return New tblTransactionsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblDepartmenttblTransactions")),tblTransactionsRow())
            End If
        End Function
        
        ''' <summary>
        ''' Returns the profile rows under this department through the named relation, or an empty
        ''' array when this table has no such relation. Location rows reach profiles through a
        ''' separate relation, so the two results need not overlap.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GettblProfileRows() As tblProfileRow()
            If (Me.Table.ChildRelations("tblDepartmenttblProfile") Is Nothing) Then
                Return New tblProfileRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblDepartmenttblProfile")),tblProfileRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblJobRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Typed owning table, cached by the constructor and used by every accessor in this class
        ''' to reach its column objects.
        ''' </summary>
        Private tabletblJob As tblJobDataTable
        
        ''' <summary>
        ''' Attaches the row through the builder, then casts its table to tblJobDataTable. The cast
        ''' throws if the row is built on any other table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblJob = CType(Me.Table,tblJobDataTable)
        End Sub
        
        ''' <summary>
        ''' Bare cast with no DBNull handling. An empty idxJob raises InvalidCastException directly
        ''' instead of StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idxJob() As Double
            Get
                Return CType(Me(Me.tabletblJob.idxJobColumn),Double)
            End Get
            Set
                Me(Me.tabletblJob.idxJobColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DBNull in JobNumber makes the Integer cast fail, and the getter rethrows it as
        ''' StrongTypingException. Test IsJobNumberNull first when the number may be unset.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblJob.JobNumberColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'JobNumber' in table 'tblJob' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblJob.JobNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Throws StrongTypingException when the stored value is DBNull, so an empty description
        ''' does not come back as Nothing or an empty string. IsShortDescriptionNull is the guard.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShortDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblJob.ShortDescriptionColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ShortDescription' in table 'tblJob' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblJob.ShortDescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull rule as ShortDescription. Test IsLongDescriptionNull before reading, because
        ''' the getter never returns a null string.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LongDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblJob.LongDescriptionColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'LongDescription' in table 'tblJob' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblJob.LongDescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when JobNumber holds DBNull, which is exactly when the JobNumber getter would
        ''' throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJobNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblJob.JobNumberColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull because the Integer setter cannot express an empty value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJobNumberNull()
            Me(Me.tabletblJob.JobNumberColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the ShortDescription getter on this job row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShortDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblJob.ShortDescriptionColumn)
        End Function
        
        ''' <summary>
        ''' Puts DBNull into the short description column. Reading ShortDescription afterwards
        ''' throws until a string is assigned again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShortDescriptionNull()
            Me(Me.tabletblJob.ShortDescriptionColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the LongDescription getter on this job row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLongDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblJob.LongDescriptionColumn)
        End Function
        
        ''' <summary>
        ''' Puts DBNull into the long description column. Reading LongDescription afterwards throws
        ''' until a string is assigned again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLongDescriptionNull()
            Me(Me.tabletblJob.LongDescriptionColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns the transaction rows linked to this job through the relation named below, or a
        ''' zero-length array when the table lacks it. The array cast relies on the child table
        ''' creating tblTransactionsRow arrays.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GettblTransactionsRows() As tblTransactionsRow()
            If (Me.Table.ChildRelations("tblJobtblTransactions") Is Nothing) Then
                Return New tblTransactionsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblJobtblTransactions")),tblTransactionsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblJuryRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table for this row, set in the constructor and used by every jury accessor
        ''' below.
        ''' </summary>
        Private tabletblJury As tblJuryDataTable
        
        ''' <summary>
        ''' Casts the attached table to tblJuryDataTable once. It throws InvalidCastException if the
        ''' builder belongs to another table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblJury = CType(Me.Table,tblJuryDataTable)
        End Sub
        
        ''' <summary>
        ''' Reads the index with a plain Double cast, so a DBNull value escapes as
        ''' InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idxJury() As Double
            Get
                Return CType(Me(Me.tabletblJury.idxJuryColumn),Double)
            End Get
            Set
                Me(Me.tabletblJury.idxJuryColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wraps the cast failure caused by DBNull in a StrongTypingException naming the column and
        ''' table. Guard the read with IsShortDescriptionNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShortDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblJury.ShortDescriptionColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ShortDescription' in table 'tblJury' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblJury.ShortDescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Throws StrongTypingException for a DBNull value and otherwise returns the stored string.
        ''' IsLongDescriptionNull is the guard.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LongDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblJury.LongDescriptionColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'LongDescription' in table 'tblJury' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblJury.LongDescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reports whether the short description holds DBNull, meaning the getter would throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShortDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblJury.ShortDescriptionColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into the short description column, since the String setter offers no null
        ''' value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShortDescriptionNull()
            Me(Me.tabletblJury.ShortDescriptionColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether the long description holds DBNull, meaning the getter would throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLongDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblJury.LongDescriptionColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull, after which LongDescription cannot be read until a new string is set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLongDescriptionNull()
            Me(Me.tabletblJury.LongDescriptionColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblLocationRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Typed owning table cached by the constructor. Location accessors and relation lookups go
        ''' through it and through Me.Table.
        ''' </summary>
        Private tabletblLocation As tblLocationDataTable
        
        ''' <summary>
        ''' Binds the row to its table, then casts that table to tblLocationDataTable. The cast
        ''' fails if the row is built on another table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLocation = CType(Me.Table,tblLocationDataTable)
        End Sub
        
        ''' <summary>
        ''' No Try block here, so DBNull in idxLocation raises InvalidCastException rather than
        ''' StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idxLocation() As Double
            Get
                Return CType(Me(Me.tabletblLocation.idxLocationColumn),Double)
            End Get
            Set
                Me(Me.tabletblLocation.idxLocationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DBNull fails the String cast and is rethrown as StrongTypingException. Call
        ''' IsNameLocationNull first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NameLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLocation.NameLocationColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'NameLocation' in table 'tblLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLocation.NameLocationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An empty priority throws StrongTypingException instead of being read as 0.
        ''' IsSortPriorityNull guards the read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SortPriority() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblLocation.SortPriorityColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'SortPriority' in table 'tblLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLocation.SortPriorityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DBNull cannot become a Boolean, so an unset flag throws StrongTypingException. Test
        ''' IsDeletedNull first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Deleted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblLocation.DeletedColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Deleted' in table 'tblLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLocation.DeletedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when the name holds DBNull, which is the case where NameLocation throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNameLocationNull() As Boolean
            Return Me.IsNull(Me.tabletblLocation.NameLocationColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in the name column, which the String setter cannot do.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNameLocationNull()
            Me(Me.tabletblLocation.NameLocationColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when the priority holds DBNull, which is the case where SortPriority throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSortPriorityNull() As Boolean
            Return Me.IsNull(Me.tabletblLocation.SortPriorityColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull, keeping an empty priority distinct from a stored 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSortPriorityNull()
            Me(Me.tabletblLocation.SortPriorityColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when the flag holds DBNull. In that case Deleted throws instead of answering True
        ''' or False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDeletedNull() As Boolean
            Return Me.IsNull(Me.tabletblLocation.DeletedColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull, leaving the flag unset instead of False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDeletedNull()
            Me(Me.tabletblLocation.DeletedColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Finds access-right rows for this location through the named relation, or returns a
        ''' zero-length array when the relation is missing. The name must match the schema exactly,
        ''' because a mismatch yields no rows and no error.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GettblAccessRightsLocationRows() As tblAccessRightsLocationRow()
            If (Me.Table.ChildRelations("tblLocationtblAccessRightsLocation") Is Nothing) Then
                Return New tblAccessRightsLocationRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblLocationtblAccessRightsLocation")),tblAccessRightsLocationRow())
            End If
        End Function
        
        ''' <summary>
        ''' Transaction rows under this location, or an empty array when the relation is absent.
        ''' This relation is separate from the department and job relations into the same child
        ''' table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GettblTransactionsRows() As tblTransactionsRow()
            If (Me.Table.ChildRelations("tblLocationtblTransactions") Is Nothing) Then
                Return New tblTransactionsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblLocationtblTransactions")),tblTransactionsRow())
            End If
        End Function
        
        ''' <summary>
        ''' Profile rows under this location through its own named relation, or an empty array when
        ''' the table has no such relation.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GettblProfileRows() As tblProfileRow()
            If (Me.Table.ChildRelations("tblLocationtblProfile") Is Nothing) Then
                Return New tblProfileRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblLocationtblProfile")),tblProfileRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblPayTypeRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Typed owning table cached by the constructor. Every pay-type property reads its column
        ''' object from here.
        ''' </summary>
        Private tabletblPayType As tblPayTypeDataTable
        
        ''' <summary>
        ''' Attaches the row, then casts its table to tblPayTypeDataTable. The cast throws if the
        ''' builder belongs to another table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPayType = CType(Me.Table,tblPayTypeDataTable)
        End Sub
        
        ''' <summary>
        ''' Plain Double cast with no DBNull handling, like the other idx properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idxPayType() As Double
            Get
                Return CType(Me(Me.tabletblPayType.idxPayTypeColumn),Double)
            End Get
            Set
                Me(Me.tabletblPayType.idxPayTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DBNull in the name fails the String cast and surfaces as StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NamePayType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPayType.NamePayTypeColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'NamePayType' in table 'tblPayType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayType.NamePayTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DBNull in this flag throws StrongTypingException rather than reading as False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OTQualify() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblPayType.OTQualifyColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'OTQualify' in table 'tblPayType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayType.OTQualifyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read as Double. DBNull here throws StrongTypingException instead of returning 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ptrOvertime() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblPayType.ptrOvertimeColumn),Double)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ptrOvertime' in table 'tblPayType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayType.ptrOvertimeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DBNull in this flag throws StrongTypingException rather than reading as False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SickQualify() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblPayType.SickQualifyColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'SickQualify' in table 'tblPayType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayType.SickQualifyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DBNull in this flag throws StrongTypingException rather than reading as False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VacQualify() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblPayType.VacQualifyColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'VacQualify' in table 'tblPayType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayType.VacQualifyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DBNull in this flag throws StrongTypingException rather than reading as False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HolQualify() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblPayType.HolQualifyColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'HolQualify' in table 'tblPayType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayType.HolQualifyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DBNull in this flag throws StrongTypingException rather than reading as False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTOQualify() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblPayType.PTOQualifyColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'PTOQualify' in table 'tblPayType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayType.PTOQualifyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DBNull in this flag throws StrongTypingException rather than reading as False. As with
        ''' every qualify flag here, a stored False and an unset value differ: only the first can be
        ''' read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JuryQualify() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblPayType.JuryQualifyColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'JuryQualify' in table 'tblPayType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayType.JuryQualifyColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
