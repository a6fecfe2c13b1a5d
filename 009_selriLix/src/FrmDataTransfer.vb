' Copies this program's data folder into a Dropbox support folder, one folder per database, and
' can also copy past pay-period folders. On load, the form points the table adapters at the
' current database and checks the support period through UnderSupport. It then lists the companies
' and looks for the Dropbox folder, enabling the transfer button only when the support subfolder
' exists. The transfer writes an info text file to the data root, then copies the root files with
' TransferFiles and the named subfolders with CopyDirectory. After that it copies each checked pay
' period of the selected company, and DropBoxLoc carries the location found by Load to the
' transfer click.
Imports System.IO
Public Class FrmDataTransfer

    Dim dsData As New dstpData
    Dim taCompany As New dstpDataTableAdapters.tblCompanyTableAdapter
    Dim taSystem As New dstpDataTableAdapters.tblSystemTableAdapter
    ''' <summary>
    ''' Set only in Load, it ends as the Dropbox folder plus the support subfolder name, with no
    ''' trailing separator, so the transfer code appends "\" before each name.
    ''' </summary>
    Dim DropBoxLoc As String
    Private Sub btnTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransfer.Click
        Dim CompanyDir As String = ""
        Dim strInfo As String
        Dim strDBPath As String
        Dim SourceDir As String

        ' Written to the data root before any copying, so TransferFiles picks up tpInfo.txt along
        ' with the other root files.
        strInfo = GetCompleteInformation()

        File.WriteAllText(TPDataPath.Root & "tpInfo.txt", strInfo)


        Try
            ' Keeps only the last folder name of the database's directory, splitting on either
            ' slash. For example, a database at C:\Data\Acme\tp.mdb gives C:\Data\Acme, which
            ' splits into {C:, Data, Acme} with upper bound 2, so strDBPath becomes "Acme".
            strDBPath = Path.GetDirectoryName(TPDataPath.Database)
            Dim fldNames() As String = strDBPath.Split("\"c, "/"c)
            strDBPath = fldNames(fldNames.GetUpperBound(0))

            ' Each database's data goes into its own folder named after the database folder.
            CompanyDir = (DropBoxLoc & "\" & strDBPath)

            If Directory.Exists(CompanyDir) = False Then
                Directory.CreateDirectory(CompanyDir)
            End If
            Dim tB As String = ""
            ' Copies only the files directly in the root. A failure here shows the message, but
            ' the folder copies below still run.
            If TransferFiles(TPDataPath.Root, CompanyDir) Then
                MsgBox("The current transaction data was transferred successfully.", MsgBoxStyle.Information)
            Else
                MsgBox("Error transferring current transaction data!", MsgBoxStyle.Critical)
            End If

            ' Each named folder is copied only if it exists, recursively and with overwrite. An
            ' exception thrown by CopyDirectory jumps to the Catch, skips the remaining folders,
            ' and shows the same message as a root failure.
            If Directory.Exists(TPDataPath.Root & "\Backup") Then
                tB = CompanyDir & "\Backup"
                CopyDirectory(TPDataPath.Root & "\Backup", tB, True)
            End If

            If Directory.Exists(TPDataPath.Root & "\Extreme") Then
                tB = CompanyDir & "\Extreme"
                CopyDirectory(TPDataPath.Root & "\Extreme", tB, True)
            End If

            If Directory.Exists(TPDataPath.Root & "\Vetro") Then
                tB = CompanyDir & "\Vetro"
                CopyDirectory(TPDataPath.Root & "\Vetro", tB, True)
            End If


            If Directory.Exists(TPDataPath.Root & "\Export") Then
                tB = CompanyDir & "\Export"
                CopyDirectory(TPDataPath.Root & "\Export", tB, True)
            End If

            If Directory.Exists(TPDataPath.Root & "\ExportDef") Then
                tB = CompanyDir & "\ExportDef"
                CopyDirectory(TPDataPath.Root & "\ExportDef", tB, True)
            End If


        Catch

            MsgBox("Error transferring current transaction data!", MsgBoxStyle.Critical)

        End Try

        ' Past periods are copied only when the current-only box is cleared.
        If chkCurrent.Checked = False Then

            Try
                If cboxCompany.Text.Trim <> "" Then
                    ' The company folder sits directly under the data root, the same place
                    ' FillPayPeriods reads the period names from.
                    Dim TBCompanyDir As String = TPDataPath.Root & cboxCompany.Text
                    Dim tBackDir As String
                    Dim selPeriod As String

                    If Directory.Exists(CompanyDir & "\" & cboxCompany.Text) = False Then
                        Directory.CreateDirectory(CompanyDir & "\" & cboxCompany.Text)
                    End If
                    Dim K As Integer
                    ' Each checked period is copied to CompanyDir\company\period. The company
                    ' folder was created just above, so the parent check in CopyDirectory passes.
                    ' With nothing checked the loop runs zero times, yet the success message still
                    ' appears.
                    For K = 0 To clboxPayPeriods.CheckedItems.Count - 1
                        selPeriod = cboxCompany.Text & "\" & clboxPayPeriods.CheckedItems(K).ToString
                        SourceDir = TBCompanyDir & "\" & clboxPayPeriods.CheckedItems(K).ToString
                        tBackDir = CompanyDir & "\" & selPeriod
                        CopyDirectory(SourceDir, tBackDir, True)
                    Next
                    MsgBox("The selected past pay period data was transferred successfully.", MsgBoxStyle.Information)
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If

        ' The form closes after a transfer whatever the outcome.
        Me.Close()

    End Sub
    ''' <summary>
    ''' Returns True when every file that is not excluded was copied, and False on any exception;
    ''' files copied before the failure stay in place. The exclusion is a substring test in three
    ''' casings, so "backup.zip", "Data.Zip" and "zipcodes.txt" are skipped while "a.zIp" is copied.
    ''' </summary>
    Function TransferFiles(ByVal S As String, ByVal D As String) As Boolean
        Dim fileName As String
        Dim files() As String

        Try
            ' Lists only the top-level files. A missing source throws here and returns False. For
            ' an empty folder, GetUpperBound(0) is -1, so the loop is skipped and the function
            ' returns True.
            files = Directory.GetFiles(S)
            If System.IO.Directory.Exists(D) = False Then
                Directory.CreateDirectory(D)
            End If

            For i As Integer = 0 To files.GetUpperBound(0)
                fileName = Path.GetFileName(files(i))
                If fileName.Contains("zip") = False And fileName.Contains("Zip") = False And fileName.Contains("ZIP") = False Then
                    File.Copy(files(i), D & "\" & fileName, True)
                End If
            Next

            Return True

        Catch
            Return False
        End Try

    End Function

    Private Sub FrmDataTransfer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Rewrites the saved connection string's data source to the current database path and
        ' saves it before either adapter uses it.
        My.Settings("tpDataConnectionString") = TPChangeDatabaseDataSource(My.Settings("tpDataConnectionString"), TPDataPath.Database)
        My.Settings.Save()

        taCompany.Connection.ConnectionString = My.Settings("tpDataConnectionString")
        taSystem.Connection.ConnectionString = My.Settings("tpDataConnectionString")

        ' When support has lapsed, a message is shown, the form closes, and nothing else is
        ' loaded.
        If UnderSupport() = True Then
            taCompany.Fill(dsData.tblCompany)

            With dsData.tblCompany
                cboxCompany.Items.Clear()
                For i As Integer = 0 To (.Rows.Count - 1)
                    ' Companies are listed in table row order. Setting index 0 raises
                    ' SelectedIndexChanged, which fills the pay-period list.
                    cboxCompany.Items.Add(.Rows(i).Item("NameCompany"))

                Next
                If cboxCompany.Items.Count > 0 Then
                    cboxCompany.SelectedIndex = 0
                End If
            End With

            Dim bFound As Boolean = False
            Dim strBaseFolder As String = System.Environment.GetFolderPath(Environment.SpecialFolder.Personal)
            DropBoxLoc = strBaseFolder & "\Dropbox\"
            If Not Directory.Exists(DropBoxLoc) Then
                strBaseFolder = Path.GetDirectoryName(strBaseFolder)
                DropBoxLoc = strBaseFolder & "\Dropbox\"
                If Directory.Exists(DropBoxLoc) Then
                    bFound = True
                End If
            Else
                bFound = True
            End If

            ' The form is 250 high when transfer is unavailable and 260 when it is ready with the
            ' past-period group hidden; the checkbox handler switches to 500 when that group is
            ' shown.
            Me.Height = 250
            If bFound = True Then

                ' Transfer is enabled only when the support subfolder exists in Dropbox. Otherwise
                ' the form shows either the account message (Dropbox exists, no subfolder) or the
                ' create-account link (no Dropbox found).
                DropBoxLoc = DropBoxLoc & "ZalvaRex-Support"
                If Directory.Exists(DropBoxLoc) Then
                    lblDropAccount.Visible = False
                    lblTransfer.Visible = True
                    btnTransfer.Enabled = True
                    lblCreateAccount.Visible = False
                    LLDropbox.Visible = False
                    chkCurrent.Visible = True
                    gboxPast.Visible = False
                    Me.Height = 260
                    ' Refreshes the period list for the company already selected now that transfer
                    ' is possible.
                    FillPayPeriods()
                Else
                    lblDropAccount.Visible = True
                    lblTransfer.Visible = False
                    btnTransfer.Enabled = False
                    lblCreateAccount.Visible = False
                    LLDropbox.Visible = False
                End If
            Else
                lblDropAccount.Visible = False
                lblTransfer.Visible = False
                btnTransfer.Enabled = False
                lblCreateAccount.Visible = True
                LLDropbox.Visible = True
            End If
        Else
            MsgBox("Your support agreement with ZalvaRex has expired." & vbCrLf & vbCrLf & "You need to acquire a support code in order to transfer data.", MsgBoxStyle.Information)
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Without a stored code, support lasts 30 days from the registration date, or from now if that
    ''' date is not valid. For example, a registration 10 days ago gives an expiry 20 days ahead, so
    ''' 20 + 1 = 21 &gt; 0 and the result is True. On the expiry day the count is 0 + 1 = 1, still
    ''' True; one day later it is 0, so False. With a code, isSupportCodeValid supplies the expiry
    ''' date and the same +1 rule applies.
    ''' </summary>
    Public Function UnderSupport() As Boolean
        Dim scExpire As Integer
        Dim tdate As Date
        Dim s As String
        Dim m As String
        Dim tResult As Boolean
        Dim sc As String

        sc = taSystem.GetSupportCode
        ' A Nothing result from the query is treated as an empty code.
        If sc Is Nothing Then
            sc = ""
        End If
        If sc.Trim = "" Then
            If IsDate(taSystem.GetRegDate) = False Then
                tdate = Now
            Else
                tdate = taSystem.GetRegDate
            End If
            tdate = DateAdd(DateInterval.Day, 30, tdate)
            scExpire = DateDiff(DateInterval.Day, Now, tdate) + 1
            If scExpire > 0 Then
                tResult = True
            Else
                tResult = False
            End If
        Else
            Dim t2date As Date
            m = sc.Trim
            t2date = isSupportCodeValid(m)
            ' A return of January 1, 1900 marks the code as not valid.
            If t2date <> "January 1, 1900" Then
                scExpire = DateDiff(DateInterval.Day, Now, t2date) + 1
                If scExpire > 0 Then
                    tResult = True
                Else
                    tResult = False
                End If
            Else
                ' tResult was never assigned on this path, so the function returns its default
                ' False.
                Return tResult
            End If
        End If

        Return tResult
    End Function


    Private Sub LLDropbox_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LLDropbox.LinkClicked
        ' Opens the Dropbox site through xdg-open, passing the URL wrapped in quotes.
        System.Diagnostics.Process.Start("xdg-open", """http://www.dropbox.com""")
    End Sub

    ''' <summary>
    ''' Lists the subfolder names of the selected company's folder under the data root, in the
    ''' reverse of the order GetDirectories returned. If the folder is missing, the list stays
    ''' empty. The first entry is only highlighted, not checked, and only checked entries are
    ''' transferred.
    ''' </summary>
    Sub FillPayPeriods()
        Dim strDropBoxLoc As String = Path.Combine(TPDataPath.Root, cboxCompany.Text)
        Dim PayPeriods() As String
        clboxPayPeriods.Items.Clear()
        If Directory.Exists(strDropBoxLoc) Then

            PayPeriods = Directory.GetDirectories(strDropBoxLoc)
            Array.Reverse(PayPeriods)
            For i As Integer = 0 To PayPeriods.GetUpperBound(0)
                clboxPayPeriods.Items.Add(Path.GetFileName(PayPeriods(i)))
            Next
        End If
        If clboxPayPeriods.Items.Count > 0 Then
            clboxPayPeriods.SelectedIndex = 0
        End If


    End Sub

    Private Sub cboxCompany_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxCompany.SelectedIndexChanged
        FillPayPeriods()
    End Sub

    Private Sub chkCurrent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCurrent.CheckedChanged
        ' Checking current-only hides the past-period group and shrinks the form; clearing it
        ' shows the group at height 500.
        If chkCurrent.Checked = True Then
            gboxPast.Visible = False
            Me.Height = 260
        Else
            gboxPast.Visible = True
            Me.Height = 500

        End If
    End Sub
    ''' <summary>
    ''' Copies a folder tree recursively. It throws DirectoryNotFoundException when the source is
    ''' missing or when the destination's parent is missing, and it creates only the last
    ''' destination level itself; deeper levels come from the recursion.
    ''' </summary>
    Sub CopyDirectory(ByVal SourcePath As String, ByVal DestPath As String, Optional ByVal Overwrite As Boolean = False)
        Dim SourceDir As New IO.DirectoryInfo(SourcePath)
        Dim DestDir As New IO.DirectoryInfo(DestPath)

        ' the source directory must exist, otherwise throw an exception
        If SourceDir.Exists Then

            ' if destination SubDir's parent SubDir does not exist throw an exception
            If Not DestDir.Parent.Exists Then
                Throw New System.IO.DirectoryNotFoundException("Destination directory does not exist: " & DestDir.Parent.FullName)
            End If

            If Not DestDir.Exists Then
                DestDir.Create()
            End If

            ' copy all the files of the current directory
            Dim ChildFile As System.IO.FileInfo
            For Each ChildFile In SourceDir.GetFiles()
                If Overwrite Then
                    ChildFile.CopyTo(IO.Path.Combine(DestDir.FullName, ChildFile.Name), True)
                Else
                    ' if Overwrite = false, copy the file only if it does not exist
                    ' this is done to avoid an IOException if a file already exists
                    ' this way the other files can be copied without exception
                    If Not IO.File.Exists(IO.Path.Combine(DestDir.FullName, ChildFile.Name)) Then
                        ChildFile.CopyTo(IO.Path.Combine(DestDir.FullName, ChildFile.Name), False)
                    End If
                End If
            Next

            ' copy all the sub-directories by recursively calling this same routine
            Dim SubDir As System.IO.DirectoryInfo
            For Each SubDir In SourceDir.GetDirectories
                ' Passes Overwrite down, so every level of the tree follows the same overwrite
                ' rule.
                CopyDirectory(SubDir.FullName, System.IO.Path.Combine(DestDir.FullName, SubDir.Name), Overwrite)
            Next
        Else
            Throw New System.IO.DirectoryNotFoundException("Source directory does not exist: " & SourceDir.FullName)
        End If
    End Sub

    Private Sub txtCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCancel.Click
        Me.Close()
    End Sub

    Private Sub lblTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTransfer.Click

    End Sub
End Class
