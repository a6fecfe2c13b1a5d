' Stand-in for System.Data.OleDb.OleDbConnection with the Microsoft Jet 4.0 OLE DB provider.
' Mono's System.Data.OleDb throws "OleDb is not implemented" and the Jet engine is a Windows DLL, so
' the file named in "Data Source=" (the .mdb) is opened as an SQLite database through Mono.Data.Sqlite
' (DbProviderFactories.GetFactory("Mono.Data.Sqlite"), Debian package libmono-sqlite4.0-cil).
' Provider, Persist Security Info and Jet OLEDB:* keys are accepted; the database password is not used.
Imports System.Data.Common
Imports System.IO

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection
        Implements ICloneable

        Private Shared _factory As DbProviderFactory
        Private _connectionString As String = ""
        Private _dataSource As String = ""
        Private _inner As DbConnection
        Friend CurrentTransaction As OleDbTransaction

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Friend Shared ReadOnly Property Factory() As DbProviderFactory
            Get
                If _factory Is Nothing Then _factory = DbProviderFactories.GetFactory("Mono.Data.Sqlite")
                Return _factory
            End Get
        End Property

        Friend ReadOnly Property Inner() As DbConnection
            Get
                Return _inner
            End Get
        End Property

        Public Overrides Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                If State <> ConnectionState.Closed Then Throw New InvalidOperationException("Not allowed to change the 'ConnectionString' property. The connection's current state is open.")
                If value Is Nothing Then value = ""
                _connectionString = value
                _dataSource = ""
                ' Every semicolon splits, even inside quotes, so a quoted value containing ';' is
                ' cut in two. A part without '=' is skipped silently, where the library throws
                ' ArgumentException for a malformed string. A Provider key is not required either,
                ' unlike the library.
                For Each part As String In value.Split(";"c)
                    Dim eq As Integer = part.IndexOf("="c)
                    If eq < 0 Then Continue For
                    Dim key As String = part.Substring(0, eq).Trim()
                    If String.Compare(key, "Data Source", StringComparison.OrdinalIgnoreCase) = 0 Then
                        _dataSource = part.Substring(eq + 1).Trim().Trim(""""c, "'"c).Trim()
                    End If
                Next
            End Set
        End Property

        Public Overrides ReadOnly Property ConnectionTimeout() As Integer
            Get
                ' This is fixed at 15 whatever Connect Timeout the string sets. The library
                ' reports the string's value and uses 15 only as the default.
                Return 15
            End Get
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource() As String
            Get
                Return _dataSource
            End Get
        End Property

        Public ReadOnly Property Provider() As String
            Get
                ' This is fixed regardless of the connection string's Provider key, which the
                ' library returns as written.
                Return "Microsoft.Jet.OLEDB.4.0"
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                ' This is returned even while the connection is closed, where the library throws
                ' InvalidOperationException.
                Return "04.00.0000"
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                If _inner Is Nothing Then Return ConnectionState.Closed
                Return _inner.State
            End Get
        End Property

        Public Overrides Sub Open()
            If State <> ConnectionState.Closed Then Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            If _dataSource = "" Then Throw New InvalidOperationException("The 'Data Source' of the connection string is empty.")
            Dim path As String = JetFilePath(_dataSource)
            ' A missing file raises FileNotFoundException here rather than the OleDbException Jet
            ' gives, so a handler that catches only OleDbException will not see it.
            If Not File.Exists(path) Then Throw New FileNotFoundException("Could not find file '" & _dataSource & "'.", _dataSource)
            Dim conn As DbConnection = Factory.CreateConnection()
            conn.ConnectionString = "Data Source=" & path & ";FailIfMissing=True;Default Timeout=10"
            conn.Open()
            _inner = conn
            OnStateChange(New StateChangeEventArgs(ConnectionState.Closed, ConnectionState.Open))
        End Sub

        Public Overrides Sub Close()
            If _inner Is Nothing Then Return
            CurrentTransaction = Nothing
            _inner.Dispose()
            _inner = Nothing
            OnStateChange(New StateChangeEventArgs(ConnectionState.Open, ConnectionState.Closed))
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal value As String)
            Throw New NotSupportedException("ChangeDatabase is not supported by the Jet provider.")
        End Sub

        Public Shadows Function BeginTransaction() As OleDbTransaction
            Return BeginTransaction(IsolationLevel.ReadCommitted)
        End Function

        Public Shadows Function BeginTransaction(ByVal isolationLevel As IsolationLevel) As OleDbTransaction
            Return CType(BeginDbTransaction(isolationLevel), OleDbTransaction)
        End Function

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            If State <> ConnectionState.Open Then Throw New InvalidOperationException("BeginTransaction requires an open and available Connection.")
            If CurrentTransaction IsNot Nothing Then Throw New InvalidOperationException("OleDbConnection does not support parallel transactions.")
            CurrentTransaction = New OleDbTransaction(Me, _inner.BeginTransaction(), isolationLevel)
            Return CurrentTransaction
        End Function

        Public Shadows Function CreateCommand() As OleDbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return CreateCommand()
        End Function

        Public Function Clone() As Object Implements ICloneable.Clone
            Return New OleDbConnection(_connectionString)
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        ' The path in a Jet connection string is written the Windows way (\, any case); SQLite opens it natively.
        ' A leading |DataDirectory| is the AppDomain's "DataDirectory", else the program's folder, as ADO.NET expands it.
        Friend Shared Function JetFilePath(ByVal source As String) As String
            If source.StartsWith("|DataDirectory|", StringComparison.OrdinalIgnoreCase) Then
                source = If(TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String), AppDomain.CurrentDomain.BaseDirectory).TrimEnd("\"c, "/"c) & "\" & source.Substring(15).TrimStart("\"c, "/"c)
            End If
            If Path.DirectorySeparatorChar = "\"c Then Return source
            Dim p As String = source.Replace("\"c, "/"c)
            Do While p.Contains("//")
                p = p.Replace("//", "/")
            Loop
            Dim current As String = If(p.StartsWith("/"), "/", ".")
            For Each part As String In p.Split(New Char() {"/"c}, StringSplitOptions.RemoveEmptyEntries)
                Dim found As String = Nothing
                If Directory.Exists(current) Then
                    For Each entry As String In Directory.GetFileSystemEntries(current)
                        Dim name As String = Path.GetFileName(entry)
                        If name = part Then found = name : Exit For
                        If found Is Nothing AndAlso String.Compare(name, part, StringComparison.OrdinalIgnoreCase) = 0 Then found = name
                    Next
                End If
                current = Path.Combine(current, If(found, part))
            Next
            Return current
        End Function

    End Class

End Namespace
