Imports Microsoft.Win32

''' <summary>
''' Start of the registration utility: finds the data path, points the tpData connection at
''' Root &amp; "tpData.mdb", reads the serial number from tblSystem and shows FrmInfo.
''' </summary>
Module RegMod

    ''' <summary>
    ''' Set by Main from tblSystem, and "" when GetSN returns Nothing. DiaPhoneActivation's
    ''' parameterless constructor shows it.
    ''' </summary>
    Public tpSerialNumber As String
    Public wReg As System.Net.WebClient
    Public TPDataPath As TPDataPath_Rec

    Public Structure TPDataPath_Rec
        Dim Root As String
        Dim Database As String
    End Structure

    Public Sub Main()
        Application.EnableVisualStyles()

        ' The path comes first, then the connection string, which is saved before the table
        ' adapter is created and queried.
        TPGetDataPath()
        My.Settings.tpDataConnectionString = TPChangeDatabaseDataSource(My.Settings.tpDataConnectionString, TPDataPath.Database)
        My.Settings.Save()

        Dim taSystem As New dstpDataTableAdapters.tblSystemTableAdapter
        tpSerialNumber = taSystem.GetSN
        If tpSerialNumber Is Nothing Then tpSerialNumber = ""

        Dim frm As New FrmInfo
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Returns False only when the registry key is missing. With the key present but no "0" value,
    ''' it returns True with Root and Database both empty.
    ''' </summary>
    Function TPGetDataPath() As Boolean
        Const RegPath As String = "Software\ZalvaRex Corporation\Time and Attendance IV\DataPath\"

        Dim regKey As RegistryKey = Registry.CurrentUser.OpenSubKey(RegPath)
        TPDataPath.Root = ""
        TPDataPath.Database = ""
        If regKey Is Nothing Then Return False

        TPDataPath.Root = regKey.GetValue("0", "")
        regKey.Close()
        If TPDataPath.Root <> "" Then
            ' Root is used as a prefix without a separator being added, so it must end in one:
            ' "D:\TA\" gives "D:\TA\tpData.mdb".
            TPDataPath.Database = TPDataPath.Root & "tpData.mdb"
        End If
        Return True
    End Function

    ''' <summary>
    ''' Builds a whole Jet 4.0 connection string around newdatapath.
    ''' </summary>
    Public Function TPChangeDatabaseDataSource(ByVal constring As String, ByVal newdatapath As String) As String

        Return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & newdatapath & ";Persist Security Info=True;Jet OLEDB:Database Password=<database-password>"

    End Function

End Module
