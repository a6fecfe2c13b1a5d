' Stand-in for System.Data.OleDb.OleDbDataReader (Jet OLE DB provider): reads an SQLite result and gives
' each column as Jet's type for its declared type (YESNO Boolean, DATE DateTime, CURRENCY Decimal,
' INTEGER/LONG/COUNTER Int32, SHORT Int16, DOUBLE Double, TEXT String; an expression's integer as Int32).
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbDataReader
        Inherits DbDataReader

        Private ReadOnly _inner As DbDataReader
        Private ReadOnly _command As DbCommand
        Private _closeConnection As OleDbConnection
        Private _types() As Type

        Friend Sub New(ByVal inner As DbDataReader, ByVal command As DbCommand, ByVal closeConnection As OleDbConnection)
            _inner = inner
            _command = command
            _closeConnection = closeConnection
        End Sub

        Private Function ColumnTypes() As Type()
            If _types Is Nothing OrElse _types.Length <> _inner.FieldCount Then
                Dim t(_inner.FieldCount - 1) As Type
                For i As Integer = 0 To t.Length - 1
                    Dim sqliteType As Type = Nothing
                    Try
                        sqliteType = _inner.GetFieldType(i)
                    Catch
                    End Try
                    t(i) = JetValue.ColumnType(_inner.GetDataTypeName(i), sqliteType)
                Next
                _types = t
            End If
            Return _types
        End Function

        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            ' Jet keeps no Null in a Yes/No column: a row stored without a value reads as False.
            If _inner.IsDBNull(ordinal) Then Return If(ColumnTypes()(ordinal) Is GetType(Boolean), CObj(False), DBNull.Value)
            Dim v As Object
            Try
                v = _inner.GetValue(ordinal)
            Catch ex As FormatException
                v = _inner.GetString(ordinal)
            End Try
            Return JetValue.ToType(v, ColumnTypes()(ordinal))
        End Function

        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Return ColumnTypes()(ordinal)
        End Function

        Public Overrides Function GetValues(ByVal values() As Object) As Integer
            Dim n As Integer = Math.Min(values.Length, FieldCount)
            For i As Integer = 0 To n - 1
                values(i) = GetValue(i)
            Next
            Return n
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            Dim schema As DataTable = _inner.GetSchemaTable()
            If schema IsNot Nothing AndAlso schema.Columns.Contains("DataType") Then
                Dim types() As Type = ColumnTypes()
                schema.Columns("DataType").ReadOnly = False
                ' Only DataType is replaced. The other schema columns, ProviderType among them,
                ' keep the SQLite provider's values rather than OLE DB ones.
                For i As Integer = 0 To Math.Min(schema.Rows.Count, types.Length) - 1
                    schema.Rows(i)("DataType") = types(i)
                Next
            End If
            Return schema
        End Function

        Public Overrides ReadOnly Property Depth() As Integer
            Get
                Return _inner.Depth
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount() As Integer
            Get
                Return _inner.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows() As Boolean
            Get
                Return _inner.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed() As Boolean
            Get
                Return _inner.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected() As Integer
            Get
                Return _inner.RecordsAffected
            End Get
        End Property

        Default Public Overloads Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overloads Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides Sub Close()
            If Not _inner.IsClosed Then _inner.Close()
            _command.Dispose()
            If _closeConnection IsNot Nothing Then
                _closeConnection.Close()
                _closeConnection = Nothing
            End If
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides Function Read() As Boolean
            Return _inner.Read()
        End Function

        Public Overrides Function NextResult() As Boolean
            _types = Nothing
            Return _inner.NextResult()
        End Function

        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return _inner.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Return _inner.GetOrdinal(name)
        End Function

        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return _inner.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return _inner.IsDBNull(ordinal) AndAlso ColumnTypes()(ordinal) IsNot GetType(Boolean)
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function

        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            ' Like the other typed getters below, this converts whatever GetValue returns, so
            ' numeric text or a Double also reads as the requested type. The library's typed
            ' getters do no conversion and throw InvalidCastException unless the column already
            ' holds that type.
            Return Convert.ToBoolean(GetValue(ordinal))
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return Convert.ToByte(GetValue(ordinal))
        End Function

        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Byte, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return _inner.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return Convert.ToChar(GetValue(ordinal))
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Char, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return _inner.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As DateTime
            Return Convert.ToDateTime(GetValue(ordinal))
        End Function

        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return Convert.ToDecimal(GetValue(ordinal))
        End Function

        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return Convert.ToDouble(GetValue(ordinal))
        End Function

        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return Convert.ToSingle(GetValue(ordinal))
        End Function

        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return CType(JetValue.ToType(GetValue(ordinal), GetType(Guid)), Guid)
        End Function

        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return Convert.ToInt16(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return Convert.ToInt32(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return Convert.ToInt64(GetValue(ordinal))
        End Function

        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            ' A Null becomes an empty string through Convert.ToString. The library's GetString
            ' throws InvalidCastException on a Null.
            Return Convert.ToString(GetValue(ordinal), Globalization.CultureInfo.InvariantCulture)
        End Function

    End Class

End Namespace
