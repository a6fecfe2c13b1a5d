Namespace DSTransactionTableAdapters
    
    ''' <summary>
    ''' The queries of commands 1, 3, 27, 30, 42 and 47 (note, ignore flag, status) that the main
    ''' window's note and toggle-ignore items run.
    ''' </summary>
    Partial Public Class tblTransactions1TableAdapter
        
        ''' <summary>
        ''' Sets the note of one transaction through command 1. Note fills the first placeholder and
        ''' the key fills the second, and this order matters because OleDb binds parameters by
        ''' position, not by name. The result is the count of rows the command changed, so 1 means
        ''' the key matched a transaction and 0 means it matched none.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function UpdateNote(ByVal Note As String, ByVal Original_idxTransaction As Double) As Integer
            ' CommandCollection is indexed by position, so each method here depends on its command
            ' staying at its index: 1 here, then 3, 27, 30, 42 and 47 below.
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = CType(Note,String)
            command.Parameters(1).Value = CType(Original_idxTransaction,Double)
            ' The state is taken before opening so that the Finally block closes only a connection
            ' this call opened. A caller that opened the connection itself, for example to run
            ' several of these updates in a row, finds it still open afterwards.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            ' Masks the Open flag out of the state, so the connection is opened only when that
            ' flag is not set.
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' If the command throws, the Finally block still restores the connection state and
                ' the exception passes on to the caller, so no count is returned.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Clears the ignore flag of one transaction through command 3, which takes only the key.
        ''' The return value is the changed-row count, which is 0 when no transaction has that key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function ClearIgnore(ByVal Original_idxTransaction As Double) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(3)
            command.Parameters(0).Value = CType(Original_idxTransaction,Double)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Reads the ignore flag of one transaction through command 27 with ExecuteScalar, which
        ''' yields the first column of the first row the query returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetIgnore(ByVal idxTransaction As Double) As Object
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(27)
            command.Parameters(0).Value = CType(idxTransaction,Double)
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
            ' ExecuteScalar gives Nothing when no row matches and DBNull when the field is empty.
            ' Both become Nothing here, so a caller cannot tell an unknown key from an unset flag
            ' and must check for Nothing before converting the value.
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                ' The cast to Object changes nothing: the value comes back as the provider's own
                ' type, and the caller does any conversion.
                Return CType(returnValue,Object)
            End If
        End Function
        
        ''' <summary>
        ''' Reads the note of one transaction through command 30 in the same way as GetIgnore, so a
        ''' missing transaction and an empty note both return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetNote(ByVal idxTransaction As Double) As Object
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(30)
            command.Parameters(0).Value = CType(idxTransaction,Double)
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
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        ''' <summary>
        ''' Sets the ignore flag of one transaction through command 42, the counterpart of
        ''' ClearIgnore. Like it, it takes only the key and returns the count of changed rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function SetIgnore(ByVal Original_idxTransaction As Double) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(42)
            command.Parameters(0).Value = CType(Original_idxTransaction,Double)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Writes a status code for one transaction through command 47. Status binds to the first
        ''' placeholder and the key to the second, so the two assignments below must keep this order
        ''' to match the command text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function SetStatus(ByVal Status As Integer, ByVal Original_idxTransaction As Double) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(47)
            command.Parameters(0).Value = CType(Status,Integer)
            command.Parameters(1).Value = CType(Original_idxTransaction,Double)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
End Namespace
