Imports System.Reflection
Imports Microsoft.Win32

Public Class FrmAboutZalvaRex

    Private Sub FrmAboutZalvaRex_Load( _
      ByVal sender As System.Object, _
      ByVal e As System.EventArgs) _
      Handles MyBase.Load

        Dim FirstName As String
        Dim LastName As String
        Dim Company As String
        Dim SerialNumber As String

        ' Access the assembly information using the
        ' AssemblyName class.
        Dim assemblyInfo As Assembly
        assemblyInfo = Assembly.GetExecutingAssembly

        With assemblyInfo.GetName()
            ' Get the Name of the Application.
            LblApplication.Text = .Name
            ' Get the Version Number.
            LblVersionNumber.Text = _
              "Version: " & .Version.Major & "." & _
              .Version.Minor & "." & .Version.Revision & _
              "  Build: " & .Version.Build
        End With

        LblDataPath.Text = tpDataPath.Root
        ' Shows the folder that holds the running assembly's file, not the path of the file
        ' itself.
        LblAppPath.Text = System.IO.Path.GetDirectoryName(assemblyInfo.Location)

        'Get Registry Information
        Dim Regkey As RegistryKey
        Dim Subkey As String
        Subkey = "Software\ZalvaRex Corporation\Time and Attendance\Registration\"
        ' The key is opened read-only. If it does not exist, OpenSubKey returns Nothing and the
        ' registration labels keep their designer text.
        Regkey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(Subkey, False)

        If Not Regkey Is Nothing Then
          Try
            ' Each missing value falls back to an empty string instead of Nothing.
            FirstName = Regkey.GetValue("First Name", "")
            LastName = Regkey.GetValue("Last Name", "")
            Company = Regkey.GetValue("Company", "")
            SerialNumber = Regkey.GetValue("Serial Number", "")

            LblName.Text = FirstName & " " & LastName
            LblCompany.Text = Company
            ' The serial number needs at least ten characters. Its fifth character is dropped and
            ' replaced by a dash, so "ABCDXEFGHI" is shown as "ABCD-EFGHI". A shorter value throws
            ' ArgumentOutOfRangeException.
            LblSerial.Text = "Serial No:      " & SerialNumber.Substring(0, 4) & "-" & SerialNumber.Substring(5, 5)

          Finally
            ' The Finally block releases the registry handle even when the serial formatting
            ' throws.
            Regkey.Close()
          End Try
        End If

    End Sub

    Private Sub BtnClose_Click( _
      ByVal sender As System.Object, _
      ByVal e As System.EventArgs) _
      Handles BtnClose.Click
        Me.Close()
    End Sub
End Class
