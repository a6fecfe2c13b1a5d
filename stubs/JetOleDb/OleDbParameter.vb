' Stand-in for System.Data.OleDb.OleDbParameter and OleDbParameterCollection (Jet OLE DB provider).
' Jet binds parameters by position: the names are kept but only the order counts (see OleDbCommand.vb).
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbParameter
        Inherits DbParameter
        Implements ICloneable

        Private _name As String = ""
        Private _oleDbType As OleDbType = OleDbType.VarWChar
        Private _typeSet As Boolean
        Private _direction As ParameterDirection = ParameterDirection.Input
        Private _isNullable As Boolean
        Private _size As Integer
        Private _precision As Byte
        Private _scale As Byte
        Private _sourceColumn As String = ""
        Private _sourceColumnNullMapping As Boolean
        Private _sourceVersion As DataRowVersion = DataRowVersion.Current
        Private _value As Object

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            _name = name
            Me.Value = value
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType)
            _name = name
            OleDbType = dataType
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer)
            Me.New(name, dataType)
            _size = size
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal srcColumn As String)
            Me.New(name, dataType, size)
            _sourceColumn = srcColumn
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion, ByVal value As Object)
            Me.New(parameterName, dbType, size, srcColumn)
            _direction = direction
            _isNullable = isNullable
            _precision = precision
            _scale = scale
            _sourceVersion = srcVersion
            Me.Value = value
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            Me.New(parameterName, dbType, size, sourceColumn)
            _direction = direction
            _precision = precision
            _scale = scale
            _sourceVersion = sourceVersion
            _sourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        Public Property OleDbType() As OleDbType
            Get
                Return _oleDbType
            End Get
            Set(ByVal value As OleDbType)
                _oleDbType = value
                _typeSet = True
            End Set
        End Property

        Public Overrides Property DbType() As DbType
            Get
                ' TinyInt gives DbType.Byte here, where System.Data.OleDb gives SByte; DBDate and
                ' DBTime give DateTime here rather than Date and Time.
                Select Case _oleDbType
                    Case OleDbType.SmallInt : Return DbType.Int16
                    Case OleDbType.Integer : Return DbType.Int32
                    Case OleDbType.BigInt : Return DbType.Int64
                    Case OleDbType.TinyInt, OleDbType.UnsignedTinyInt : Return DbType.Byte
                    Case OleDbType.Single : Return DbType.Single
                    Case OleDbType.Double : Return DbType.Double
                    Case OleDbType.Currency : Return DbType.Currency
                    Case OleDbType.Decimal, OleDbType.Numeric, OleDbType.VarNumeric : Return DbType.Decimal
                    Case OleDbType.Date, OleDbType.DBDate, OleDbType.DBTimeStamp, OleDbType.DBTime, OleDbType.Filetime : Return DbType.DateTime
                    Case OleDbType.Boolean : Return DbType.Boolean
                    Case OleDbType.Guid : Return DbType.Guid
                    Case OleDbType.Binary, OleDbType.VarBinary, OleDbType.LongVarBinary : Return DbType.Binary
                    Case OleDbType.Char, OleDbType.VarChar, OleDbType.LongVarChar : Return DbType.AnsiString
                    Case Else : Return DbType.String
                End Select
            End Get
            Set(ByVal value As DbType)
                ' Both DbType.Date and DbType.DateTime become OleDbType.Date here, where
                ' System.Data.OleDb picks DBDate and DBTimeStamp; unlisted types such as SByte or
                ' Time fall to VarWChar instead of their own OleDbType.
                Select Case value
                    Case DbType.Int16 : OleDbType = OleDbType.SmallInt
                    Case DbType.Int32 : OleDbType = OleDbType.Integer
                    Case DbType.Int64 : OleDbType = OleDbType.BigInt
                    Case DbType.Byte : OleDbType = OleDbType.UnsignedTinyInt
                    Case DbType.Single : OleDbType = OleDbType.Single
                    Case DbType.Double : OleDbType = OleDbType.Double
                    Case DbType.Currency : OleDbType = OleDbType.Currency
                    Case DbType.Decimal : OleDbType = OleDbType.Decimal
                    Case DbType.Date, DbType.DateTime : OleDbType = OleDbType.Date
                    Case DbType.Boolean : OleDbType = OleDbType.Boolean
                    Case DbType.Guid : OleDbType = OleDbType.Guid
                    Case DbType.Binary : OleDbType = OleDbType.VarBinary
                    Case DbType.AnsiString : OleDbType = OleDbType.VarChar
                    Case Else : OleDbType = OleDbType.VarWChar
                End Select
            End Set
        End Property

        ''' <summary>
        ''' The type stays VarWChar until Value is next set, unlike System.Data.OleDb, which infers
        ''' it again from the current value.
        ''' </summary>
        Public Overrides Sub ResetDbType()
            _oleDbType = OleDbType.VarWChar
            _typeSet = False
        End Sub

        Public Overrides Property Direction() As ParameterDirection
            Get
                Return _direction
            End Get
            Set(ByVal value As ParameterDirection)
                _direction = value
            End Set
        End Property

        Public Overrides Property IsNullable() As Boolean
            Get
                Return _isNullable
            End Get
            Set(ByVal value As Boolean)
                _isNullable = value
            End Set
        End Property

        Public Overrides Property ParameterName() As String
            Get
                Return _name
            End Get
            Set(ByVal value As String)
                _name = If(value, "")
            End Set
        End Property

        Public Overrides Property Size() As Integer
            Get
                Return _size
            End Get
            Set(ByVal value As Integer)
                _size = value
            End Set
        End Property

        Public Shadows Property Precision() As Byte
            Get
                Return _precision
            End Get
            Set(ByVal value As Byte)
                _precision = value
            End Set
        End Property

        Public Shadows Property Scale() As Byte
            Get
                Return _scale
            End Get
            Set(ByVal value As Byte)
                _scale = value
            End Set
        End Property

        Public Overrides Property SourceColumn() As String
            Get
                Return _sourceColumn
            End Get
            Set(ByVal value As String)
                _sourceColumn = If(value, "")
            End Set
        End Property

        Public Overrides Property SourceColumnNullMapping() As Boolean
            Get
                Return _sourceColumnNullMapping
            End Get
            Set(ByVal value As Boolean)
                _sourceColumnNullMapping = value
            End Set
        End Property

        Public Overrides Property SourceVersion() As DataRowVersion
            Get
                Return _sourceVersion
            End Get
            Set(ByVal value As DataRowVersion)
                _sourceVersion = value
            End Set
        End Property

        Public Overrides Property Value() As Object
            Get
                Return _value
            End Get
            Set(ByVal value As Object)
                _value = value
                If Not _typeSet AndAlso value IsNot Nothing AndAlso Not TypeOf value Is DBNull Then
                    ' Byte, Guid and byte arrays fall to VarWChar here, where System.Data.OleDb
                    ' infers UnsignedTinyInt, Guid and VarBinary; a DateTime gives Date here, not
                    ' DBTimeStamp.
                    Select Case Type.GetTypeCode(value.GetType())
                        Case TypeCode.Int16 : _oleDbType = OleDbType.SmallInt
                        Case TypeCode.Int32 : _oleDbType = OleDbType.Integer
                        Case TypeCode.Int64 : _oleDbType = OleDbType.BigInt
                        Case TypeCode.Double : _oleDbType = OleDbType.Double
                        Case TypeCode.Single : _oleDbType = OleDbType.Single
                        Case TypeCode.Decimal : _oleDbType = OleDbType.Decimal
                        Case TypeCode.DateTime : _oleDbType = OleDbType.Date
                        Case TypeCode.Boolean : _oleDbType = OleDbType.Boolean
                        Case Else : _oleDbType = OleDbType.VarWChar
                    End Select
                End If
            End Set
        End Property

        ' The value as SQLite stores it: dates as 'yyyy-MM-dd HH:mm:ss' text (so equal dates compare equal),
        ' Yes/No as 1/0, numbers as the column's type asks.
        Friend Function SqliteValue() As Object
            Dim v As Object = _value
            ' A Jet Yes/No field holds no Null: Null stored there is No.
            If (v Is Nothing OrElse TypeOf v Is DBNull) AndAlso _oleDbType = OleDbType.Boolean AndAlso Not _sourceColumnNullMapping Then Return 0
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
            ' With SourceColumnNullMapping set, a non-null value skips every conversion by
            ' OleDbType below.
            If _sourceColumnNullMapping Then Return JetValue.Plain(v)
            Select Case _oleDbType
                Case OleDbType.Date, OleDbType.DBDate, OleDbType.DBTimeStamp, OleDbType.DBTime, OleDbType.Filetime
                    Return JetValue.DateText(Convert.ToDateTime(v, Globalization.CultureInfo.InvariantCulture))
                Case OleDbType.Boolean
                    Return If(Convert.ToBoolean(v, Globalization.CultureInfo.InvariantCulture), 1, 0)
                Case OleDbType.Double, OleDbType.Single, OleDbType.Currency, OleDbType.Decimal, OleDbType.Numeric, OleDbType.VarNumeric
                    If TypeOf v Is String AndAlso CStr(v).Trim() = "" Then Return DBNull.Value
                    Return Convert.ToDouble(v, Globalization.CultureInfo.InvariantCulture)
                Case OleDbType.SmallInt, OleDbType.Integer, OleDbType.BigInt, OleDbType.TinyInt, OleDbType.UnsignedTinyInt, OleDbType.UnsignedSmallInt, OleDbType.UnsignedInt, OleDbType.UnsignedBigInt
                    If TypeOf v Is String AndAlso CStr(v).Trim() = "" Then Return DBNull.Value
                    ' True bound as an integer becomes -1, while a Boolean-typed parameter stores
                    ' it as 1.
                    If TypeOf v Is Boolean Then Return If(CBool(v), -1L, 0L)
                    ' Math.Round rounds halves to even, so 2.5 is stored as 2 and 3.5 as 4; a
                    ' non-numeric string throws FormatException.
                    Return Convert.ToInt64(Math.Round(Convert.ToDouble(v, Globalization.CultureInfo.InvariantCulture)))
            End Select
            Return JetValue.Plain(v)
        End Function

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim p As OleDbParameter = CType(MemberwiseClone(), OleDbParameter)
            Return p
        End Function

        Public Overrides Function ToString() As String
            Return _name
        End Function

    End Class

    Public NotInheritable Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of OleDbParameter)

        Friend Sub New()
        End Sub

        ''' <summary>
        ''' A parameter already held by another collection is accepted here, where System.Data.OleDb
        ''' throws ArgumentException; lookups by a duplicated name find the first.
        ''' </summary>
        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            If value Is Nothing Then Throw New ArgumentNullException("value")
            _items.Add(value)
            Return value
        End Function

        Public Overrides Function Add(ByVal value As Object) As Integer
            Add(CType(value, OleDbParameter))
            Return _items.Count - 1
        End Function

        Public Overloads Function Add(ByVal parameterName As String, ByVal oleDbType As OleDbType) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, oleDbType))
        End Function

        Public Overloads Function Add(ByVal parameterName As String, ByVal oleDbType As OleDbType, ByVal size As Integer) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, oleDbType, size))
        End Function

        Public Overloads Function Add(ByVal parameterName As String, ByVal oleDbType As OleDbType, ByVal size As Integer, ByVal sourceColumn As String) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, oleDbType, size, sourceColumn))
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, value))
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each v As Object In values
                Add(v)
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overloads Overrides Function Contains(ByVal value As Object) As Boolean
            Return _items.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overloads Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides ReadOnly Property Count() As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return _items(index)
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Dim i As Integer = IndexOf(parameterName)
            If i < 0 Then Throw New IndexOutOfRangeException("An OleDbParameter with ParameterName '" & parameterName & "' is not contained by this OleDbParameterCollection.")
            Return _items(i)
        End Function

        Public Overloads Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _items.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overloads Overrides Function IndexOf(ByVal parameterName As String) As Integer
            For i As Integer = 0 To _items.Count - 1
                If String.Compare(_items(i).ParameterName, parameterName, StringComparison.OrdinalIgnoreCase) = 0 Then Return i
            Next
            Return -1
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            ' Nothing is inserted as given, where System.Data.OleDb throws ArgumentNullException.
            _items.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides ReadOnly Property IsFixedSize() As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides ReadOnly Property IsReadOnly() As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides ReadOnly Property IsSynchronized() As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides Sub Remove(ByVal value As Object)
            ' A parameter not in the collection is silently ignored, where System.Data.OleDb
            ' throws ArgumentException.
            _items.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal parameterName As String)
            ' An unknown name gives IndexOf -1, so List throws ArgumentOutOfRangeException instead
            ' of the IndexOutOfRangeException of System.Data.OleDb; SetParameter by name behaves
            ' the same way.
            _items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            _items(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            _items(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub

        Public Overrides ReadOnly Property SyncRoot() As Object
            Get
                Return CType(_items, ICollection).SyncRoot
            End Get
        End Property

        Default Public Shadows Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return _items(index)
            End Get
            Set(ByVal value As OleDbParameter)
                ' Nothing is stored as given, where System.Data.OleDb throws
                ' ArgumentNullException.
                _items(index) = value
            End Set
        End Property

        Default Public Shadows Property Item(ByVal parameterName As String) As OleDbParameter
            Get
                Return CType(GetParameter(parameterName), OleDbParameter)
            End Get
            Set(ByVal value As OleDbParameter)
                SetParameter(parameterName, value)
            End Set
        End Property

    End Class

End Namespace
