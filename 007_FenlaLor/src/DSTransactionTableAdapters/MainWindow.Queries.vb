Namespace DSTransactionTableAdapters
    
    ''' <summary>
    ''' The queries the main window's transaction grid and profile delete run: commands 5, 14, 15
    ''' and 36 of the command collection.
    ''' </summary>
    Partial Public Class tblTransactions1TableAdapter
        
        ''' <summary>
        ''' Runs command 5 with the transaction key and returns the ExecuteNonQuery row count, so 0
        ''' means no row matched. It opens the connection only when it is not open, and closes it
        ''' afterwards only when it started closed, so a caller that already holds the connection
        ''' open keeps it open.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function DeleteTransByIdx(ByVal Original_idxTransaction As Double) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(5)
            command.Parameters(0).Value = CType(Original_idxTransaction,Double)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            ' The state is masked with the Open flag, so a combined state such as Open plus
            ' Executing still counts as open and is not opened a second time.
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                ' The Finally block restores the starting state even when the command throws. A
                ' connection that came in open is left open for the caller to close.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Points the shared adapter's SelectCommand at command 14 and leaves it there. Any later
        ''' Fill that does not set its own SelectCommand reuses this query. With ClearBeforeFill
        ''' off, the fetched rows are added to the rows already in the table. The return value is
        ''' the number of rows the Fill added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByPtrProfile(ByVal dataTable As DSTransaction.tblTransactions1DataTable, ByVal ptrProfile As Double) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(14)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ptrProfile,Double)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' DbDataAdapter.Fill opens a closed connection itself and closes it again, so no open
            ' or close is needed here.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetByProfile(ByVal ptrProfile As Double) As DSTransaction.tblTransactions1DataTable
            ' A fresh table is built on every call, so ClearBeforeFill does not matter here, and
            ' the caller owns the returned table.
            Me.Adapter.SelectCommand = Me.CommandCollection(15)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ptrProfile,Double)
            Dim dataTable As DSTransaction.tblTransactions1DataTable = New DSTransaction.tblTransactions1DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetTransCountByPtrProfileIdx(ByVal ptrProfile As Double) As Global.System.Nullable(Of Integer)
            ' Runs command 36 and returns the first column of the first row it yields, opening and
            ' closing the connection the same way as DeleteTransByIdx.
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(36)
            command.Parameters(0).Value = CType(ptrProfile,Double)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            ' ExecuteScalar gives Nothing when there are no rows and DBNull when the value is
            ' null. Both cases return an empty Nullable, so callers must check HasValue before
            ' reading the count.
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Integer)()
            Else
                Return New Global.System.Nullable(Of Integer)(CType(returnValue,Integer))
            End If
        End Function
    End Class
    
    ''' <summary>
    ''' The profiles of one person, as the main window's profile delete checks them.
    ''' </summary>
    Partial Public Class tblProfileTableAdapter
        
        ''' <summary>
        ''' Builds a new command on each call by adding a WHERE clause to the text of command 0.
        ''' This depends on that text ending where a WHERE clause can follow. OleDb binds the single
        ''' ? placeholder by position, so the parameter's name has no effect.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByPerson(ByVal dataTable As DSTransaction.tblProfileDataTable, ByVal ptrPerson As Double) As Integer
            Dim command As New Global.System.Data.OleDb.OleDbCommand(Me.CommandCollection(0).CommandText & " WHERE (tblProfile.ptrPerson = ?)", Me.Connection)
            command.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrPerson", Global.System.Data.OleDb.OleDbType.[Double])).Value = ptrPerson
            ' This replaces the adapter's SelectCommand, and later fills that do not set it
            ' themselves run this filtered query.
            Me.Adapter.SelectCommand = command
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
    ''' <summary>
    ''' The dates of the pay period a database holds, as the main window changes them.
    ''' </summary>
    Partial Public Class tblSystemTableAdapter
        
        ''' <summary>
        ''' The UPDATE has no WHERE clause, so it writes the date into every row of tblSystem. The
        ''' return value is the number of rows changed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function SetStartDate(ByVal StartDatePeriod As Date) As Integer
            Return Me.SetSystemDate("UPDATE tblSystem SET StartDatePeriod = ?", StartDatePeriod)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function SetEndDate(ByVal EndDatePeriod As Date) As Integer
            Return Me.SetSystemDate("UPDATE tblSystem SET EndDatePeriod = ?", EndDatePeriod)
        End Function
        
        ''' <summary>
        ''' Shared by both date setters. The SQL must hold exactly one ? placeholder, which is bound
        ''' to the value as an OleDb Date. The connection handling matches DeleteTransByIdx.
        ''' </summary>
        Private Function SetSystemDate(ByVal sql As String, ByVal value As Date) As Integer
            Dim command As New Global.System.Data.OleDb.OleDbCommand(sql, Me.Connection)
            command.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Value", Global.System.Data.OleDb.OleDbType.[Date])).Value = value
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try 
                ' The Finally block still runs after this Return, so a connection that was closed
                ' at the start is closed again whether the update succeeds or throws.
                Return command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function
    End Class
End Namespace
