' Fills the About dialog on load with the edition, version, data and program folders, licensee and
' serial number, read from the executing assembly, My.Application.Info and the shared tpSysInfo
' and tpDataPath values. Clicking the debug picture closes it with an Abort result for the caller
' to check.
Imports System.Reflection

Public Class FrmAbout
    Private Sub BtnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub

    Private Sub FrmAbout_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim VersionName As String
        Dim myAssembly As Assembly = Assembly.GetExecutingAssembly()
        Dim myAssemblyName As AssemblyName = myAssembly.GetName()
        VersionName = myAssemblyName.Name

        ' Later checks overwrite earlier ones, so if several flags are set, the last true one
        ' shown wins (Ent over Pro over Std over Retail).
        If tpSysInfo.Retail Then
            lblEdition.Text = "Retail Edition"
        End If
        If tpSysInfo.Std Then
            lblEdition.Text = "Standard Edition"
        End If
        If tpSysInfo.Pro Then
            lblEdition.Text = "Professional Edition"
        End If
        If tpSysInfo.Ent Then
            lblEdition.Text = "Enterprise Edition"
        End If

        lblVersion.Text = "Version: " & myAssemblyName.Version.Major & "." & myAssemblyName.Version.Minor & _
            "     Build:" & myAssemblyName.Version.Build

        LblDataPath.Text = tpDataPath.Database
        LblAppPath.Text = System.IO.Path.GetDirectoryName(myAssembly.Location)

        'get the product name
        Me.Text = String.Format("About {0}", VersionName)
        LblProductName.Text = VersionName

        LblCopyright.Text = My.Application.Info.Copyright
        LblName.Text = My.Application.Info.CompanyName
        ' A missing first or last name shows the not-activated message.
        If tpSysInfo.FirstName Is Nothing Or tpSysInfo.LastName Is Nothing Then
            LblName.Text = "This software license has not been activated."
        Else
            LblName.Text = tpSysInfo.FirstName & " " & tpSysInfo.LastName
        End If

        LblCompany.Text = tpSysInfo.Company
        If tpSysInfo.SN = "Eval" Then
            LblSerial.Text = "Evaluation"
        Else
            ' Keeps characters 0–3, skips character 4 and keeps characters 5–9, so SN needs at
            ' least ten characters: "ABCD-EFGHI" gives "ABCD-EFGHI".
            LblSerial.Text = "Serial No:      " & tpSysInfo.SN.Substring(0, 4) & "-" & tpSysInfo.SN.Substring(5, 5)
        End If
    End Sub

    Private Sub PicDebug_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicDebug.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.Close()
    End Sub
End Class
