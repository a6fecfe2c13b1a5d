'------------------------------------------------------------------------------
' Typed datasets of this part (TPDataSet, dsProfile, dsExtract, dsAE) with the table adapters and
' the queries that DiaImportPrompt and FrmCalcTrans call. The tables take their columns from the
' database when filled; the adapters run on the Jet connection strings in My.Settings.
'------------------------------------------------------------------------------
Option Strict Off
Option Explicit On

Imports System.Data.OleDb

<Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True)> _
Partial Public Class TPDataSet
    Inherits Global.System.Data.DataSet

    Public ReadOnly Property tblTransactions As New Global.System.Data.DataTable("tblTransactions")
    Public ReadOnly Property tblProfile As New Global.System.Data.DataTable("tblProfile")
    Public ReadOnly Property tblShift As New Global.System.Data.DataTable("tblShift")
    Public ReadOnly Property tblCompany As New Global.System.Data.DataTable("tblCompany")
    Public ReadOnly Property tblOvertime As New Global.System.Data.DataTable("tblOvertime")
    Public ReadOnly Property tblHolidays As New Global.System.Data.DataTable("tblHolidays")
    Public ReadOnly Property tblTotals As New Global.System.Data.DataTable("tblTotals")
    Public ReadOnly Property tblPayType As New Global.System.Data.DataTable("tblPayType")

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "TPDataSet"
        Me.Tables.AddRange(New Global.System.Data.DataTable() {tblTransactions, tblProfile, tblShift, tblCompany, tblOvertime, tblHolidays, tblTotals, tblPayType})
    End Sub
End Class

<Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class dsProfile
    Inherits Global.System.Data.DataSet

    Public ReadOnly Property tblTransactions As New Global.System.Data.DataTable("tblTransactions")
    Public ReadOnly Property tblProfile As New Global.System.Data.DataTable("tblProfile")

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "dsProfile"
        Me.Tables.AddRange(New Global.System.Data.DataTable() {tblTransactions, tblProfile})
    End Sub
End Class

<Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class dsExtract
    Inherits Global.System.Data.DataSet

    Public ReadOnly Property tblTransactions As New Global.System.Data.DataTable("tblTransactions")

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "dsExtract"
        Me.Tables.Add(tblTransactions)
    End Sub
End Class

<Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class dsAE
    Inherits Global.System.Data.DataSet

    Public ReadOnly Property tblLookUp As New Global.System.Data.DataTable("tblLookUp")

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "dsAE"
        Me.Tables.Add(tblLookUp)
    End Sub
End Class

