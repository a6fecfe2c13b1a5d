' Stand-in for System.Data.OleDb.OleDbTransaction (Jet OLE DB provider): an SQLite transaction
' on the connection's database (see OleDbConnection.vb).
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Commit and Rollback pass to the inner transaction, then Finish disposes it and detaches the
    ''' connection, so a second call throws; Dispose rolls back only while the connection is open.
    ''' </summary>
    Public NotInheritable Class OleDbTransaction
        Inherits DbTransaction

        Private _connection As OleDbConnection
        Private _inner As DbTransaction
        Private ReadOnly _isolationLevel As IsolationLevel

        Friend Sub New(ByVal connection As OleDbConnection, ByVal inner As DbTransaction, ByVal isolationLevel As IsolationLevel)
            _connection = connection
            _inner = inner
            _isolationLevel = isolationLevel
        End Sub

        Friend ReadOnly Property Inner() As DbTransaction
            Get
                Return _inner
            End Get
        End Property

        Public Shadows ReadOnly Property Connection() As OleDbConnection
            Get
                Return _connection
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection() As DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel() As IsolationLevel
            Get
                Return _isolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            If _inner Is Nothing Then Throw New InvalidOperationException("This OleDbTransaction has completed; it is no longer usable.")
            _inner.Commit()
            Finish()
        End Sub

        Public Overrides Sub Rollback()
            If _inner Is Nothing Then Throw New InvalidOperationException("This OleDbTransaction has completed; it is no longer usable.")
            _inner.Rollback()
            Finish()
        End Sub

        Private Sub Finish()
            _inner.Dispose()
            _inner = Nothing
            If _connection IsNot Nothing AndAlso _connection.CurrentTransaction Is Me Then _connection.CurrentTransaction = Nothing
            _connection = Nothing
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso _inner IsNot Nothing Then
                If _connection IsNot Nothing AndAlso _connection.State = ConnectionState.Open Then
                    Rollback()
                Else
                    Finish()
                End If
            End If
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
