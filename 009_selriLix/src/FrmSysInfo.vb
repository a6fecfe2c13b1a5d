' Fills an information dialog when it loads and closes it when its close button is clicked. The
' load handler calls tpGetRegInfo first and only then copies the shared tpSysInfo fields into
' labels, so the labels read tpSysInfo after that call. The support expiry comes from
' GetExpirationDate when a support code exists, otherwise from a 30-day period. Versions of
' companion products come from FileVersion on fixed executable paths in sibling folders of the
' running assembly's folder. The current culture's name and short date and time patterns are shown
' last.
Option Strict Off
Option Explicit On

Imports System.Reflection.Assembly
Imports System.Reflection.AssemblyName

Public Class FrmSysInfo

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        '-------------------------------------------------------------------------------
        ' Subroutine:   btnClose_Click
        ' Abstract:     closes the form
        '-------------------------------------------------------------------------------
        '
        Me.Close()
    End Sub

    Private Sub FrmSysInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '-------------------------------------------------------------------------------
        ' Subroutine:   FrmSysInfo
        ' Abstract:     populates system info parameters
        '-------------------------------------------------------------------------------
        '
        Dim asm As System.Reflection.Assembly = GetExecutingAssembly()
        Dim aName As System.Reflection.AssemblyName = asm.GetName
        Dim strInstallPath As String
        Dim tpAppPath As String
        Dim strProductPath As String
        Dim tpExpDate As Date

        '--- get system info from file or the registry
        tpGetRegInfo()
        '--- populate form values
        lblCompany.Text = tpSysInfo.Company
        lblName.Text = tpSysInfo.FirstName & " " & tpSysInfo.LastName
        lblAddress.Text = tpSysInfo.Address1 & ControlChars.CrLf
        ' The second address line is added only when it holds more than whitespace, so a blank one
        ' leaves no empty line in the address label.
        If tpSysInfo.Address2.Trim <> "" Then
            lblAddress.Text &= tpSysInfo.Address2 & ControlChars.CrLf
        End If
        lblAddress.Text &= tpSysInfo.City & ", " & tpSysInfo.State & _
            "  " & tpSysInfo.PostalCode & ControlChars.CrLf & _
            tpSysInfo.Country
        lblPhone.Text = tpSysInfo.Phone
        lblEmail.Text = tpSysInfo.Email
        lblAppPath.Text = System.IO.Path.GetDirectoryName(asm.Location)
        lblDataPath.Text = TPDataPath.Root
        lblSerialNumber.Text = tpSysInfo.SN
        lblSupportCode.Text = tpSysInfo.SupportCode
        lblRegistrationDate.Text = tpSysInfo.RegDate
        ' With no support code, support runs 30 days from the registration date, or from the
        ' current moment when RegDate does not pass IsDate. For example, a RegDate that fails
        ' IsDate yields today plus 30 days.
        If tpSysInfo.SupportCode.Trim = "" Then
            If Not IsDate(tpSysInfo.RegDate) Then
                tpExpDate = Now
            Else
                tpExpDate = tpSysInfo.RegDate
            End If
            tpExpDate = DateAdd(DateInterval.Day, 30, tpExpDate)
            ' The long date string follows the current culture, the same culture whose patterns
            ' are displayed at the end.
            lblSupportExpires.Text = tpExpDate.ToLongDateString
        Else
            ' A non-blank support code takes the label text straight from GetExpirationDate, and
            ' the 30-day rule is skipped.
            lblSupportExpires.Text = GetExpirationDate(tpSysInfo.SupportCode)
        End If
        '--- installed products
        strInstallPath = System.IO.Path.GetDirectoryName(asm.Location)
        ' Companion products are looked for in sibling folders of the install folder. For example,
        ' an install in C:\Apps\selriLix searches C:\Apps.
        strProductPath = System.IO.Path.GetDirectoryName(strInstallPath)

        '--- check for installation of TP Central
        tpAppPath = strProductPath & "\ZalvaRex Central\ZalvaRex Central.exe"
        ' Each product is checked at one fixed relative path. A missing executable shows "Not
        ' Installed" instead of calling FileVersion.
        If IO.File.Exists(tpAppPath) Then
            lblVerCentral.Text = FileVersion(tpAppPath)
        Else
            lblVerCentral.Text = "Not Installed"
        End If

        '--- look for Extreme
        tpAppPath = strProductPath & "\ZalvaRex Extreme\Extreme.exe"
        If IO.File.Exists(tpAppPath) Then
            lblVerExtreme.Text = FileVersion(tpAppPath)
        Else
            lblVerExtreme.Text = "Not Installed"
        End If


        '--- check for installation of DMS
        tpAppPath = strProductPath & "\Vetro Data Manager\tpVetroManager.exe"
        If IO.File.Exists(tpAppPath) Then
            lblVerVetro.Text = FileVersion(tpAppPath)
        Else
            lblVerVetro.Text = "Not Installed"
        End If

        '--- look for TP PC
        tpAppPath = strProductPath & "\ZalvaRex PC\ZalvaRex PC.exe"
        If IO.File.Exists(tpAppPath) Then
            lblVerPC.Text = FileVersion(tpAppPath)
        Else
            lblVerPC.Text = "Not Installed"
        End If

        '--- check for installation of TP Standard
        tpAppPath = strProductPath & "\ZalvaRex Standard\tpHardware.exe"
        If IO.File.Exists(tpAppPath) Then
            lblVerStandard.Text = FileVersion(tpAppPath)
        Else
            lblVerStandard.Text = "Not Installed"
        End If

        '--- get current culture info 
        lblCulture.Text = Globalization.CultureInfo.CurrentCulture.ToString
        lblDateFormat.Text = Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern.ToString
        lblTimeFormat.Text = Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortTimePattern.ToString

    End Sub

End Class
