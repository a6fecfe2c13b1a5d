' A form that builds and edits export definition files: plain-text ".DEF" files in the ExportDef
' folder under the data root, holding "Key: value" lines followed by a "Fields:" list. On load it
' points both connection strings at the resolved paths, reads the serial number and ends the
' program unless it is usable, then lists the existing definitions and shows default values. The
' three table adapters serve twice: they fill the grid of available fields for the checked
' information type, and they look up saved field indexes when a definition is reloaded.
' CreateExportDef writes the same keys that cboxDefinitions_SelectedIndexChanged parses, in an
' order the parser depends on.
Option Strict Off
Option Explicit On

Imports System.Data
Imports System.IO

Public Class FrmMain
    ''' <summary>
    ''' Each adapter serves a whole-table query (GetBySorted) for the available grid and a
    ''' single-row lookup (GetByIdx) when saved fields are restored.
    ''' </summary>
    Dim taExport As New tpUserDefined.dsExportFieldTableAdapters.tblTransTableAdapter
    Dim taTotals As New tpUserDefined.dsExportFieldTableAdapters.tblSummaryTableAdapter
    Dim taProfile As New tpUserDefined.dsExportFieldTableAdapters.tblProfileTableAdapter
    ''' <summary>
    ''' Holds whichever field table FilldgvAvailable loaded most recently, replaced on every call.
    ''' </summary>
    Dim dtExport As DataTable

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' On failure the form stays open so the user can correct the name; on success End closes
        ' the whole program.
        If Not CreateExportDef() Then Exit Sub
        MsgBox("The export definition was created successfully!", vbInformation)
        End
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        End
    End Sub

    Private Sub FrmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim dbExport As String

            'set databases to test table
            Dim taSystem As New dstpDataTableAdapters.tblSystemTableAdapter

            MsgBox("GetAppPath")
            TPGetAppPath()
            MsgBox("GetDataPath")
            TPGetDataPath()
            MsgBox("Set Connection Strings")
            ' The data source inside the saved connection string is replaced with the resolved
            ' database path and saved, so it must run after TPGetDataPath.
            My.Settings("tpDataConnectionString") = TPChangeDatabaseDataSource(My.Settings("tpDataConnectionString"), TPDataPath.Database)
            My.Settings.Save()
            My.Settings("tpExportFieldsConnectionString") = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & tpAppPath.Root & "\Database\tpExportFields.mdb"
            My.Settings.Save()

            ' Set only after the settings are rewritten, so GetSN reads from the resolved
            ' database.
            taSystem.Connection.ConnectionString = My.Settings("tpDataConnectionString")

            Dim sn As String
            'Check Serial Number
            MsgBox("Get SN")
            sn = taSystem.GetSN
            'if the sn code is proper registered then get the first 4 num which represents the version
            If sn.Length > 3 Then
                Dim strVersion As String = sn.Substring(0, 4)
                If IsNumeric(strVersion) Then
                    Select Case strVersion
                        Case "3005"
                            MsgBox("The User Defined Export is not available in the 'Retail' version of ZalvaRex IV." & vbCrLf & vbCrLf & "You must upgrade in order to use this feature.", vbInformation)
                            End
                    End Select
                Else
                    MsgBox("The ZalvaRex software has not been registered." & vbCrLf & vbCrLf & "In order to run ZalvaRex User Defined Export you must registered the product first.", vbCritical)
                    End
                End If
            Else
                MsgBox("The ZalvaRex software has not been registered." & vbCrLf & vbCrLf & "In order to run ZalvaRex User Defined Export you must registered the product first.", vbCritical)
                End
            End If
            'check to make sure the export db exists
            dbExport = tpAppPath.Root & "\Database\tpExportFields.mdb"
            ' Checked only after the connection string is already built, so a missing file ends
            ' the program before any adapter query is run against it.
            If Not File.Exists(dbExport) Then
                MsgBox("The file export field database does not exist." & vbCrLf & vbCrLf & "Reinstall and update ZalvaRex Central to correct this issue.", vbExclamation)
                End
            End If

            MsgBox("Fill combo box")
            'fill combobox with all of the defined exports
            FillCboxDefinitions()
            MsgBox("Fill Definitions")
            DisplayDefinition(-1)

        Catch ex As Exception
            ' Any exception is only reported, and the form then opens with whatever was filled
            ' before the failure.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnAddField_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddField.Click
        Dim row As DataGridViewRow
        ' Needs a selected row, since indexing SelectedRows(0) with none selected throws; adding
        ' the same field twice gives two identical included rows.
        row = dgvAvailable.SelectedRows(0)
        ' Copies index, field name, logical name and description, the same column order both grids
        ' use.
        dgvIncluded.Rows.Add(row.Cells(0).Value, row.Cells(1).Value, row.Cells(2).Value, row.Cells(3).Value)
        row = Nothing
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Dim row As DataGridViewRow
        row = dgvIncluded.SelectedRows(0)
        dgvIncluded.Rows.Remove(dgvIncluded.SelectedRows(0))
        row = Nothing
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        ' If the dialog is cancelled, SelectedPath keeps its prior value, so the text box is reset
        ' to the last chosen folder.
        fbdFileLocation.ShowDialog()
        txtFileLocation.Text = fbdFileLocation.SelectedPath
    End Sub

    ''' <summary>
    ''' Returns False only when a new definition has a blank name; every other path overwrites the
    ''' file and returns True.
    ''' </summary>
    Function CreateExportDef() As Boolean
        'create the export definition file
        Dim defText As String = ""
        Dim txtFile As String = ""
        Dim DefFile As String
        DefFile = ""
        If rbNew.Checked = True Then
            If txtExportName.Text.Trim = "" Then
                MsgBox("The export name can not be blank.", vbExclamation)
                Return False
            Else
                ' Root is concatenated directly, so it must end with a separator: root "D:\Data\"
                ' and name "Weekly" give "D:\Data\ExportDef\tpExp_Weekly.DEF".
                txtFile = TPDataPath.Root & "ExportDef\tpExp_" & txtExportName.Text.Trim & ".DEF"
            End If
        Else
            ' In modify mode the combo text names the file, so saving replaces the definition that
            ' was loaded.
            txtFile = TPDataPath.Root & "ExportDef\tpExp_" & cboxDefinitions.Text.Trim & ".DEF"
        End If
        If File.Exists(txtFile) Then
            File.Delete(txtFile)
        End If
        defText = defText & "File Location: " & txtFileLocation.Text & vbCrLf
        defText = defText & "File Name: " & txtFileName.Text & vbCrLf
        defText = defText & "File Extension: " & txtFileExtension.Text & vbCrLf

        defText = defText & "File Type: "
        If rbComa.Checked Then
            defText = defText & "Comma" & vbCrLf
        Else
            defText = defText & "Tab" & vbCrLf
        End If

        ' The checked radio supplies the value; this line must come before "Fields:" because the
        ' loader uses it to choose which table to look fields up in.
        defText = defText & "Information Type: "
        If rbTrans.Checked Then defText = defText & "Transaction" & vbCrLf
        If rbSummary.Checked Then defText = defText & "Summary" & vbCrLf
        If rbProfile.Checked Then defText = defText & "Profile" & vbCrLf

        If chkHeader.Checked Then
            defText = defText & "Header: Yes" & vbCrLf
        Else
            defText = defText & "Header: No" & vbCrLf
        End If

        If chkSuppressIgnore.Checked Then
            defText = defText & "Ignore: Yes" & vbCrLf
        Else
            defText = defText & "Ignore: No" & vbCrLf
        End If

        defText = defText & "Time Format: "
        If rbHoursMinutes.Checked Then defText = defText & "Hours and Minutes" & vbCrLf
        If rbHundredths.Checked Then defText = defText & "Hundredths" & vbCrLf
        If rbMinutes.Checked = True Then defText = defText & "Minutes Only" & vbCrLf


        ' Everything after this marker is read back as field lines of the form "index,FieldName".
        defText = defText & "Fields:" & vbCrLf
        For Count As Integer = 0 To dgvIncluded.Rows.Count - 1
            ' Only the index and field name are stored; on reload the index alone is used and the
            ' other columns come from the database.
            defText = defText & dgvIncluded.Rows(Count).Cells(0).Value & "," & dgvIncluded.Rows(Count).Cells(1).Value & vbCrLf
        Next

        File.WriteAllText(txtFile, defText)
        Return True

    End Function

    Private Sub rbModify_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbModify.CheckedChanged
        If rbModify.Checked = True Then
            txtExportName.Visible = False
            lblExportName.Visible = False
            cboxDefinitions.Visible = True
            lblDefinitions.Visible = True
            ' Selecting the first definition raises SelectedIndexChanged, which loads that file
            ' into the form.
            DisplayDefinition(0)
        Else
            'whoops, it's second thought time, kick it back to the create new definition view
            txtExportName.Visible = True
            lblExportName.Visible = True
            cboxDefinitions.Visible = False
            lblDefinitions.Visible = False
            DisplayDefinition(-1)
        End If
    End Sub

    ''' <summary>
    ''' Any negative V shows defaults; any other value just selects the first saved definition, so
    ''' its size beyond the sign is unused.
    ''' </summary>
    Sub DisplayDefinition(ByVal V As Integer)
        If (V < 0) Then
            'display default values in window
            fbdFileLocation.SelectedPath = TPDataPath.Root & "Export"
            txtFileLocation.Text = fbdFileLocation.SelectedPath
            txtFileName.Text = "Export"
            txtFileExtension.Text = ".csv"
            ' Called directly because setting rbTrans.Checked raises CheckedChanged only when its
            ' value actually changes.
            FilldgvAvailable("Transaction Detail")
            txtExportName.Text = ""
            rbComa.Checked = True
            ' CheckedChanged fires for the radio being checked and for the one being cleared, and
            ' each handler refills the available grid.
            rbTrans.Checked = True
            rbMinutes.Checked = True
            chkHeader.Checked = False
            dgvIncluded.Rows.Clear()
        Else
            'display existing data into window
            If cboxDefinitions.Items.Count > 0 Then
                cboxDefinitions.SelectedIndex = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Always returns True; a value matching none of the three cases leaves the available grid
    ''' empty.
    ''' </summary>
    Function FilldgvAvailable(ByVal V As String) As Boolean
        FilldgvAvailable = True
        dgvAvailable.Rows.Clear()

        Select Case V
            Case "Transaction Detail"
                'fill the dgvAvailable with the trans tables fields
                dtExport = taExport.GetBySorted()
                For Count As Integer = 0 To dtExport.Rows.Count - 1
                    Dim row As DataRow = dtExport.Rows(Count)
                    ' These four columns match the order used by dgvIncluded, which lets
                    ' btnAddField copy cells by position.
                    dgvAvailable.Rows.Add(row("idxField"), row("FieldName"), row("LogicalName"), row("Description"))
                    row = Nothing
                Next
            Case "Transaction Summary"
                'fill the dgvAvailable with the summary table's fields
                dtExport = taTotals.GetBySorted()
                For Count As Integer = 0 To dtExport.Rows.Count - 1
                    Dim row As DataRow = dtExport.Rows(Count)
                    dgvAvailable.Rows.Add(row("idxField"), row("FieldName"), row("LogicalName"), row("Description"))
                    row = Nothing
                Next
            Case "Profile"
                'fill the dgvAvailable with the profile table's fields
                dtExport = taProfile.GetBySorted()
                For Count As Integer = 0 To dtExport.Rows.Count - 1
                    Dim row As DataRow = dtExport.Rows(Count)
                    dgvAvailable.Rows.Add(row("idxField"), row("FieldName"), row("LogicalName"), row("Description"))
                    row = Nothing
                Next
        End Select
    End Function

    Function FillCboxDefinitions() As Boolean
        FillCboxDefinitions = False
        'fill the cbox with all of the definitions
        Dim files() As String
        ' Throws if the ExportDef folder does not exist; during load that exception lands in the
        ' Catch there.
        files = Directory.GetFiles(TPDataPath.Root & "ExportDef", "tpExp_*.DEF")
        cboxDefinitions.Items.Clear()
        Dim filename As String
        For Count As Integer = 0 To files.GetUpperBound(0)
            filename = Path.GetFileNameWithoutExtension(files(Count))
            ' Replace removes every occurrence, so "tpExp_Weekly" becomes "Weekly", the same name
            ' CreateExportDef wraps back into a path.
            filename = filename.Replace("tpExp_", "")
            cboxDefinitions.Items.Add(filename)
        Next
    End Function

    Private Sub cboxDefinitions_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxDefinitions.SelectedIndexChanged
        'open the selected definition file
        'read each line, this should be laid ou like legacy, seperated by lines
        Dim txtFile As String
        ' Once the "Fields" line is seen this stays True for every remaining line.
        Dim found As Boolean = False
        Dim row As DataRow
        txtFile = cboxDefinitions.Text
        txtFile = TPDataPath.Root & "ExportDef\tpExp_" & txtFile & ".DEF"
        Dim setting As String
        Dim options As String
        Dim colIdx As Integer
        Dim value() As String
        Dim idxField As Integer
        Dim fileText As String() = File.ReadAllLines(txtFile)
        Dim dt As DataTable
        dgvIncluded.Rows.Clear()
        For Count As Integer = 0 To fileText.GetUpperBound(0)
            If fileText(Count).Contains(":") Then
                ' Splitting at the first colon keeps colons inside values: "File Location:
                ' C:\Exports" gives setting "File Location" and options "C:\Exports".
                colIdx = fileText(Count).IndexOf(":")
                setting = fileText(Count).Substring(0, colIdx)
                options = fileText(Count).Substring(colIdx + 1)
                options = options.Trim
                Select Case setting
                    Case "File Location"
                        txtFileLocation.Text = options
                    Case "File Name"
                        txtFileName.Text = options
                    Case "File Extension"
                        txtFileExtension.Text = options
                    Case "File Type"
                        ' Any value other than "Comma" selects tab.
                        If options = "Comma" Then rbComa.Checked = True Else rbtab.Checked = True
                    Case "Information Type"
                        ' Checking one of these radios raises its CheckedChanged, so loading a
                        ' definition also refills the available grid for that type.
                        If options = "Transaction" Then rbTrans.Checked = True
                        If options = "Summary" Then rbSummary.Checked = True
                        If options = "Profile" Then rbProfile.Checked = True
                    Case "Header"
                        If options = "Yes" Then chkHeader.Checked = True Else chkHeader.Checked = False
                    Case "Ignore"
                        If options = "Yes" Then chkSuppressIgnore.Checked = True Else chkSuppressIgnore.Checked = False
                    Case "Time Format"
                        If options = "Hours and Minutes" Then rbHoursMinutes.Checked = True
                        If options = "Hundredths" Then rbHundredths.Checked = True
                        If options = "Minutes Only" Then rbMinutes.Checked = True
                    Case "Fields"
                        found = True
                End Select
            End If

            ' Also runs for the "Fields:" line itself, but "Fields:" is not numeric, so nothing is
            ' added for it.
            If found Then
                'start picking up the dgvIncluded data
                value = fileText(Count).Split(",")
                ' Lines whose first value is not numeric are skipped.
                If IsNumeric(value(0)) Then
                    idxField = CInt(value(0))
                    ' The lookup table follows the information type set earlier in the file, which
                    ' is why CreateExportDef writes that line before the field list.
                    If rbTrans.Checked Then

                        dt = taExport.GetByIdx(idxField)
                        ' An index with no matching row is dropped without notice.
                        If dt.Rows.Count > 0 Then
                            row = dt.Rows(0)
                            dgvIncluded.Rows.Add(row("idxField"), row("FieldName"), row("LogicalName"), row("Description"))
                            row = Nothing
                        End If
                    End If
                    If rbSummary.Checked Then
                        dt = taTotals.GetByIdx(idxField)
                        If dt.Rows.Count > 0 Then
                            row = dt.Rows(0)
                            dgvIncluded.Rows.Add(row("idxField"), row("FieldName"), row("LogicalName"), row("Description"))
                            row = Nothing
                        End If
                    End If
                    If rbProfile.Checked Then
                        dt = taProfile.GetByIdx(idxField)
                        If dt.Rows.Count > 0 Then
                            row = dt.Rows(0)
                            dgvIncluded.Rows.Add(row("idxField"), row("FieldName"), row("LogicalName"), row("Description"))
                            row = Nothing
                        End If
                    End If
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Fires both when this radio is checked and when it is cleared.
    ''' </summary>
    Private Sub rbTrans_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbTrans.CheckedChanged
        FilldgvAvailable("Transaction Detail")
    End Sub

    Private Sub rbSummary_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbSummary.CheckedChanged
        FilldgvAvailable("Transaction Summary")
    End Sub

    Private Sub rbProfile_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbProfile.CheckedChanged
        FilldgvAvailable("Profile")
    End Sub
End Class
