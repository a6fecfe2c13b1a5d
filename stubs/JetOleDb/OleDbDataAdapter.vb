' Stand-in for System.Data.OleDb.OleDbDataAdapter and OleDbCommandBuilder (Jet OLE DB provider):
' Fill and Update are the framework's DbDataAdapter over the stand-in's commands (see OleDbConnection.vb);
' the command builder writes the INSERT/UPDATE/DELETE of a one-table SELECT from its key columns.
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbRowUpdatingEventArgs
        Inherits RowUpdatingEventArgs

        Public Sub New(ByVal dataRow As DataRow, ByVal command As IDbCommand, ByVal statementType As StatementType, ByVal tableMapping As DataTableMapping)
            MyBase.New(dataRow, command, statementType, tableMapping)
        End Sub

        Public Shadows Property Command() As OleDbCommand
            Get
                Return CType(MyBase.Command, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.Command = value
            End Set
        End Property
    End Class

    Public NotInheritable Class OleDbRowUpdatedEventArgs
        Inherits RowUpdatedEventArgs

        Public Sub New(ByVal dataRow As DataRow, ByVal command As IDbCommand, ByVal statementType As StatementType, ByVal tableMapping As DataTableMapping)
            MyBase.New(dataRow, command, statementType, tableMapping)
        End Sub

        Public Shadows ReadOnly Property Command() As OleDbCommand
            Get
                Return CType(MyBase.Command, OleDbCommand)
            End Get
        End Property
    End Class

    Public Delegate Sub OleDbRowUpdatingEventHandler(ByVal sender As Object, ByVal e As OleDbRowUpdatingEventArgs)
    Public Delegate Sub OleDbRowUpdatedEventHandler(ByVal sender As Object, ByVal e As OleDbRowUpdatedEventArgs)

    Public NotInheritable Class OleDbDataAdapter
        Inherits DbDataAdapter
        Implements ICloneable

        Public Event RowUpdating As OleDbRowUpdatingEventHandler
        Public Event RowUpdated As OleDbRowUpdatedEventHandler

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Me.SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnectionString As String)
            Me.SelectCommand = New OleDbCommand(selectCommandText, New OleDbConnection(selectConnectionString))
        End Sub

        Public Shadows Property SelectCommand() As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand() As OleDbCommand
            Get
                Return CType(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand() As OleDbCommand
            Get
                Return CType(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand() As OleDbCommand
            Get
                Return CType(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property

        Protected Overrides Function CreateRowUpdatingEvent(ByVal dataRow As DataRow, ByVal command As IDbCommand, ByVal statementType As StatementType, ByVal tableMapping As DataTableMapping) As RowUpdatingEventArgs
            Return New OleDbRowUpdatingEventArgs(dataRow, command, statementType, tableMapping)
        End Function

        Protected Overrides Function CreateRowUpdatedEvent(ByVal dataRow As DataRow, ByVal command As IDbCommand, ByVal statementType As StatementType, ByVal tableMapping As DataTableMapping) As RowUpdatedEventArgs
            Return New OleDbRowUpdatedEventArgs(dataRow, command, statementType, tableMapping)
        End Function

        Protected Overrides Sub OnRowUpdating(ByVal value As RowUpdatingEventArgs)
            RaiseEvent RowUpdating(Me, CType(value, OleDbRowUpdatingEventArgs))
        End Sub

        Protected Overrides Sub OnRowUpdated(ByVal value As RowUpdatedEventArgs)
            RaiseEvent RowUpdated(Me, CType(value, OleDbRowUpdatedEventArgs))
        End Sub

        Public Function Clone() As Object Implements ICloneable.Clone
            ' This shallow copy shares the command objects and every other field with the original
            ' adapter. The library's Clone gives the copy cloned commands.
            Return MemberwiseClone()
        End Function

    End Class

    Public NotInheritable Class OleDbCommandBuilder
        Inherits DbCommandBuilder

        Public Sub New()
            QuotePrefix = "["
            QuoteSuffix = "]"
        End Sub

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            Me.New()
            DataAdapter = adapter
        End Sub

        Public Shadows Property DataAdapter() As OleDbDataAdapter
            Get
                Return CType(MyBase.DataAdapter, OleDbDataAdapter)
            End Get
            Set(ByVal value As OleDbDataAdapter)
                MyBase.DataAdapter = value
            End Set
        End Property

        Public Shadows Function GetInsertCommand() As OleDbCommand
            Return CType(MyBase.GetInsertCommand(), OleDbCommand)
        End Function

        Public Shadows Function GetUpdateCommand() As OleDbCommand
            Return CType(MyBase.GetUpdateCommand(), OleDbCommand)
        End Function

        Public Shadows Function GetDeleteCommand() As OleDbCommand
            Return CType(MyBase.GetDeleteCommand(), OleDbCommand)
        End Function

        Protected Overrides Sub ApplyParameterInfo(ByVal parameter As DbParameter, ByVal datarow As DataRow, ByVal statementType As StatementType, ByVal whereClause As Boolean)
            ' The OleDbType is chosen from the schema row's .NET DataType, which
            ' OleDbDataReader.GetSchemaTable fills with the Jet-mapped types. The library instead
            ' takes it from the row's ProviderType column.
            Dim t As Type = TryCast(datarow("DataType"), Type)
            Dim p As OleDbParameter = CType(parameter, OleDbParameter)
            If t Is GetType(DateTime) Then
                p.OleDbType = OleDbType.Date
            ElseIf t Is GetType(Boolean) Then
                p.OleDbType = OleDbType.Boolean
            ElseIf t Is GetType(Decimal) Then
                p.OleDbType = OleDbType.Currency
            ElseIf t Is GetType(Double) OrElse t Is GetType(Single) Then
                p.OleDbType = OleDbType.Double
            ElseIf t Is GetType(Integer) OrElse t Is GetType(Short) OrElse t Is GetType(Byte) OrElse t Is GetType(Long) Then
                p.OleDbType = OleDbType.Integer
            End If
        End Sub

        Protected Overloads Overrides Function GetParameterName(ByVal parameterOrdinal As Integer) As String
            Return "p" & parameterOrdinal.ToString(Globalization.CultureInfo.InvariantCulture)
        End Function

        Protected Overloads Overrides Function GetParameterName(ByVal parameterName As String) As String
            Return parameterName
        End Function

        Protected Overrides Function GetParameterPlaceholder(ByVal parameterOrdinal As Integer) As String
            Return "?"
        End Function

        Protected Overrides Sub SetRowUpdatingHandler(ByVal adapter As DbDataAdapter)
            Dim a As OleDbDataAdapter = CType(adapter, OleDbDataAdapter)
            If a Is Nothing Then Return
            If a Is _handled Then
                RemoveHandler a.RowUpdating, AddressOf OnRowUpdating
                _handled = Nothing
            Else
                AddHandler a.RowUpdating, AddressOf OnRowUpdating
                _handled = a
            End If
        End Sub

        Private _handled As OleDbDataAdapter

        Private Sub OnRowUpdating(ByVal sender As Object, ByVal e As OleDbRowUpdatingEventArgs)
            RowUpdatingHandler(e)
        End Sub

    End Class

End Namespace