''' <summary>
''' What every table adapter of this part shares: the connection, ClearBeforeFill, Fill of the whole
''' table, parameterised fills and scalar queries, and Update through a command builder.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
Public MustInherit Class tpTableAdapterBase
    Inherits Global.System.ComponentModel.Component

    Private _connection As OleDbConnection
    Private ReadOnly _tableName As String
    Private ReadOnly _connectionSetting As String

    Protected Sub New(ByVal tableName As String, ByVal connectionSetting As String)
        _tableName = tableName
        _connectionSetting = connectionSetting
        Me.ClearBeforeFill = True
    End Sub

    Public Property ClearBeforeFill As Boolean

    Friend Property Connection() As OleDbConnection
        Get
            If (_connection Is Nothing) Then
                _connection = New OleDbConnection(CStr(Global.RaldeRel.My.MySettings.Default(_connectionSetting)))
            End If
            Return _connection
        End Get
        Set(ByVal value As OleDbConnection)
            _connection = value
        End Set
    End Property

    Protected Function NewCommand(ByVal commandText As String, ByVal values() As Object) As OleDbCommand
        Dim command As New OleDbCommand(commandText, Me.Connection)
        For i As Integer = 0 To values.Length - 1
            command.Parameters.AddWithValue("p" & i, If(values(i), CObj(Global.System.DBNull.Value)))
        Next
        Return command
    End Function

    Protected Function FillBy(ByVal dataTable As Global.System.Data.DataTable, ByVal commandText As String, ByVal ParamArray values() As Object) As Integer
        Dim adapter As New OleDbDataAdapter(NewCommand(commandText, values))
        If (Me.ClearBeforeFill = True) Then
            dataTable.Clear()
        End If
        Return adapter.Fill(dataTable)
    End Function

    Protected Function GetDataBy(ByVal commandText As String, ByVal ParamArray values() As Object) As Global.System.Data.DataTable
        Dim dataTable As New Global.System.Data.DataTable(_tableName)
        Dim adapter As New OleDbDataAdapter(NewCommand(commandText, values))
        adapter.Fill(dataTable)
        Return dataTable
    End Function

    Protected Function ScalarBy(ByVal commandText As String, ByVal ParamArray values() As Object) As Object
        Dim command As OleDbCommand = NewCommand(commandText, values)
        Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
        If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
            command.Connection.Open()
        End If
        Try
            Dim returnValue As Object = command.ExecuteScalar()
            If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            End If
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                command.Connection.Close()
            End If
        End Try
    End Function

    Public Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
        Return FillBy(dataTable, "SELECT * FROM " & _tableName)
    End Function

    Public Overridable Function Update(ByVal dataTable As Global.System.Data.DataTable) As Integer
        Dim adapter As New OleDbDataAdapter(NewCommand("SELECT * FROM " & _tableName, New Object() {}))
        Dim builder As New OleDbCommandBuilder(adapter)
        Return adapter.Update(dataTable)
    End Function
End Class

Namespace TPDataSetTableAdapters

    Partial Public Class tblTransactionsTableAdapter
        Inherits tpTableAdapterBase
        Public Sub New()
            MyBase.New("tblTransactions", "TPDataConnectionString")
        End Sub
    End Class

    Partial Public Class tblProfileTableAdapter
        Inherits tpTableAdapterBase
        Public Sub New()
            MyBase.New("tblProfile", "TPDataConnectionString")
        End Sub

        Public Overridable Function FillByiButton(ByVal dataTable As Global.System.Data.DataTable, ByVal iButton As String) As Integer
            Return FillBy(dataTable, "SELECT * FROM tblProfile WHERE (iButton = ?) AND (Deleted = False)", iButton)
        End Function

        Public Overridable Function GetSnapToEnable(ByVal idxProfile As Global.System.Nullable(Of Double)) As Global.System.Nullable(Of Boolean)
            Dim value As Object = ScalarBy("SELECT SnapToEnable FROM tblProfile WHERE (idxProfile = ?)", idxProfile)
            If value Is Nothing Then Return New Global.System.Nullable(Of Boolean)()
            Return New Global.System.Nullable(Of Boolean)(CType(value, Boolean))
        End Function
    End Class

    Partial Public Class tblShiftTableAdapter
        Inherits tpTableAdapterBase
        Public Sub New()
            MyBase.New("tblShift", "TPDataConnectionString")
        End Sub

        Public Overridable Function FillByIdx(ByVal dataTable As Global.System.Data.DataTable, ByVal idxShift As Global.System.Nullable(Of Double)) As Integer
            Return FillBy(dataTable, "SELECT * FROM tblShift WHERE (idxShift = ?)", idxShift)
        End Function
    End Class

    Partial Public Class tblCompanyTableAdapter
        Inherits tpTableAdapterBase
        Public Sub New()
            MyBase.New("tblCompany", "TPDataConnectionString")
        End Sub

        Public Overridable Function FillByCompanyIdx(ByVal dataTable As Global.System.Data.DataTable, ByVal idxCompany As Global.System.Nullable(Of Double)) As Integer
            Return FillBy(dataTable, "SELECT * FROM tblCompany WHERE (idxCompany = ?)", idxCompany)
        End Function

        Public Overridable Function GetRoundType(ByVal idxCompany As Global.System.Nullable(Of Double)) As Global.System.Nullable(Of Integer)
            Dim value As Object = ScalarBy("SELECT RoundingType FROM tblCompany WHERE (idxCompany = ?)", idxCompany)
            If value Is Nothing Then Return New Global.System.Nullable(Of Integer)()
            Return New Global.System.Nullable(Of Integer)(CType(value, Integer))
        End Function

        Public Overridable Function GetRoundingMinutes(ByVal idxCompany As Global.System.Nullable(Of Double)) As Global.System.Nullable(Of Integer)
            Dim value As Object = ScalarBy("SELECT RoundingMinutes FROM tblCompany WHERE (idxCompany = ?)", idxCompany)
            If value Is Nothing Then Return New Global.System.Nullable(Of Integer)()
            Return New Global.System.Nullable(Of Integer)(CType(value, Integer))
        End Function
    End Class

    Partial Public Class tblOvertimeTableAdapter
        Inherits tpTableAdapterBase
        Public Sub New()
            MyBase.New("tblOvertime", "TPDataConnectionString")
        End Sub

        Public Overridable Function FillByOTIdx(ByVal dataTable As Global.System.Data.DataTable, ByVal idxOvertime As Global.System.Nullable(Of Double)) As Integer
            Return FillBy(dataTable, "SELECT * FROM tblOvertime WHERE (idxOvertime = ?)", idxOvertime)
        End Function
    End Class

    Partial Public Class tblHolidaysTableAdapter
        Inherits tpTableAdapterBase
        Public Sub New()
            MyBase.New("tblHolidays", "TPDataConnectionString")
        End Sub

        Public Overridable Function FillByHolIdx(ByVal dataTable As Global.System.Data.DataTable, ByVal idxHolidays As Global.System.Nullable(Of Double)) As Integer
            Return FillBy(dataTable, "SELECT * FROM tblHolidays WHERE (idxHolidays = ?)", idxHolidays)
        End Function
    End Class

    Partial Public Class tblTotalsTableAdapter
        Inherits tpTableAdapterBase
        Public Sub New()
            MyBase.New("tblTotals", "TPDataConnectionString")
        End Sub

        Public Overridable Function FillByProfileIdx(ByVal dataTable As Global.System.Data.DataTable, ByVal ptrProfile As Global.System.Nullable(Of Double)) As Integer
            Return FillBy(dataTable, "SELECT * FROM tblTotals WHERE (ptrProfile = ?)", ptrProfile)
        End Function
    End Class

    Partial Public Class tblPayTypeTableAdapter
        Inherits tpTableAdapterBase
        Public Sub New()
            MyBase.New("tblPayType", "TPDataConnectionString")
        End Sub
    End Class

End Namespace

Namespace dsProfileTableAdapters

    Partial Public Class tblTransactionsTableAdapter
        Inherits tpTableAdapterBase
        Public Sub New()
            MyBase.New("tblTransactions", "TPDataConnectionString")
        End Sub

        Public Overridable Function FillByDuplicate(ByVal dataTable As Global.System.Data.DataTable, ByVal ptrProfile As Global.System.Nullable(Of Double), ByVal Status As Global.System.Nullable(Of Integer), ByVal TransDate As Global.System.Nullable(Of Date), ByVal TransType As Global.System.Nullable(Of Integer), ByVal ptrDepartment As Global.System.Nullable(Of Double), ByVal ptrShift As Global.System.Nullable(Of Double), ByVal ptrLocation As Global.System.Nullable(Of Double), ByVal ptrCompany As Global.System.Nullable(Of Double), ByVal StationName As String) As Integer
            Return FillBy(dataTable, "SELECT * FROM tblTransactions WHERE (ptrProfile = ?) AND (Status = ?) AND (TransDate = ?) AND (TransType = ?) AND (ptrDepartment = ?) AND (ptrShift = ?) AND (ptrLocation = ?) AND (ptrCompany = ?) AND (StationName = ?)", ptrProfile, Status, TransDate, TransType, ptrDepartment, ptrShift, ptrLocation, ptrCompany, StationName)
        End Function
    End Class

    Partial Public Class tblProfileTableAdapter
        Inherits tpTableAdapterBase
        Public Sub New()
            MyBase.New("tblProfile", "TPDataConnectionString")
        End Sub

        Public Overrides Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return FillBy(dataTable, "SELECT tblProfile.*, tblShift.DayBoundary FROM tblProfile LEFT JOIN tblShift ON tblProfile.ptrShift = tblShift.idxShift")
        End Function

        Public Overridable Function FillByIdx(ByVal dataTable As Global.System.Data.DataTable, ByVal idxProfile As Global.System.Nullable(Of Double)) As Integer
            Return FillBy(dataTable, "SELECT tblProfile.*, tblShift.DayBoundary FROM tblProfile LEFT JOIN tblShift ON tblProfile.ptrShift = tblShift.idxShift WHERE (tblProfile.idxProfile = ?)", idxProfile)
        End Function
    End Class

End Namespace

Namespace dsExtractTableAdapters

    Partial Public Class tblTransactionsTableAdapter
        Inherits tpTableAdapterBase
        Public Sub New()
            MyBase.New("tblTransactions", "TPDataConnectionString")
        End Sub

        Public Overridable Function FillByProfileIdxDateRange(ByVal dataTable As Global.System.Data.DataTable, ByVal ptrProfile As Global.System.Nullable(Of Double), ByVal BeginDate As Global.System.Nullable(Of Date), ByVal EndDate As Global.System.Nullable(Of Date)) As Integer
            Return FillBy(dataTable, "SELECT * FROM tblTransactions WHERE (ptrProfile = ?) AND (TransDate >= ?) AND (TransDate <= ?) AND (Deleted = False) ORDER BY TransDate", ptrProfile, BeginDate, EndDate)
        End Function
    End Class

End Namespace

Namespace dsAETableAdapters

    Partial Public Class tblLookUpTableAdapter
        Inherits tpTableAdapterBase
        Public Sub New()
            MyBase.New("tblLookUp", "AEConnectionString")
        End Sub

        Public Overridable Function GetDataByiButton(ByVal iButton As String) As Global.System.Data.DataTable
            Return GetDataBy("SELECT TaskID, AEId, Transfer FROM tblLookUp WHERE (iButton = ?)", iButton)
        End Function
    End Class

End Namespace
