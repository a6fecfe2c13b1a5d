' Asks whether the program should start with Windows and, for either answer, stores the checkbox
' state as ShowTip under the program's per-user settings key. Yes also registers the running
' executable under the current user's Run key and closes with OK; No closes with Cancel.
Imports Microsoft.Win32

Public Class DiaStartupEnable
    Inherits System.Windows.Forms.Form
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnYes.Click
        Dim RegKey As RegistryKey
        Dim Value As Object
        ' The settings subkey must already exist, because OpenSubKey returns Nothing instead of
        ' creating it; True opens it for writing.
        RegKey = Registry.CurrentUser.OpenSubKey("Software\ZalvaRex Corporation\Time and Attendance\Hardware Manager", True)
        If ChkDoNotShow.Checked = True Then
            RegKey.SetValue("ShowTip", True)
        Else
            RegKey.SetValue("ShowTip", False)
        End If
        RegKey.Close()
        'Create registry key and set value to cause USB driver to run at startup
        RegKey = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
        Value = RegKey.GetValue("TP USB driver")
        ' A value under the Run key makes Windows launch this executable path at the user's logon;
        ' SetValue overwrites any earlier value of this name.
        RegKey.SetValue("TP USB driver", Application.ExecutablePath)
        RegKey.Close()

        DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub


    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNo.Click
        Dim RegKey As RegistryKey
        RegKey = Registry.CurrentUser.OpenSubKey("Software\ZalvaRex Corporation\Time and Attendance\Hardware Manager", True)
        If ChkDoNotShow.Checked = True Then
            RegKey.SetValue("ShowTip", True)
        Else
            RegKey.SetValue("ShowTip", False)
        End If
        RegKey.Close()
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DiaStartupEnable_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
