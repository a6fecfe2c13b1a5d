' Loads rows of a transactions table, joined with company, department, location and profile names,
' from an OLE DB source into a typed DataTable for reports. The adapter, the connection and an
' array of four SELECT commands are each built lazily on first access. Every Fill method picks one
' of those commands, binds its parameters, optionally clears the target table, and then calls the
' adapter's Fill. Setting Connection or Transaction pushes the new object onto every command, so
' all queries share one connection and one transaction. The four queries differ only in filtering:
' none, current non-deleted rows, or those rows narrowed further by location or by shift.
Namespace DSReportsTableAdapters
    
    ''' <summary>
    ''' Component that wraps a single OleDbDataAdapter. The methods here only read: InitAdapter
    ''' attaches no insert, update or delete command, so the Connection and Transaction setters find
    ''' those commands empty unless they are assigned through Adapter.
    ''' </summary>
    <Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class tblTransactionsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created by InitAdapter on the first read of Adapter. The Fill methods swap its
        ''' SelectCommand on every call instead of keeping one adapter per query.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        ''' <summary>
        ''' Stays Nothing until Connection is read or assigned. Once set, the same object is shared
        ''' by all four query commands.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        ''' <summary>
        ''' Holds the last transaction passed to the Transaction setter. The getter returns it as
        ''' stored and builds nothing.
        ''' </summary>
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        ''' <summary>
        ''' Indexed by query: 0 is unfiltered, 1 is current and not deleted, 2 adds the location
        ''' filter, and 3 adds the shift filter. The Fill methods hard-code these indexes, so
        ''' reordering the array means changing them too.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        ''' <summary>
        ''' Read by each Fill method just before the read. When it is False, new rows are added to
        ''' what the table already holds instead of replacing it.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' Defaults to clearing the target table, so each Fill call starts from an empty table
        ''' unless a caller turns this off.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Builds the adapter and its table mapping on first access. Any read triggers that build,
        ''' including the Nothing checks inside the Connection and Transaction setters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' The getter creates a closed connection from settings on its first read. The setter
        ''' stores the value first, then copies it onto any adapter commands and onto all four query
        ''' commands.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' This assignment must come before CommandCollection is touched. If the array is
                ' not built yet, InitCommandCollection reads Me.Connection, so it picks up this
                ' new value instead of creating a second connection from settings.
                Me._connection = value
                ' Reading Adapter here creates the adapter if needed. InitAdapter leaves these
                ' three commands unset, so these branches do nothing unless the commands were
                ' assigned through Adapter.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Walks all four query commands. The Nothing check would skip empty slots, though
                ' InitCommandCollection fills every slot.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' The setter fans the transaction out to all four query commands and to any adapter
        ''' insert, delete or update command; assigning Nothing detaches them all. The getter does
        ''' not read from the commands, so a transaction set directly on one command is not
        ''' reflected here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                ' Unlike the Connection setter, this loop has no per-slot Nothing check. Reading
                ' CommandCollection here may build the commands, which in turn may create the
                ' connection from settings.
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' The Adapter getter never returns Nothing because it builds the adapter on
                ' demand. Only the command checks decide each of these branches.
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Builds the four query commands on first access. The property is Protected, so subclasses
        ''' can reach the SQL and parameters, while outside callers go through the Fill methods.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' Checked by Fill, FillByCurrent, FillByLocation and FillByShift. Setting it to False lets
        ''' several calls accumulate into one table, for example one FillByLocation per location.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        ''' <summary>
        ''' The adapter gets only a table mapping here. Its SelectCommand is assigned later by
        ''' whichever Fill method runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' "Table" is the name the adapter gives to the first result set it reads. This entry
            ' routes that result set to the tblTransactions DataSet table.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblTransactions"
            ' Names are identical on both sides, so the mapping renames nothing. The 40 entries
            ' match the 40 columns every SELECT below returns: 35 from tblTransactions and 5 name
            ' columns from the joined tables.
            tableMapping.ColumnMappings.Add("idxTransaction", "idxTransaction")
            tableMapping.ColumnMappings.Add("ptrProfile", "ptrProfile")
            tableMapping.ColumnMappings.Add("Status", "Status")
            tableMapping.ColumnMappings.Add("TransDate", "TransDate")
            tableMapping.ColumnMappings.Add("CalcAsTransDate", "CalcAsTransDate")
            tableMapping.ColumnMappings.Add("OnTimeStatus", "OnTimeStatus")
            tableMapping.ColumnMappings.Add("Snapped", "Snapped")
            tableMapping.ColumnMappings.Add("TransType", "TransType")
            tableMapping.ColumnMappings.Add("AutoLunchValue", "AutoLunchValue")
            tableMapping.ColumnMappings.Add("ptrDepartment", "ptrDepartment")
            tableMapping.ColumnMappings.Add("ptrShift", "ptrShift")
            tableMapping.ColumnMappings.Add("ptrLocation", "ptrLocation")
            tableMapping.ColumnMappings.Add("ptrCompany", "ptrCompany")
            tableMapping.ColumnMappings.Add("TransTotal", "TransTotal")
            tableMapping.ColumnMappings.Add("DailyTotal", "DailyTotal")
            tableMapping.ColumnMappings.Add("WeekTotal", "WeekTotal")
            tableMapping.ColumnMappings.Add("RunningTotal", "RunningTotal")
            tableMapping.ColumnMappings.Add("Deleted", "Deleted")
            tableMapping.ColumnMappings.Add("Modified", "Modified")
            tableMapping.ColumnMappings.Add("Inserted", "Inserted")
            tableMapping.ColumnMappings.Add("ptrAccessUser", "ptrAccessUser")
            tableMapping.ColumnMappings.Add("Note", "Note")
            tableMapping.ColumnMappings.Add("StationName", "StationName")
            tableMapping.ColumnMappings.Add("ptrJob1", "ptrJob1")
            tableMapping.ColumnMappings.Add("inptrPrevTrans", "inptrPrevTrans")
            tableMapping.ColumnMappings.Add("inptrModified", "inptrModified")
            tableMapping.ColumnMappings.Add("DollarAmount", "DollarAmount")
            tableMapping.ColumnMappings.Add("NotCurrent", "NotCurrent")
            tableMapping.ColumnMappings.Add("TimeAmount", "TimeAmount")
            tableMapping.ColumnMappings.Add("ModifiedDate", "ModifiedDate")
            tableMapping.ColumnMappings.Add("LeaveUnSnapped", "LeaveUnSnapped")
            tableMapping.ColumnMappings.Add("OT1Total", "OT1Total")
            tableMapping.ColumnMappings.Add("OT2Total", "OT2Total")
            tableMapping.ColumnMappings.Add("OT3Total", "OT3Total")
            tableMapping.ColumnMappings.Add("RegularTime", "RegularTime")
            tableMapping.ColumnMappings.Add("NameCompany", "NameCompany")
            tableMapping.ColumnMappings.Add("NameDepartment", "NameDepartment")
            tableMapping.ColumnMappings.Add("NameLocation", "NameLocation")
            tableMapping.ColumnMappings.Add("NameDisplay", "NameDisplay")
            tableMapping.ColumnMappings.Add("NameLong", "NameLong")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            ' Runs on the first read of Connection, reached either from the getter directly or
            ' through InitCommandCollection.
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            ' The connection string comes from application settings under ZalvaRexConnectionString.
            ' The connection is only created here, not opened.
            Me._connection.ConnectionString = Global.FenlaLor.My.MySettings.Default.ZalvaRexConnectionString
        End Sub
        
        ''' <summary>
        ''' Builds four text commands that select the same 40 columns through the same four inner
        ''' joins and differ only in their WHERE clause. Each command is bound to Me.Connection,
        ''' which creates that connection if none exists yet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' An upper bound of 3 gives four slots, indexes 0 through 3.
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(3) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            ' Reading the property rather than the field creates the connection from settings when
            ' none was assigned, and all four commands end up sharing that one object.
            Me._commandCollection(0).Connection = Me.Connection
            ' This is the unfiltered query. The inner joins still drop any transaction whose
            ' company, department, location or profile pointer has no matching row, so it returns
            ' fewer rows than the table holds whenever such rows exist. Square brackets quote the
            ' Note identifier, and each join nests inside one more set of parentheses.
            Me._commandCollection(0).CommandText = "SELECT        tblTransactions.idxTransaction, tblTransactions.ptrProfile, tblT"& _ 
                "ransactions.Status, tblTransactions.TransDate, tblTransactions.CalcAsTransDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblTransactions.OnTimeStatus"& _ 
                ", tblTransactions.Snapped, tblTransactions.TransType, tblTransactions.AutoLunchV"& _ 
                "alue, tblTransactions.ptrDepartment, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblTransactions.ptrShift, "& _ 
                "tblTransactions.ptrLocation, tblTransactions.ptrCompany, tblTransactions.TransTot"& _ 
                "al, tblTransactions.DailyTotal, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblTransactions.WeekTotal, tblTransactions.Run"& _ 
                "ningTotal, tblTransactions.Deleted, tblTransactions.Modified, tblTransactions.Ins"& _ 
                "erted, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblTransactions.ptrAccessUser, tblTransactions.[Note"& _ 
                "], tblTransactions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPre"& _ 
                "vTrans, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblTransactions.inptrModified, tblTransactions.Dol"& _ 
                "larAmount, tblTransactions.NotCurrent, tblTransactions.TimeAmount, tblTransaction"& _ 
                "s.ModifiedDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblTransactions.LeaveUnSnapped, tblTransactions.OT"& _ 
                "1Total, tblTransactions.OT2Total, tblTransactions.OT3Total, tblTransactions.Regul"& _ 
                "arTime, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblCompany.NameCompany, tblDepartment.NameDepartment,"& _ 
                " tblLocation.NameLocation, tblProfile.NameDisplay, tblProfile.NameLong"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM "& _ 
                "           ((((tblTransactions INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblCom"& _ 
                "pany ON tblTransactions.ptrCompany = tblCompany.idxCompany) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "tblDepartment ON tblTransactions.ptrDepartment = tblDepartment.idxDepartment) IN"& _ 
                "NER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblLocation ON tblTransactions.ptrLocation ="& _ 
                " tblLocation.idxLocation) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile ON tblTransacti"& _ 
                "ons.ptrProfile = tblProfile.idxProfile)"
            ' Plain SQL text with no placeholders, so this command needs no parameters.
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' Same select and joins as index 0, plus a filter keeping rows where NotCurrent and
            ' Deleted are both False. A row with either flag True, or either flag NULL, is left
            ' out, because comparing NULL with False is never true. The CR LF pairs and padding
            ' spaces only lay out the SQL text.
            Me._commandCollection(1).CommandText = "SELECT        tblTransactions.idxTransaction, tblTransactions.ptrProfile, tblT"& _ 
                "ransactions.Status, tblTransactions.TransDate, tblTransactions.CalcAsTransDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblTransactions.OnTimeStatus"& _ 
                ", tblTransactions.Snapped, tblTransactions.TransType, tblTransactions.AutoLunchV"& _ 
                "alue, tblTransactions.ptrDepartment, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblTransactions.ptrShift, "& _ 
                "tblTransactions.ptrLocation, tblTransactions.ptrCompany, tblTransactions.TransTot"& _ 
                "al, tblTransactions.DailyTotal, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblTransactions.WeekTotal, tblTransactions.Run"& _ 
                "ningTotal, tblTransactions.Deleted, tblTransactions.Modified, tblTransactions.Ins"& _ 
                "erted, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblTransactions.ptrAccessUser, tblTransactions.[Note"& _ 
                "], tblTransactions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPre"& _ 
                "vTrans, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblTransactions.inptrModified, tblTransactions.Dol"& _ 
                "larAmount, tblTransactions.NotCurrent, tblTransactions.TimeAmount, tblTransaction"& _ 
                "s.ModifiedDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblTransactions.LeaveUnSnapped, tblTransactions.OT"& _ 
                "1Total, tblTransactions.OT2Total, tblTransactions.OT3Total, tblTransactions.Regul"& _ 
                "arTime, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblCompany.NameCompany, tblDepartment.NameDepartment,"& _ 
                " tblLocation.NameLocation, tblProfile.NameDisplay, tblProfile.NameLong"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM "& _ 
                "           ((((tblTransactions INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblCom"& _ 
                "pany ON tblTransactions.ptrCompany = tblCompany.idxCompany) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "tblDepartment ON tblTransactions.ptrDepartment = tblDepartment.idxDepartment) IN"& _ 
                "NER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblLocation ON tblTransactions.ptrLocation ="& _ 
                " tblLocation.idxLocation) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile ON tblTransacti"& _ 
                "ons.ptrProfile = tblProfile.idxProfile)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (tblTransactions.NotCurrent = False)"& _ 
                " AND (tblTransactions.Deleted = False)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            ' Same current, non-deleted filter, then keeps a row when either the transaction's
            ' location or its profile's location equals the bound value. The two question marks
            ' are positional: the first is filled from Parameters(0) and the second from
            ' Parameters(1).
            Me._commandCollection(2).CommandText = "SELECT        tblTransactions.idxTransaction, tblTransactions.ptrProfile, tblT"& _ 
                "ransactions.Status, tblTransactions.TransDate, tblTransactions.CalcAsTransDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"   "& _ 
                "                      tblTransactions.OnTimeStatus, tblTransactions.Snapped, tb"& _ 
                "lTransactions.TransType, tblTransactions.AutoLunchValue, tblTransactions.ptrDepar"& _ 
                "tment, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblTransactions.ptrShift, tblTransactions.ptrLoc"& _ 
                "ation, tblTransactions.ptrCompany, tblTransactions.TransTotal, tblTransactions.Da"& _ 
                "ilyTotal, tblTransactions.WeekTotal, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblTransactions.RunningTotal"& _ 
                ", tblTransactions.Deleted, tblTransactions.Modified, tblTransactions.Inserted, tb"& _ 
                "lTransactions.ptrAccessUser, tblTransactions.[Note], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblTransac"& _ 
                "tions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPrevTrans, tblTr"& _ 
                "ansactions.inptrModified, tblTransactions.DollarAmount, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblTransactions"& _ 
                ".NotCurrent, tblTransactions.TimeAmount, tblTransactions.ModifiedDate, tblTransac"& _ 
                "tions.LeaveUnSnapped, tblTransactions.OT1Total, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblTransacti"& _ 
                "ons.OT2Total, tblTransactions.OT3Total, tblTransactions.RegularTime, tblCompany."& _ 
                "NameCompany, tblDepartment.NameDepartment, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblLocation.NameLocation, tb"& _ 
                "lProfile.NameDisplay, tblProfile.NameLong"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            ((((tblTransactions INNER JOIN"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblCompany ON tblTransactions.ptrCompany = tblCompany"& _ 
                ".idxCompany) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblDepartment ON tblTransactions.pt"& _ 
                "rDepartment = tblDepartment.idxDepartment) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblLoca"& _ 
                "tion ON tblTransactions.ptrLocation = tblLocation.idxLocation) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         "& _ 
                "                tblProfile ON tblTransactions.ptrProfile = tblProfile.idxProfile"& _ 
                ")"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (tblTransactions.NotCurrent = False) AND (tblTransactions.Del"& _ 
                "eted = False) AND (tblTransactions.ptrLocation = ? OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " tblProfile.ptrLocation = ?)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            ' OLE DB text commands bind parameters by position, not by name, so this parameter
            ' must stay first to feed the tblTransactions.ptrLocation test.
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrLocation", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrLocation", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Takes the second position, feeding the tblProfile.ptrLocation test. It carries its
            ' own value, so the two sides of the OR can be given different locations.
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrLocation1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrLocation", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(3).Connection = Me.Connection
            ' Same as index 2 with shift in place of location. The first placeholder tests
            ' tblTransactions.ptrShift and the second tests tblProfile.ptrShift, joined by OR
            ' after the current and non-deleted checks.
            Me._commandCollection(3).CommandText = "SELECT        tblTransactions.idxTransaction, tblTransactions.ptrProfile, tblT"& _ 
                "ransactions.Status, tblTransactions.TransDate, tblTransactions.CalcAsTransDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"   "& _ 
                "                      tblTransactions.OnTimeStatus, tblTransactions.Snapped, tb"& _ 
                "lTransactions.TransType, tblTransactions.AutoLunchValue, tblTransactions.ptrDepar"& _ 
                "tment, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblTransactions.ptrShift, tblTransactions.ptrLoc"& _ 
                "ation, tblTransactions.ptrCompany, tblTransactions.TransTotal, tblTransactions.Da"& _ 
                "ilyTotal, tblTransactions.WeekTotal, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblTransactions.RunningTotal"& _ 
                ", tblTransactions.Deleted, tblTransactions.Modified, tblTransactions.Inserted, tb"& _ 
                "lTransactions.ptrAccessUser, tblTransactions.[Note], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblTransac"& _ 
                "tions.StationName, tblTransactions.ptrJob1, tblTransactions.inptrPrevTrans, tblTr"& _ 
                "ansactions.inptrModified, tblTransactions.DollarAmount, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblTransactions"& _ 
                ".NotCurrent, tblTransactions.TimeAmount, tblTransactions.ModifiedDate, tblTransac"& _ 
                "tions.LeaveUnSnapped, tblTransactions.OT1Total, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblTransacti"& _ 
                "ons.OT2Total, tblTransactions.OT3Total, tblTransactions.RegularTime, tblCompany."& _ 
                "NameCompany, tblDepartment.NameDepartment, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblLocation.NameLocation, tb"& _ 
                "lProfile.NameDisplay, tblProfile.NameLong"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            ((((tblTransactions INNER JOIN"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblCompany ON tblTransactions.ptrCompany = tblCompany"& _ 
                ".idxCompany) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblDepartment ON tblTransactions.pt"& _ 
                "rDepartment = tblDepartment.idxDepartment) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblLoca"& _ 
                "tion ON tblTransactions.ptrLocation = tblLocation.idxLocation) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         "& _ 
                "                tblProfile ON tblTransactions.ptrProfile = tblProfile.idxProfile"& _ 
                ")"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (tblTransactions.NotCurrent = False) AND (tblTransactions.Del"& _ 
                "eted = False) AND (tblTransactions.ptrShift = ? OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProf"& _ 
                "ile.ptrShift = ?)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            ' Position 0 feeds the transaction-side shift test. Order, not the name, decides which
            ' placeholder it fills.
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrShift", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrShift", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Position 1 feeds the profile-side shift test.
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrShift1", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrShift", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        ''' <summary>
        ''' Default fill using command 0, so every joined row comes back whatever its NotCurrent or
        ''' Deleted flag. It returns the adapter's count of rows added or refreshed, which is 0 when
        ''' nothing matches. If the connection is closed, the adapter opens it for the read and
        ''' closes it again; an open connection stays open.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DSReports.tblTransactionsDataTable) As Integer
            ' The adapter is shared, so this assignment stays in place after the call. Whichever
            ' Fill method ran last decides what Adapter.SelectCommand holds.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Clearing happens after the command is chosen and before the read. If the read then
            ' throws, the table is left empty rather than holding its old rows.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Fills only rows whose NotCurrent and Deleted flags are both False, using command 1.
        ''' Clearing and the returned count work as in Fill.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCurrent(ByVal dataTable As DSReports.tblTransactionsDataTable) As Integer
            ' Index 1 is the current, non-deleted query. It stays attached to the adapter after
            ' this method returns.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Binds both placeholders of command 2, then fills. Example: FillByLocation(t, 4D, 4D)
        ''' keeps current, non-deleted rows whose transaction location is 4 or whose profile
        ''' location is 4. FillByLocation(t, 4D, Nothing) keeps only rows whose transaction location
        ''' is 4, because the profile side is compared with NULL and never matches. With both
        ''' arguments Nothing, no row is returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByLocation(ByVal dataTable As DSReports.tblTransactionsDataTable, ByVal ptrLocation As Global.System.Nullable(Of Decimal), ByVal ptrLocation1 As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            ' HasValue chooses between the given number and DBNull. Nothing is turned into
            ' DBNull.Value so the placeholder receives a database null rather than an unset value.
            If (ptrLocation.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(ptrLocation.Value,Decimal)
            Else
                ' With DBNull in the first position, the test tblTransactions.ptrLocation = NULL
                ' is never true, so only the profile side can select rows.
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' Set independently of the first parameter, so a caller who wants both sides tested
            ' against the same location must pass that value twice.
            If (ptrLocation1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(ptrLocation1.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Reads with the values just bound. They stay on the shared command until the next
            ' FillByLocation call overwrites them.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Mirrors FillByLocation against command 3. ptrShift goes to the transaction-side shift
        ''' test and ptrShift1 to the profile-side test; Nothing on either argument makes that side
        ''' match no row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByShift(ByVal dataTable As DSReports.tblTransactionsDataTable, ByVal ptrShift As Global.System.Nullable(Of Decimal), ByVal ptrShift1 As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            ' An argument such as 2D is stored as Decimal 2 in Parameters(0); Nothing stores
            ' DBNull instead.
            If (ptrShift.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(ptrShift.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (ptrShift1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(ptrShift1.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            ' Cleared after the parameters are bound and before the read, as in the other Fill
            ' methods.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' The returned count covers this read only. It is not the table's total when
            ' ClearBeforeFill is False and earlier rows remain.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
