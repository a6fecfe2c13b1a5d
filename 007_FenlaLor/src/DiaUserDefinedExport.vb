' Lets the user build, edit and delete user-defined export definitions, each stored as a
' plain-text tpExp_<name>.DEF file in the ExportDef folder under the data path. On load the form
' points three table adapters at the export-field database, runs the registration and file checks,
' lists existing definitions and resets the editor to New mode. The checked information type
' (transaction, summary or profile) decides which adapter fills the available-fields grid, and
' fields are copied from there into the included grid. Saving writes the controls as "Key: value"
' lines followed by a Fields section. Selecting a definition parses those lines back into the
' controls and looks each listed field up again by its index. The Loading_F flag stops grid
' refills while the load sequence changes radio buttons.
Imports FenlaLor.dsExportFieldsTableAdapters

Public Class DiaUserDefinedExport
    ''' <summary>
    ''' All three adapters read the same export-field database; the Load handler sets the connection
    ''' string on each, and this must happen before any of their queries run.
    ''' </summary>
    Private taExport As New tblTransTableAdapter
    Private taTotals As New tblSummaryTableAdapter
    Private taProfile As New tblProfileTableAdapter
    ''' <summary>
    ''' Starts True so that radio-button events raised while the form is set up do not refill the
    ''' grids; Load clears it once setup is done.
    ''' </summary>
    Private Loading_F As Boolean = True
    ''' <summary>
    ''' Holds the last field table fetched by FilldgvAvailable.
    ''' </summary>
    Private dtExport As DataTable

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click

        ' CreateExportDef returns the Boolean default False on every validation exit, which keeps
        ' the dialog open for correction.
        If CreateExportDef() = False Then
            Exit Sub
        End If

        ' The message depends only on the mode; in both modes the file has already been written by
        ' this point.
        If rbNew.Checked = True Then
            MsgBox("The export definition was created successfully!", MsgBoxStyle.Information)
        Else
            MsgBox("All changes where to this export definition were saved successfully!", MsgBoxStyle.Information)
        End If

        Me.Close()
    End Sub

    Private Sub DiaUserDefinedExport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Loading_F = True
        Dim strAppPath As String
        Dim strFilePath As String
        Dim SN As String
        Try
            ' The connection string is rebuilt from the install root on every load and saved back
            ' into settings, so the adapters follow the current install location.
            strAppPath = tpAppPath.Root & "\Database\tpExportFields.mdb"
            My.Settings.Item("tpExportFieldsConnectionString") = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strAppPath & ";Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DATABASE_PASSWORD"
            My.Settings.Save()

            ' FilldgvAvailable and the definition reader both query through these adapters, so
            ' this assignment must come before them.
            taExport.Connection.ConnectionString = CStr(My.Settings.Item("tpExportFieldsConnectionString"))
            taTotals.Connection.ConnectionString = CStr(My.Settings.Item("tpExportFieldsConnectionString"))
            taProfile.Connection.ConnectionString = CStr(My.Settings.Item("tpExportFieldsConnectionString"))

            ' Registration gate: an SN shorter than four characters or a non-numeric
            ' four-character prefix shows the not-registered message, and the prefix "3005" shows
            ' the upgrade message. Each of these paths ends with End, which stops the whole
            ' application and not just this dialog.
            If tpSysInfo.SN.Length > 3 Then
                SN = tpSysInfo.SN.Substring(0, 4)
                If IsNumeric(SN) = True Then
                    Select Case SN
                        Case "3005"
                            MsgBox(MLString.ml_string(1106, "The User-Defined Export is not available in the 'Retail' version of ZalvaRex IV.") & vbCrLf & vbCrLf &
                                   MLString.ml_string(1107, "You must upgrade in order to use this feature."), MsgBoxStyle.Information)
                            End
                    End Select
                Else
                    MsgBox(MLString.ml_string(1108, "The ZalvaRex software has not been registered.") & vbCrLf & vbCrLf &
                           MLString.ml_string(1109, "In order to run ZalvaRex User-Defined Export you must registered the product first."), MsgBoxStyle.Critical)
                    End
                End If
            Else
                MsgBox(MLString.ml_string(1108, "The ZalvaRex software has not been registered.") & vbCrLf & vbCrLf &
                           MLString.ml_string(1109, "In order to run ZalvaRex User-Defined Export you must registered the product first."), MsgBoxStyle.Critical)
                End
            End If

            ' A missing database file also ends the application; this check runs only after the
            ' registration gate has passed.
            strFilePath = tpAppPath.Root & "\Database\tpExportFields.mdb"
            If System.IO.File.Exists(strFilePath) = False Then
                MsgBox(MLString.ml_string(1110, "The file export field database does not exist.") & vbCrLf & vbCrLf &
                       MLString.ml_string(1111, "Reinstall and update ZalvaRex Central to correct this issue."), MsgBoxStyle.Exclamation)
                End
            End If

            ' Order matters here. FillCboxDefinitions may check rbNew, and DisplayDefinition(-1)
            ' checks rbTrans and the other radio buttons, which raises their CheckedChanged
            ' handlers. While Loading_F is still True, their FilldgvAvailable calls return at
            ' once, so the only real fill happens after the flag is cleared.
            Call FillCboxDefinitions()
            Call DisplayDefinition(-1)
            Loading_F = False
            Call FilldgvAvailable("Transaction Detail")

        Catch ex As Exception
            ' Clears the flag so later radio changes still refill the grids after a failed setup,
            ' for example when GetFiles finds no ExportDef folder.
            Loading_F = False
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnAddField_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddField.Click
        Dim dgvRow As DataGridViewRow

        ' Only the first selected row is copied, and nothing checks the included grid, so the same
        ' field can be added more than once.
        If dgvAvailable.SelectedRows.Count = 0 Then
            Exit Sub
        End If

        dgvRow = dgvAvailable.SelectedRows.Item(0)
        ' Copies the four columns (index, field name, logical name, description) in the column
        ' order both grids share.
        dgvIncluded.Rows.Add(dgvRow.Cells.Item(0).Value, dgvRow.Cells.Item(1).Value, dgvRow.Cells.Item(2).Value, dgvRow.Cells.Item(3).Value)

        dgvRow = Nothing
    End Sub

    Private Sub btnRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Dim dgvRow As DataGridViewRow

        If dgvIncluded.SelectedRows.Count = 0 Then
            Exit Sub
        End If

        dgvRow = dgvIncluded.SelectedRows.Item(0)
        dgvIncluded.Rows.Remove(dgvIncluded.SelectedRows.Item(0))

        dgvRow = Nothing
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        ' The chosen folder is only shown in the text box; CreateExportDef saves whatever text
        ' that box holds.
        If fbdFileLocation.ShowDialog() = DialogResult.OK Then
            txtFileLocation.Text = fbdFileLocation.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Builds the definition text and writes it to disk. Returns True only after the write
    ''' succeeds, and the default False on any early exit.
    ''' </summary>
    Public Function CreateExportDef() As Boolean
        Dim fileDefinition As String
        Dim fileName As String
        Dim filePath As String

        fileDefinition = ""
        fileName = ""
        filePath = ""

        ' An empty included grid stops the save before any file is touched.
        If dgvIncluded.Rows.Count = 0 Then
            MsgBox("No fields were added to this definition." & vbCrLf & vbCrLf & "Add one or more fields that you want to be exported with this User-Defined export.", MsgBoxStyle.Information)
            Exit Function
        End If

        If rbNew.Checked = True Then
            If txtExportName.Text.Trim = "" Then
                MsgBox(MLString.ml_string(1112, "The export name can not be blank."), MsgBoxStyle.Exclamation)
                Exit Function
            End If
            ' Example: the name "Payroll" gives Root & "ExportDef\tpExp_Payroll.DEF", and
            ' FillCboxDefinitions later strips the prefix and extension to list it as "Payroll".
            filePath = TPRegistryMod.TPDataPath.Root & "ExportDef\tpExp_" & txtExportName.Text.Trim & ".DEF"
            If System.IO.File.Exists(filePath) = True Then
                ' Declining the replace prompt leaves the existing file untouched.
                If MsgBox("An export definition with this name already exists." & vbCrLf & vbCrLf & "Do you want to replace it?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) <> MsgBoxResult.Yes Then
                    Exit Function
                End If
            End If
        Else
            ' In Modify mode the target is the selected definition, so it is overwritten without a
            ' prompt.
            If cboxDefinitions.Text.Trim = "" Then
                Exit Function
            End If

            filePath = TPRegistryMod.TPDataPath.Root & "ExportDef\tpExp_" & cboxDefinitions.Text.Trim & ".DEF"
        End If

        If System.IO.File.Exists(filePath) = True Then
            System.IO.File.Delete(filePath)
        End If

        ' Each setting is written as one "Key: value" line. The reader splits at the first colon,
        ' so a location such as C:\Exports still yields the key "File Location" and the value
        ' "C:\Exports".
        fileDefinition = fileDefinition & "File Location: " & txtFileLocation.Text & vbCrLf
        fileDefinition = fileDefinition & "File Name: " & txtFileName.Text & vbCrLf
        fileDefinition = fileDefinition & "File Extension: " & txtFileExtension.Text & vbCrLf

        fileDefinition = fileDefinition & "File Type: "
        ' Any state other than rbComa is saved as Tab, and the reader maps any value except
        ' "Comma" to rbtab.
        If rbComa.Checked = True Then
            fileDefinition = fileDefinition & "Comma" & vbCrLf
        Else
            fileDefinition = fileDefinition & "Tab" & vbCrLf
        End If

        ' This line must come before the Fields section. When the reader checks the matching radio
        ' button, FilldgvAvailable clears the included grid, so any fields read earlier would be
        ' lost.
        fileDefinition = fileDefinition & "Information Type: "
        If rbTrans.Checked = True Then
            fileDefinition = fileDefinition & "Transaction" & vbCrLf
        End If
        If rbSummary.Checked = True Then
            fileDefinition = fileDefinition & "Summary" & vbCrLf
        End If
        If rbProfile.Checked = True Then
            fileDefinition = fileDefinition & "Profile" & vbCrLf
        End If

        If chkHeader.Checked = True Then
            fileDefinition = fileDefinition & "Header: Yes" & vbCrLf
        Else
            fileDefinition = fileDefinition & "Header: No" & vbCrLf
        End If

        If chkSuppressIgnore.Checked = True Then
            fileDefinition = fileDefinition & "Ignore: Yes" & vbCrLf
        Else
            fileDefinition = fileDefinition & "Ignore: No" & vbCrLf
        End If

        ' The key and value are written in English, because the reader compares against the English
        ' texts "Time Format", "Hours and Minutes", "Hundredths" and "Minutes Only".
        fileDefinition = fileDefinition & "Time Format: "
        If rbHoursMinutes.Checked = True Then
            fileDefinition = fileDefinition & "Hours and Minutes" & vbCrLf
        End If
        If rbHundredths.Checked = True Then
            fileDefinition = fileDefinition & "Hundredths" & vbCrLf
        End If
        If rbMinutes.Checked = True Then
            fileDefinition = fileDefinition & "Minutes Only" & vbCrLf
        End If

        ' Each field is written as "index,FieldName". The reader uses only the index and looks the
        ' other columns up again, so a line such as "12,EmpName" becomes a lookup of index 12.
        fileDefinition = fileDefinition & "Fields:" & vbCrLf
        For i As Integer = 0 To dgvIncluded.Rows.Count - 1
            fileDefinition = fileDefinition & dgvIncluded.Rows.Item(i).Cells(0).Value & "," & dgvIncluded.Rows.Item(i).Cells(1).Value & vbCrLf
        Next

        ' WriteAllText creates the file or overwrites it; it throws if the ExportDef folder is
        ' missing, and nothing here catches that.
        System.IO.File.WriteAllText(filePath, fileDefinition)

        CreateExportDef = True
    End Function

    ''' <summary>
    ''' Switches between typing a new name and picking an existing definition; Delete is offered
    ''' only in Modify mode.
    ''' </summary>
    Private Sub rbModify_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbModify.CheckedChanged
        If rbModify.Checked = True Then
            txtExportName.Visible = False
            lblExportName.Visible = False
            cboxDefinitions.Visible = True
            lblDefinitions.Visible = True
            btnDelete.Visible = True
            ' Loads the first listed definition into the controls.
            Call DisplayDefinition(0)
        Else
            txtExportName.Visible = True
            lblExportName.Visible = True
            cboxDefinitions.Visible = False
            btnDelete.Visible = False
            lblDefinitions.Visible = False
            ' Resets every control to the New-mode defaults.
            Call DisplayDefinition(-1)
        End If
    End Sub

    ''' <summary>
    ''' A negative V resets the editor to its defaults; any other value loads the first definition
    ''' in the list, if there is one.
    ''' </summary>
    Public Sub DisplayDefinition(ByVal V As Integer)
        If V < 0 Then
            fbdFileLocation.SelectedPath = TPRegistryMod.TPDataPath.Root & "Export"
            txtFileLocation.Text = fbdFileLocation.SelectedPath
            txtFileName.Text = "Export"
            txtFileExtension.Text = ".csv"
            ' During Load this call returns at once because Loading_F is still set.
            Call FilldgvAvailable("Transaction Detail")
            txtExportName.Text = ""
            ' Defaults are comma-separated output, transaction data, minutes-only time and no
            ' header; chkSuppressIgnore keeps its current state.
            rbComa.Checked = True
            rbTrans.Checked = True
            rbMinutes.Checked = True
            chkHeader.Checked = False
            dgvIncluded.Rows.Clear()
        Else
            If cboxDefinitions.Items.Count > 0 Then
                ' Setting SelectedIndex to its current value raises no SelectedIndexChanged event,
                ' so the handler is called directly to reload index 0.
                If cboxDefinitions.SelectedIndex = 0 Then
                    Call cboxDefinitions_SelectedIndexChanged(cboxDefinitions, EventArgs.Empty)
                Else
                    cboxDefinitions.SelectedIndex = 0
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Refills the available grid from the adapter chosen by V and clears the included grid,
    ''' because its fields belong to the previous type. While Loading_F is set it returns False
    ''' without doing anything; an unrecognised V clears only the available grid.
    ''' </summary>
    Public Function FilldgvAvailable(ByVal V As String) As Boolean
        If Loading_F = True Then
            Exit Function
        End If
        FilldgvAvailable = True

        dgvAvailable.Rows.Clear()
        Select Case V

            Case "Transaction Detail"
                dgvIncluded.Rows.Clear()
                ' Each row returned by GetBySorted becomes one grid row, with the same four
                ' columns that the included grid uses.
                dtExport = taExport.GetBySorted

                With dtExport
                    For i As Integer = 0 To dtExport.Rows.Count - 1
                        Dim drowExport As DataRow = dtExport.Rows(i)
                        dgvAvailable.Rows.Add(drowExport.Item("idxField"), drowExport.Item("FieldName"), drowExport.Item("LogicalName"), drowExport.Item("Description"))
                        drowExport = Nothing
                    Next
                End With
            Case "Transaction Summary"
                dgvIncluded.Rows.Clear()
                dtExport = taTotals.GetBySorted
                With dtExport
                    For i As Integer = 0 To dtExport.Rows.Count - 1
                        Dim drowExport As DataRow = dtExport.Rows(i)
                        dgvAvailable.Rows.Add(drowExport.Item("idxField"), drowExport.Item("FieldName"), drowExport.Item("LogicalName"), drowExport.Item("Description"))
                        drowExport = Nothing
                    Next
                End With
            Case "Profile"
                dgvIncluded.Rows.Clear()
                dtExport = taProfile.GetBySorted
                With dtExport
                    For i As Integer = 0 To dtExport.Rows.Count - 1
                        Dim drowExport As DataRow = dtExport.Rows(i)
                        dgvAvailable.Rows.Add(drowExport.Item("idxField"), drowExport.Item("FieldName"), drowExport.Item("LogicalName"), drowExport.Item("Description"))
                        drowExport = Nothing
                    Next
                End With
        End Select

    End Function

    ''' <summary>
    ''' Lists definition names from the ExportDef folder. With no files it forces New mode and hides
    ''' Modify, so the user cannot pick from an empty list. Nothing in it sets the return value to
    ''' True.
    ''' </summary>
    Public Function FillCboxDefinitions() As Boolean
        Dim arrayFiles As String()
        Dim fileName As String

        FillCboxDefinitions = False

        ' When the folder is missing GetFiles throws, and during Load the Catch there shows the
        ' message.
        arrayFiles = (System.IO.Directory.GetFiles((TPRegistryMod.TPDataPath.Root & "ExportDef"), "tpExp_*.DEF"))
        cboxDefinitions.Items.Clear()
        cboxDefinitions.Text = ""
        If arrayFiles.Length > 0 Then


            For i As Integer = 0 To arrayFiles.GetUpperBound(0)
                fileName = System.IO.Path.GetFileNameWithoutExtension(arrayFiles(i))
                ' Example: "tpExp_Payroll.DEF" becomes "Payroll" once GetFileNameWithoutExtension
                ' and this Replace have run.
                fileName = fileName.Replace("tpExp_", "")
                cboxDefinitions.Items.Add(fileName)
            Next
        Else
            rbNew.Checked = True
            rbModify.Visible = False
        End If
    End Function

    ''' <summary>
    ''' Parses the selected .DEF file line by line. Lines with a colon set the matching control, and
    ''' every line from "Fields:" onward is also read as a field entry.
    ''' </summary>
    Private Sub cboxDefinitions_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxDefinitions.SelectedIndexChanged
        Dim fileName As String
        Dim arrayContent() As String
        Dim seperatorIndex As Integer
        Dim lineName As String
        Dim lineContent As String
        Dim idxField As Integer
        Dim reconItems() As String
        Dim dtExportTemp As DataTable
        Dim start_F As Boolean = False

        fileName = cboxDefinitions.Text
        fileName = TPRegistryMod.TPDataPath.Root & "ExportDef\tpExp_" & fileName & ".DEF"
        ' ReadAllLines throws if the file was removed after the list was filled, and nothing in
        ' this handler catches that.
        arrayContent = System.IO.File.ReadAllLines(fileName)
        dgvIncluded.Rows.Clear()

        For i As Integer = 0 To arrayContent.GetUpperBound(0)
            If arrayContent(i).Contains(":") = True Then
                seperatorIndex = arrayContent(i).IndexOf(":")
                ' Splits at the first colon only. Keys that match no case fall through the Select
                ' Case, so a field line that happens to contain a colon does no harm.
                lineName = arrayContent(i).Substring(0, seperatorIndex)
                lineContent = arrayContent(i).Substring(seperatorIndex + 1)
                lineContent = lineContent.Trim

                ' Keys are matched against the exact texts that CreateExportDef writes.
                Select Case lineName
                    Case "File Location"
                        txtFileLocation.Text = lineContent

                    Case "File Name"
                        txtFileName.Text = lineContent

                    Case "File Extension"
                        txtFileExtension.Text = lineContent

                    Case "File Type"
                        If lineContent = "Comma" Then
                            rbComa.Checked = True
                        Else
                            rbtab.Checked = True
                        End If

                    Case "Information Type"
                        ' Checking a different type raises its CheckedChanged handler, which
                        ' refills the available grid and clears the included one; fields come
                        ' later in the file, so they are not lost.
                        If lineContent = "Transaction" Then
                            rbTrans.Checked = True
                        End If
                        If lineContent = "Summary" Then
                            rbSummary.Checked = True
                        End If
                        If lineContent = "Profile" Then
                            rbProfile.Checked = True
                        End If

                    Case "Header"
                        If lineContent = "Yes" Then
                            chkHeader.Checked = True
                        Else
                            chkHeader.Checked = False
                        End If

                    Case "Ignore"
                        If lineContent = "Yes" Then
                            chkSuppressIgnore.Checked = True
                        Else
                            chkSuppressIgnore.Checked = False
                        End If

                    Case "Time Format"
                        If lineContent = "Hours and Minutes" Then
                            rbHoursMinutes.Checked = True
                        End If
                        If lineContent = "Hundredths" Then
                            rbHundredths.Checked = True
                        End If
                        If lineContent = "Minutes Only" Then
                            rbMinutes.Checked = True
                        End If
                    Case "Fields"
                        ' The "Fields:" line itself is also split below, but it fails the numeric
                        ' test, so only the lines after it add rows.
                        start_F = True

                End Select
            End If

            If start_F = True Then
                reconItems = arrayContent(i).Split(CChar(","))

                ' A line is skipped when its text before the first comma is not numeric.
                If IsNumeric(reconItems(0)) Then
                    ' CShort below throws for an index outside the Short range, that is, above
                    ' 32767.
                    idxField = CInt(reconItems(0))

                    ' The field is looked up in the table for the type checked earlier. An index
                    ' with no matching row is dropped silently, so fields missing from the
                    ' database do not appear in the loaded definition.
                    If rbTrans.Checked = True Then
                        dtExportTemp = taExport.GetByIdx(CShort(idxField))
                        If dtExportTemp.Rows.Count > 0 Then
                            Dim drowExport As DataRow
                            drowExport = dtExportTemp.Rows.Item(0)
                            dgvIncluded.Rows.Add(drowExport.Item("idxField"), drowExport.Item("FieldName"), drowExport.Item("LogicalName"), drowExport.Item("Description"))
                            drowExport = Nothing
                        End If
                    End If
                    If rbSummary.Checked = True Then
                        dtExportTemp = taTotals.GetByIdx(CShort(idxField))
                        If dtExportTemp.Rows.Count > 0 Then
                            Dim drowExport As DataRow
                            drowExport = dtExportTemp.Rows.Item(0)
                            dgvIncluded.Rows.Add(drowExport.Item("idxField"), drowExport.Item("FieldName"), drowExport.Item("LogicalName"), drowExport.Item("Description"))
                            drowExport = Nothing
                        End If
                    End If
                    If rbProfile.Checked = True Then
                        dtExportTemp = taProfile.GetByIdx(CShort(idxField))
                        If dtExportTemp.Rows.Count > 0 Then
                            Dim drowExport As DataRow
                            drowExport = dtExportTemp.Rows.Item(0)
                            dgvIncluded.Rows.Add(drowExport.Item("idxField"), drowExport.Item("FieldName"), drowExport.Item("LogicalName"), drowExport.Item("Description"))
                            drowExport = Nothing
                        End If
                    End If
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Each type radio button refills the available grid with its own field list.
    ''' </summary>
    Private Sub rbTrans_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbTrans.CheckedChanged
        Call FilldgvAvailable("Transaction Detail")
    End Sub

    Private Sub rbSummary_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbSummary.CheckedChanged
        Call FilldgvAvailable("Transaction Summary")
    End Sub

    Private Sub rbProfile_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbProfile.CheckedChanged
        Call FilldgvAvailable("Profile")
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim fileName As String
        ' tpAnswer is declared outside this form; the MsgBoxResult is stored there as its number
        ' in text form.
        tpAnswer = CStr(CInt(MsgBox("Are you sure you want to delete the User-Defined Export: " & vbCrLf & vbCrLf & cboxDefinitions.Text, MsgBoxStyle.YesNo Or MsgBoxStyle.Question)))

        ' 6 is the value of MsgBoxResult.Yes, so any other answer leaves the file in place.
        If CDbl(tpAnswer) = 6 Then
            fileName = cboxDefinitions.Text
            fileName = TPRegistryMod.TPDataPath.Root & "ExportDef\tpExp_" & fileName & ".DEF"
            If System.IO.File.Exists(fileName) Then
                System.IO.File.Delete(fileName)
            End If

            ' Reloads the list and shows the first remaining definition. If none remain,
            ' FillCboxDefinitions checks rbNew, which switches the form back to New mode.
            Call FillCboxDefinitions()
            Call DisplayDefinition(0)
        End If
    End Sub
End Class
