' Deletes an extracted time-period folder inside a company folder under the data root. Load reads
' the registry entries and lists the root's subfolders as companies, except a fixed set of
' reserved names. Choosing a company fills the period list with that company's subfolders. Paths
' are built by plain concatenation of root, company and period, with nothing added between root
' and company, so Root must end in a separator for the paths to resolve. Deletion removes the
' chosen folder and everything in it after a Yes confirmation.
Option Explicit On
Imports Microsoft.Win32.Registry
Imports renlaTia.TPRegistryMod

Public Class FrmDeletePast

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub FrmDeletePast_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim strCompanyDirectories() As String
        Dim strCompanyDirectory As String
        Dim i As Integer

        'Get Registry Entries
        Call TPGetRegistryEntries()

        strCompanyDirectories = System.IO.Directory.GetDirectories(TPDataPath.Root)
        cboxCompanies.Items.Clear()

        If strCompanyDirectories.GetUpperBound(0) >= 0 Then

            For i = 0 To strCompanyDirectories.GetUpperBound(0)
                strCompanyDirectory = System.IO.Path.GetFileName(strCompanyDirectories(i))

                ' The comparison is exact and case-sensitive, so only these precise names are left
                ' out.
                If Not strCompanyDirectory = "Backup" And Not strCompanyDirectory = "Export" _
                        And Not strCompanyDirectory = "ExportDef" And Not strCompanyDirectory = "Extreme" _
                        And Not strCompanyDirectory = "Vetro" And Not strCompanyDirectory = "Temp" _
                        And Not strCompanyDirectory = "PC" Then

                    cboxCompanies.Items.Add(strCompanyDirectory)

                End If

            Next

        Else
            ' GetUpperBound returns -1 for an empty array, which is why this branch handles a root
            ' with no subfolders.
            cboxCompanies.Items.Add(" ")
        End If
        ' The " " placeholder keeps SelectedIndex = 0 valid when every folder was filtered out;
        ' tpDisplayTimePeriods trims it to empty and leaves the period list blank.
        If cboxCompanies.Items.Count = 0 Then
            cboxCompanies.Items.Add(" ")
        End If
        ' This also raises SelectedIndexChanged, which loads the periods; the call below loads
        ' them again.
        cboxCompanies.SelectedIndex = 0

        tpDisplayTimePeriods(cboxCompanies.Text)
    End Sub

    Public Function tpDisplayTimePeriods(ByVal Company As String)

        Dim strTimePeriods() As String
        Dim strTimePeriod As String
        Dim i As Integer

        lstTimePeriods.Items.Clear()

        If Not Company.Trim = "" Then

            strTimePeriods = System.IO.Directory.GetDirectories(TPDataPath.Root & Company)

            If strTimePeriods.GetUpperBound(0) >= 0 Then
                For i = 0 To strTimePeriods.GetUpperBound(0)
                    strTimePeriod = System.IO.Path.GetFileName(strTimePeriods(i))
                    lstTimePeriods.Items.Add(strTimePeriod)
                Next
            Else
                ' If this message is selected and Delete is pressed, the path built from it fails
                ' the Exists check, so the "does not exist" message appears.
                lstTimePeriods.Items.Add("There are no extracted Time Periods")
            End If

            lstTimePeriods.SelectedIndex = 0

        End If

    End Function

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        Dim answer As String
        Dim strPath As String

        If lstTimePeriods.SelectedIndex >= 0 Then

            ' For example, "C:\Data\" + "CoA" + "\" + "P1" gives "C:\Data\CoA\P1".
            strPath = TPDataPath.Root & cboxCompanies.Text & "\" & lstTimePeriods.Text

            If System.IO.Directory.Exists(strPath) Then
                answer = CStr(MsgBox("Are you sure you want to delete this Time Period?" _
                    & vbCrLf & vbCrLf & strPath _
                    & vbCrLf & vbCrLf & "Deleting this pay period will be permanent and can not be reversed.", _
                        MsgBoxStyle.YesNo + MsgBoxStyle.Question))
                If answer = Windows.Forms.DialogResult.Yes Then
                    ' The True argument deletes all files and subfolders; without it, deleting a
                    ' non-empty folder would throw.
                    System.IO.Directory.Delete(strPath, True)
                    ' Refreshes the list so the deleted period disappears and the first entry is
                    ' selected again.
                    tpDisplayTimePeriods(cboxCompanies.Text)
                End If
            Else
                MsgBox("The Time Period selected does not exist.", MsgBoxStyle.Information)
            End If
        End If

    End Sub

    Private Sub cboxCompanies_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxCompanies.SelectedIndexChanged

        ' Each change of company reloads the period list for the new company.
        tpDisplayTimePeriods(cboxCompanies.Text)

    End Sub

End Class
