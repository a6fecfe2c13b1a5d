Imports System.Globalization
Imports Microsoft.Win32

''' <summary>
''' The language picker modMain shows before the main window. The cultures offered are
''' MLString.SupportedCultures; the choice is kept in HKCU under "Language" and set as the UI
''' culture, so ml_string reads the matching MultiLang resource.
''' </summary>
Public Class SelectLanguage

    Private Const RegKeyPath As String = "Software\ZalvaRex Corporation\Time and Attendance IV"

    ''' <summary>
    ''' Uses the remembered language; the picker is shown when none is remembered yet or when
    ''' AlwaysShow is True.
    ''' </summary>
    Public Sub LoadSettingsAndShow(ByVal AlwaysShow As Boolean)

        Dim saved As String = ""
        Dim RegKey As RegistryKey = Registry.CurrentUser.OpenSubKey(RegKeyPath)
        If RegKey IsNot Nothing Then
            saved = CStr(RegKey.GetValue("Language", ""))
            RegKey.Close()
        End If

        If saved = "" Or AlwaysShow Then
            cboLanguage.Items.Clear()
            For Each name As String In MLString.SupportedCultures
                cboLanguage.Items.Add(New CultureInfo(name).NativeName)
            Next
            cboLanguage.SelectedIndex = Math.Max(0, Array.IndexOf(MLString.SupportedCultures, saved))

            If Me.ShowDialog() <> Windows.Forms.DialogResult.OK Then
                If saved = "" Then saved = MLString.SupportedCultures(0)
            Else
                saved = MLString.SupportedCultures(cboLanguage.SelectedIndex)
                RegKey = Registry.CurrentUser.CreateSubKey(RegKeyPath)
                RegKey.SetValue("Language", saved)
                RegKey.Close()
            End If
        End If

        MLString.ml_UseCulture(New CultureInfo(saved))

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

End Class
