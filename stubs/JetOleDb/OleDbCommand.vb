' Stand-in for System.Data.OleDb.OleDbCommand (Jet OLE DB provider): runs the command's Jet SQL,
' translated by JetSql, on the connection's SQLite database (see OleDbConnection.vb).
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbCommand
        Inherits DbCommand
        Implements ICloneable

        Private _commandText As String = ""
        Private _commandTimeout As Integer = 30
        Private _commandType As CommandType = CommandType.Text
        Private _connection As OleDbConnection
        Private _transaction As OleDbTransaction
        Private ReadOnly _parameters As New OleDbParameterCollection
        Private _designTimeVisible As Boolean = True
        Private _updatedRowSource As UpdateRowSource = UpdateRowSource.Both

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String)
            CommandText = cmdText
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            _connection = connection
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection, ByVal transaction As OleDbTransaction)
            Me.New(cmdText, connection)
            _transaction = transaction
        End Sub

        Public Overrides Property CommandText() As String
            Get
                Return _commandText
            End Get
            Set(ByVal value As String)
                _commandText = If(value, "")
            End Set
        End Property

        Public Overrides Property CommandTimeout() As Integer
            Get
                Return _commandTimeout
            End Get
            Set(ByVal value As Integer)
                ' Any value is kept, including a negative one, which the library rejects with
                ' ArgumentException. The timeout is never passed to the SQLite commands, so it has
                ' no effect on how long a statement may run.
                _commandTimeout = value
            End Set
        End Property

        Public Overrides Property CommandType() As CommandType
            Get
                Return _commandType
            End Get
            Set(ByVal value As CommandType)
                _commandType = value
            End Set
        End Property

        Public Shadows Property Connection() As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Public Shadows Property Transaction() As OleDbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As OleDbTransaction)
                _transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction() As DbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As DbTransaction)
                _transaction = CType(value, OleDbTransaction)
            End Set
        End Property

        Public Overrides Property DesignTimeVisible() As Boolean
            Get
                Return _designTimeVisible
            End Get
            Set(ByVal value As Boolean)
                _designTimeVisible = value
            End Set
        End Property

        Public Overrides Property UpdatedRowSource() As UpdateRowSource
            Get
                Return _updatedRowSource
            End Get
            Set(ByVal value As UpdateRowSource)
                _updatedRowSource = value
            End Set
        End Property

        ''' <summary>
        ''' This does nothing. The library's Cancel asks the provider to stop a running command, but
        ''' a command here cannot be interrupted this way.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' This does nothing and checks nothing. The library's Prepare throws
        ''' InvalidOperationException when Connection is unset or not open.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Public Shadows Function CreateParameter() As OleDbParameter
            Return New OleDbParameter()
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return CreateParameter()
        End Function

        ' The SQLite commands for the statements of CommandText, parameters bound in order.
        Private Function InnerCommands(ByVal caller As String) As List(Of DbCommand)
            If _connection Is Nothing Then Throw New InvalidOperationException(caller & ": Connection property has not been initialized.")
            If _connection.State <> ConnectionState.Open Then Throw New InvalidOperationException(caller & " requires an open and available Connection. The connection's current state is closed.")
            Dim sql As String = _commandText
            If _commandType = CommandType.TableDirect Then sql = "SELECT * FROM [" & sql & "]"
            Dim list As New List(Of DbCommand)
            For Each st As JetStatement In JetSql.Translate(sql)
                Dim cmd As DbCommand = _connection.Inner.CreateCommand()
                cmd.CommandText = st.Text
                ' The connection's open transaction is used whatever the Transaction property
                ' holds. The library instead throws InvalidOperationException when the command's
                ' Transaction is not the connection's pending transaction, so code that never sets
                ' Transaction works here but fails there.
                If _connection.CurrentTransaction IsNot Nothing Then cmd.Transaction = _connection.CurrentTransaction.Inner
                For Each n As Integer In st.Parameters
                    If n >= _parameters.Count Then Throw New InvalidOperationException("No value given for one or more required parameters.")
                    Dim p As DbParameter = cmd.CreateParameter()
                    p.ParameterName = "@p" & n.ToString(Globalization.CultureInfo.InvariantCulture)
                    p.Value = _parameters(n).SqliteValue()
                    cmd.Parameters.Add(p)
                Next
                list.Add(cmd)
            Next
            If list.Count = 0 Then Throw New InvalidOperationException(caller & ": CommandText property has not been initialized")
            Return list
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Dim cmds As List(Of DbCommand) = InnerCommands("ExecuteNonQuery")
            Dim rows As Integer = 0
            If cmds.Count = 1 Then
                rows = cmds(0).ExecuteNonQuery()
                cmds(0).Dispose()
                Return rows
            End If
            ' Several statements from one Jet statement (ALTER TABLE with several columns) succeed or fail together.
            Dim sp As DbCommand = _connection.Inner.CreateCommand()
            If _connection.CurrentTransaction IsNot Nothing Then sp.Transaction = _connection.CurrentTransaction.Inner
            sp.CommandText = "SAVEPOINT jetcommand"
            sp.ExecuteNonQuery()
            Try
                For Each c As DbCommand In cmds
                    rows += c.ExecuteNonQuery()
                    c.Dispose()
                Next
            Catch
                sp.CommandText = "ROLLBACK TO jetcommand"
                sp.ExecuteNonQuery()
                sp.CommandText = "RELEASE jetcommand"
                sp.ExecuteNonQuery()
                Throw
            End Try
            sp.CommandText = "RELEASE jetcommand"
            sp.ExecuteNonQuery()
            sp.Dispose()
            Return rows
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using r As OleDbDataReader = ExecuteReader()
                If r.Read() AndAlso r.FieldCount > 0 Then Return r.GetValue(0)
            End Using
            Return Nothing
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        Public Shadows Function ExecuteReader(ByVal behavior As CommandBehavior) As OleDbDataReader
            Dim cmds As List(Of DbCommand) = InnerCommands("ExecuteReader")
            For i As Integer = 0 To cmds.Count - 2
                cmds(i).ExecuteNonQuery()
                cmds(i).Dispose()
            Next
            Dim last As DbCommand = cmds(cmds.Count - 1)
            Return New OleDbDataReader(last.ExecuteReader(behavior And Not CommandBehavior.CloseConnection), last, If((behavior And CommandBehavior.CloseConnection) <> 0, _connection, Nothing))
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader(behavior)
        End Function

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim c As New OleDbCommand(_commandText, _connection, _transaction)
            c.CommandType = _commandType
            c.CommandTimeout = _commandTimeout
            c.UpdatedRowSource = _updatedRowSource
            c.DesignTimeVisible = _designTimeVisible
            For Each p As OleDbParameter In _parameters
                c.Parameters.Add(CType(p.Clone(), OleDbParameter))
            Next
            Return c
        End Function

    End Class

End Namespace
