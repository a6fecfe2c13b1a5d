Imports System.Windows.Forms
Imports System.Reflection
Imports System.IO
Public NotInheritable Class DiaAbout

    Private Sub DiaAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ProductName As String

        Dim asm As Assembly = Assembly.GetExecutingAssembly()

        Dim an As AssemblyName = asm.GetName
        ProductName = an.Name

        If AE_F = False Then
            ' These checks have no Else, so the last true flag wins: with Pro and Ent both set,
            ' "Enterprise Edition" shows. If no flag is set, the label keeps its designer text.
            If tpSysInfo.Retail Then lblEdition.Text = "Retail Edition"
            If tpSysInfo.Std Then lblEdition.Text = "Standard Edition"
            If tpSysInfo.Pro Then lblEdition.Text = "Professional Edition"
            If tpSysInfo.Ent Then lblEdition.Text = "Enterprise Edition"
            If tpSysInfo.Australian Then lblEdition.Text = "Australian Edition"
        Else
            lblEdition.Text = "Professional Edition"
        End If
        LblVersion.Text = "Version: " & (an.Version.Major) & "." & (an.Version.Minor) & "     Build:" & (an.Version.Build)
        LblDataPathValue.Text = tpDataPath.Database
        LblAppPathValue.Text = Path.GetDirectoryName(asm.Location)
        Me.Text = String.Format("About {0}", ProductName)
        LblProductName.Text = ProductName
        LblCopyright.Text = My.Application.Info.Copyright
        LblName.Text = My.Application.Info.CompanyName
        If AE_F = False Then
            Dim FName As String = tpSysInfo.FirstName
            Dim LName As String = tpSysInfo.LastName
            Dim CName As String = tpSysInfo.Company
            Dim SN As String = tpSysInfo.SN
            ' If either name is missing, the not-activated message shows, but the company label is
            ' still filled.
            If (FName Is Nothing Or LName Is Nothing) Then
                LblName.Text = "This software license has not been activated."
            Else
                LblName.Text = FName + " " + LName
            End If
            LblCompany.Text = CName
            If SN = "Eval" Then
                LblSerial.Text = "Evaluation"
            Else
                ' Takes characters 0–3 and 5–9 and skips index 4, so SN needs at least ten
                ' characters; "ABCD-12345" shows as "ABCD-12345".
                LblSerial.Text = "Serial No:      " & SN.Substring(0, 4) & "-" & SN.Substring(5, 5)
            End If
        Else
            LblLicenseTo.Visible = False
            LblCompany.Visible = False
            LblName.Visible = False
            LblSerial.Visible = False
        End If

    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub LblBDoor_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LblBDoor.MouseDown
        ' Only the right button opens the dialog; other buttons do nothing.
        If (e.Button = Windows.Forms.MouseButtons.Right) Then
            Dim dlg As DiaProduction = New DiaProduction
            DiaProduction.ShowDialog()
        End If
    End Sub
End Class
