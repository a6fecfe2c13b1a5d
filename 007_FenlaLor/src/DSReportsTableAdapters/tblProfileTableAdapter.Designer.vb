Namespace DSReportsTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class tblProfileTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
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
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblProfile"
            tableMapping.ColumnMappings.Add("idxProfile", "idxProfile")
            tableMapping.ColumnMappings.Add("ptrPerson", "ptrPerson")
            tableMapping.ColumnMappings.Add("UserID", "UserID")
            tableMapping.ColumnMappings.Add("NameDisplay", "NameDisplay")
            tableMapping.ColumnMappings.Add("NameLong", "NameLong")
            tableMapping.ColumnMappings.Add("iButton", "iButton")
            tableMapping.ColumnMappings.Add("iButtonFamily", "iButtonFamily")
            tableMapping.ColumnMappings.Add("iButtonCS", "iButtonCS")
            tableMapping.ColumnMappings.Add("iButtonColor", "iButtonColor")
            tableMapping.ColumnMappings.Add("Active", "Active")
            tableMapping.ColumnMappings.Add("ProfileType", "ProfileType")
            tableMapping.ColumnMappings.Add("IDEnable", "IDEnable")
            tableMapping.ColumnMappings.Add("PIN", "PIN")
            tableMapping.ColumnMappings.Add("PINEnable", "PINEnable")
            tableMapping.ColumnMappings.Add("AutoLunch", "AutoLunch")
            tableMapping.ColumnMappings.Add("AutoLunchTime", "AutoLunchTime")
            tableMapping.ColumnMappings.Add("ForcedInOut", "ForcedInOut")
            tableMapping.ColumnMappings.Add("SnapToEnable", "SnapToEnable")
            tableMapping.ColumnMappings.Add("OnTimeEnable", "OnTimeEnable")
            tableMapping.ColumnMappings.Add("AltID", "AltID")
            tableMapping.ColumnMappings.Add("Title", "Title")
            tableMapping.ColumnMappings.Add("DateStart", "DateStart")
            tableMapping.ColumnMappings.Add("DateEnd", "DateEnd")
            tableMapping.ColumnMappings.Add("PayRate", "PayRate")
            tableMapping.ColumnMappings.Add("QuickbooksID", "QuickbooksID")
            tableMapping.ColumnMappings.Add("ptrCompany", "ptrCompany")
            tableMapping.ColumnMappings.Add("ptrShift", "ptrShift")
            tableMapping.ColumnMappings.Add("ptrDepartment", "ptrDepartment")
            tableMapping.ColumnMappings.Add("ptrPayType", "ptrPayType")
            tableMapping.ColumnMappings.Add("ptrHoliday", "ptrHoliday")
            tableMapping.ColumnMappings.Add("ptrLocation", "ptrLocation")
            tableMapping.ColumnMappings.Add("Prompt1Enable", "Prompt1Enable")
            tableMapping.ColumnMappings.Add("ptrJob1", "ptrJob1")
            tableMapping.ColumnMappings.Add("DeptChangeEnable", "DeptChangeEnable")
            tableMapping.ColumnMappings.Add("ShiftChangeEnable", "ShiftChangeEnable")
            tableMapping.ColumnMappings.Add("KeyCodeEnable", "KeyCodeEnable")
            tableMapping.ColumnMappings.Add("KeyCode", "KeyCode")
            tableMapping.ColumnMappings.Add("Deleted", "Deleted")
            tableMapping.ColumnMappings.Add("Exception", "Exception")
            tableMapping.ColumnMappings.Add("NamePayType", "NamePayType")
            tableMapping.ColumnMappings.Add("NameCompany", "NameCompany")
            tableMapping.ColumnMappings.Add("NameDepartment", "NameDepartment")
            tableMapping.ColumnMappings.Add("NameLocation", "NameLocation")
            tableMapping.ColumnMappings.Add("NameShift", "NameShift")
            tableMapping.ColumnMappings.Add("NameOvertime", "NameOvertime")
            tableMapping.ColumnMappings.Add("NameHoliday", "NameHoliday")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.FenlaLor.My.MySettings.Default.ZalvaRexConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(6) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        tblProfile.idxProfile, tblProfile.ptrPerson, tblProfile.UserID, "& _ 
                "tblProfile.NameDisplay, tblProfile.NameLong, tblProfile.iButton, tblProfile.iBu"& _ 
                "ttonFamily, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile.iButtonCS, tblProfile.iButtonColor, tblProfile.Active, t"& _ 
                "blProfile.ProfileType, tblProfile.IDEnable, tblProfile.PIN, tblProfile.PINEnable"& _ 
                ", "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile.AutoLunch, tblProfile.AutoLunchTime, tblProfile.ForcedInOu"& _ 
                "t, tblProfile.SnapToEnable, tblProfile.OnTimeEnable, tblProfile.AltID, tblProfil"& _ 
                "e.Title, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile.DateStart, tblProfile.DateEnd, tblProfile.PayRate, tblPr"& _ 
                "ofile.QuickbooksID, tblProfile.ptrCompany, tblProfile.ptrShift, tblProfile.ptrDe"& _ 
                "partment, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile.ptrPayType, tblProfile.ptrHoliday, tblProfile.ptrLoca"& _ 
                "tion, tblProfile.Prompt1Enable, tblProfile.ptrJob1, tblProfile.DeptChangeEnable,"& _ 
                " "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile.ShiftChangeEnable, tblProfile.KeyCodeEnable, tblProfile.K"& _ 
                "eyCode, tblProfile.Deleted, tblProfile.[Exception], tblPayType.NamePayType, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblC"& _ 
                "ompany.NameCompany, tblDepartment.NameDepartment, tblLocation.NameLocation, tblShift."& _ 
                "NameShift, tblOvertime.NameOvertime, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblHolidays.NameHoliday"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            ((((("& _ 
                "(((tblProfile INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblPayType ON tblProfile.ptrPayType = tblPayType.idxPayType) INN"& _ 
                "ER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblCompany ON tblProfile.ptrCompany = tblCompany.idxCompa"& _ 
                "ny) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblDepartment ON tblProfile.ptrDepartment = tblDepartment.idxDe"& _ 
                "partment) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblLocation ON tblProfile.ptrLocation = tblLocatio"& _ 
                "n.idxLocation) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblPerson ON tblProfile.ptrPerson = tblPerson.idxPerson)"& _ 
                " INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblShift ON tblProfile.ptrShift = tblShift.idxShift) INNER J"& _ 
                "OIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblOvertime ON tblPayType.ptrOvertime = tblOvertime.idxOverti"& _ 
                "me) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblHolidays ON tblProfile.ptrHoliday = tblHolidays.idxHolid"& _ 
                "ay)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        tblProfile.idxProfile, tblProfile.ptrPerson, tblProfile.UserID, "& _ 
                "tblProfile.NameDisplay, tblProfile.NameLong, tblProfile.iButton, tblProfile.iBu"& _ 
                "ttonFamily, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile.iButtonCS, tblProfile.iButtonColor, tblProfile.Active, t"& _ 
                "blProfile.ProfileType, tblProfile.IDEnable, tblProfile.PIN, tblProfile.PINEnable"& _ 
                ", tblProfile.AutoLunch, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile.AutoLunchTime, tblProfile.ForcedInOut, tblProfile.SnapT"& _ 
                "oEnable, tblProfile.OnTimeEnable, tblProfile.AltID, tblProfile.Title, tblProfile."& _ 
                "DateStart, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile.DateEnd, tblProfile.PayRate, tblProfile.QuickbooksID, tb"& _ 
                "lProfile.ptrCompany, tblProfile.ptrShift, tblProfile.ptrDepartment, tblProfile.pt"& _ 
                "rPayType, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile.ptrHoliday, tblProfile.ptrLocation, tblProfile.Prompt1En"& _ 
                "able, tblProfile.ptrJob1, tblProfile.DeptChangeEnable, tblProfile.ShiftChangeEnab"& _ 
                "le, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile.KeyCodeEnable, tblProfile.KeyCode, tblProfile.Deleted, "& _ 
                "tblProfile.[Exception], tblPayType.NamePayType, tblCompany.NameCompany, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         t"& _ 
                "blDepartment.NameDepartment, tblLocation.NameLocation, tblShift.NameShift, tblOve"& _ 
                "rtime.NameOvertime, tblHolidays.NameHoliday"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            ((((((((tblProfile I"& _ 
                "NNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblPayType ON tblProfile.ptrPayType = tblPayType.idxPayType) INN"& _ 
                "ER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblCompany ON tblProfile.ptrCompany = tblCompany.idxCompa"& _ 
                "ny) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblDepartment ON tblProfile.ptrDepartment = tblDepartment.idxDe"& _ 
                "partment) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblLocation ON tblProfile.ptrLocation = tblLocatio"& _ 
                "n.idxLocation) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblPerson ON tblProfile.ptrPerson = tblPerson.idxPerson)"& _ 
                " INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblShift ON tblProfile.ptrShift = tblShift.idxShift) INNER J"& _ 
                "OIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblOvertime ON tblPayType.ptrOvertime = tblOvertime.idxOverti"& _ 
                "me) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblHolidays ON tblProfile.ptrHoliday = tblHolidays.idxHolid"& _ 
                "ay)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (tblProfile.ptrCompany = ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrCompany", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrCompany", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT        tblProfile.idxProfile, tblProfile.ptrPerson, tblProfile.UserID, "& _ 
                "tblProfile.NameDisplay, tblProfile.NameLong, tblProfile.iButton, tblProfile.iBu"& _ 
                "ttonFamily, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile.iButtonCS, tblProfile.iButtonColor, tblProfile.Active, t"& _ 
                "blProfile.ProfileType, tblProfile.IDEnable, tblProfile.PIN, tblProfile.PINEnable"& _ 
                ", tblProfile.AutoLunch, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile.AutoLunchTime, tblProfile.ForcedInOut, tblProfile.SnapT"& _ 
                "oEnable, tblProfile.OnTimeEnable, tblProfile.AltID, tblProfile.Title, tblProfile."& _ 
                "DateStart, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile.DateEnd, tblProfile.PayRate, tblProfile.QuickbooksID, tb"& _ 
                "lProfile.ptrCompany, tblProfile.ptrShift, tblProfile.ptrDepartment, tblProfile.pt"& _ 
                "rPayType, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile.ptrHoliday, tblProfile.ptrLocation, tblProfile.Prompt1En"& _ 
                "able, tblProfile.ptrJob1, tblProfile.DeptChangeEnable, tblProfile.ShiftChangeEnab"& _ 
                "le, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile.KeyCodeEnable, tblProfile.KeyCode, tblProfile.Deleted, "& _ 
                "tblProfile.[Exception], tblPayType.NamePayType, tblCompany.NameCompany, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         t"& _ 
                "blDepartment.NameDepartment, tblLocation.NameLocation, tblShift.NameShift, tblOve"& _ 
                "rtime.NameOvertime, tblHolidays.NameHoliday"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            ((((((((tblProfile I"& _ 
                "NNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblPayType ON tblProfile.ptrPayType = tblPayType.idxPayType) INN"& _ 
                "ER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblCompany ON tblProfile.ptrCompany = tblCompany.idxCompa"& _ 
                "ny) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblDepartment ON tblProfile.ptrDepartment = tblDepartment.idxDe"& _ 
                "partment) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblLocation ON tblProfile.ptrLocation = tblLocatio"& _ 
                "n.idxLocation) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblPerson ON tblProfile.ptrPerson = tblPerson.idxPerson)"& _ 
                " INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblShift ON tblProfile.ptrShift = tblShift.idxShift) INNER J"& _ 
                "OIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblOvertime ON tblPayType.ptrOvertime = tblOvertime.idxOverti"& _ 
                "me) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblHolidays ON tblProfile.ptrHoliday = tblHolidays.idxHolid"& _ 
                "ay)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (tblProfile.ptrDepartment = ?)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrDepartment", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrDepartment", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT        tblProfile.idxProfile, tblProfile.ptrPerson, tblProfile.UserID, "& _ 
                "tblProfile.NameDisplay, tblProfile.NameLong, tblProfile.iButton, tblProfile.iBu"& _ 
                "ttonFamily, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile.iButtonCS, tblProfile.iButtonColor, tblProfile.Active, t"& _ 
                "blProfile.ProfileType, tblProfile.IDEnable, tblProfile.PIN, tblProfile.PINEnable"& _ 
                ", tblProfile.AutoLunch, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile.AutoLunchTime, tblProfile.ForcedInOut, tblProfile.SnapT"& _ 
                "oEnable, tblProfile.OnTimeEnable, tblProfile.AltID, tblProfile.Title, tblProfile."& _ 
                "DateStart, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile.DateEnd, tblProfile.PayRate, tblProfile.QuickbooksID, tb"& _ 
                "lProfile.ptrCompany, tblProfile.ptrShift, tblProfile.ptrDepartment, tblProfile.pt"& _ 
                "rPayType, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile.ptrHoliday, tblProfile.ptrLocation, tblProfile.Prompt1En"& _ 
                "able, tblProfile.ptrJob1, tblProfile.DeptChangeEnable, tblProfile.ShiftChangeEnab"& _ 
                "le, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile.KeyCodeEnable, tblProfile.KeyCode, tblProfile.Deleted, "& _ 
                "tblProfile.[Exception], tblPayType.NamePayType, tblCompany.NameCompany, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         t"& _ 
                "blDepartment.NameDepartment, tblLocation.NameLocation, tblShift.NameShift, tblOve"& _ 
                "rtime.NameOvertime, tblHolidays.NameHoliday"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            ((((((((tblProfile I"& _ 
                "NNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblPayType ON tblProfile.ptrPayType = tblPayType.idxPayType) INN"& _ 
                "ER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblCompany ON tblProfile.ptrCompany = tblCompany.idxCompa"& _ 
                "ny) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblDepartment ON tblProfile.ptrDepartment = tblDepartment.idxDe"& _ 
                "partment) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblLocation ON tblProfile.ptrLocation = tblLocatio"& _ 
                "n.idxLocation) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblPerson ON tblProfile.ptrPerson = tblPerson.idxPerson)"& _ 
                " INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblShift ON tblProfile.ptrShift = tblShift.idxShift) INNER J"& _ 
                "OIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblOvertime ON tblPayType.ptrOvertime = tblOvertime.idxOverti"& _ 
                "me) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblHolidays ON tblProfile.ptrHoliday = tblHolidays.idxHolid"& _ 
                "ay)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (tblProfile.ptrLocation = ?)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrLocation", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrLocation", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT        tblProfile.idxProfile, tblProfile.ptrPerson, tblProfile.UserID, "& _ 
                "tblProfile.NameDisplay, tblProfile.NameLong, tblProfile.iButton, tblProfile.iBu"& _ 
                "ttonFamily, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile.iButtonCS, tblProfile.iButtonColor, tblProfile.Active, t"& _ 
                "blProfile.ProfileType, tblProfile.IDEnable, tblProfile.PIN, tblProfile.PINEnable"& _ 
                ", tblProfile.AutoLunch, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile.AutoLunchTime, tblProfile.ForcedInOut, tblProfile.SnapT"& _ 
                "oEnable, tblProfile.OnTimeEnable, tblProfile.AltID, tblProfile.Title, tblProfile."& _ 
                "DateStart, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile.DateEnd, tblProfile.PayRate, tblProfile.QuickbooksID, tb"& _ 
                "lProfile.ptrCompany, tblProfile.ptrShift, tblProfile.ptrDepartment, tblProfile.pt"& _ 
                "rPayType, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile.ptrHoliday, tblProfile.ptrLocation, tblProfile.Prompt1En"& _ 
                "able, tblProfile.ptrJob1, tblProfile.DeptChangeEnable, tblProfile.ShiftChangeEnab"& _ 
                "le, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile.KeyCodeEnable, tblProfile.KeyCode, tblProfile.Deleted, "& _ 
                "tblProfile.[Exception], tblPayType.NamePayType, tblCompany.NameCompany, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         t"& _ 
                "blDepartment.NameDepartment, tblLocation.NameLocation, tblShift.NameShift, tblOve"& _ 
                "rtime.NameOvertime, tblHolidays.NameHoliday"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            ((((((((tblProfile I"& _ 
                "NNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblPayType ON tblProfile.ptrPayType = tblPayType.idxPayType) INN"& _ 
                "ER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblCompany ON tblProfile.ptrCompany = tblCompany.idxCompa"& _ 
                "ny) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblDepartment ON tblProfile.ptrDepartment = tblDepartment.idxDe"& _ 
                "partment) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblLocation ON tblProfile.ptrLocation = tblLocatio"& _ 
                "n.idxLocation) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblPerson ON tblProfile.ptrPerson = tblPerson.idxPerson)"& _ 
                " INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblShift ON tblProfile.ptrShift = tblShift.idxShift) INNER J"& _ 
                "OIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblOvertime ON tblPayType.ptrOvertime = tblOvertime.idxOverti"& _ 
                "me) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblHolidays ON tblProfile.ptrHoliday = tblHolidays.idxHolid"& _ 
                "ay)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (tblProfile.ptrShift = ?)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ptrShift", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "ptrShift", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(5) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT        tblProfile.idxProfile, tblProfile.ptrPerson, tblProfile.UserID, "& _ 
                "tblProfile.NameDisplay, tblProfile.NameLong, tblProfile.iButton, tblProfile.iBu"& _ 
                "ttonFamily, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile.iButtonCS, tblProfile.iButtonColor, tblProfile.Active, t"& _ 
                "blProfile.ProfileType, tblProfile.IDEnable, tblProfile.PIN, tblProfile.PINEnable"& _ 
                ", tblProfile.AutoLunch, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile.AutoLunchTime, tblProfile.ForcedInOut, tblProfile.SnapT"& _ 
                "oEnable, tblProfile.OnTimeEnable, tblProfile.AltID, tblProfile.Title, tblProfile."& _ 
                "DateStart, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile.DateEnd, tblProfile.PayRate, tblProfile.QuickbooksID, tb"& _ 
                "lProfile.ptrCompany, tblProfile.ptrShift, tblProfile.ptrDepartment, tblProfile.pt"& _ 
                "rPayType, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile.ptrHoliday, tblProfile.ptrLocation, tblProfile.Prompt1En"& _ 
                "able, tblProfile.ptrJob1, tblProfile.DeptChangeEnable, tblProfile.ShiftChangeEnab"& _ 
                "le, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblProfile.KeyCodeEnable, tblProfile.KeyCode, tblProfile.Deleted, "& _ 
                "tblProfile.[Exception], tblPayType.NamePayType, tblCompany.NameCompany, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         t"& _ 
                "blDepartment.NameDepartment, tblLocation.NameLocation, tblShift.NameShift, tblOve"& _ 
                "rtime.NameOvertime, tblHolidays.NameHoliday"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            ((((((((tblProfile I"& _ 
                "NNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblPayType ON tblProfile.ptrPayType = tblPayType.idxPayType) INN"& _ 
                "ER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblCompany ON tblProfile.ptrCompany = tblCompany.idxCompa"& _ 
                "ny) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblDepartment ON tblProfile.ptrDepartment = tblDepartment.idxDe"& _ 
                "partment) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblLocation ON tblProfile.ptrLocation = tblLocatio"& _ 
                "n.idxLocation) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblPerson ON tblProfile.ptrPerson = tblPerson.idxPerson)"& _ 
                " INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblShift ON tblProfile.ptrShift = tblShift.idxShift) INNER J"& _ 
                "OIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblOvertime ON tblPayType.ptrOvertime = tblOvertime.idxOverti"& _ 
                "me) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         tblHolidays ON tblProfile.ptrHoliday = tblHolidays.idxHolid"& _ 
                "ay)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (tblProfile.Active = True)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT        idxProfile, ptrPerson, UserID, NameDisplay, NameLong, iButton, "& _ 
                "iButtonFamily, iButtonCS, iButtonColor, Active, ProfileType, IDEnable, PIN, PINE"& _ 
                "nable, AutoLunch, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         AutoLunchTime, ForcedInOut, SnapToEnable, OnTimeEnab"& _ 
                "le, AltID, Title, DateStart, DateEnd, PayRate, QuickbooksID, ptrCompany, ptrShift"& _ 
                ", ptrDepartment, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         ptrPayType, ptrHoliday, ptrLocation, Prompt1Enable, ptrJob1, DeptC"& _ 
                "hangeEnable, ShiftChangeEnable, KeyCodeEnable, KeyCode, Deleted, [Exception]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM      "& _ 
                "      tblProfile"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (Active = True)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DSReports.tblProfileDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByptrCompany(ByVal dataTable As DSReports.tblProfileDataTable, ByVal ptrCompany As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (ptrCompany.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(ptrCompany.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByptrDept(ByVal dataTable As DSReports.tblProfileDataTable, ByVal ptrDepartment As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (ptrDepartment.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(ptrDepartment.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByptrLocation(ByVal dataTable As DSReports.tblProfileDataTable, ByVal ptrLocation As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (ptrLocation.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(ptrLocation.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByptrShift(ByVal dataTable As DSReports.tblProfileDataTable, ByVal ptrShift As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (ptrShift.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(ptrShift.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillwActive(ByVal dataTable As DSReports.tblProfileDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDatawActive() As DSReports.tblProfileDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Dim dataTable As DSReports.tblProfileDataTable = New DSReports.tblProfileDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByActiveProfile() As DSReports.tblProfileDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            Dim dataTable As DSReports.tblProfileDataTable = New DSReports.tblProfileDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
