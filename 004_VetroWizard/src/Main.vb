Module Main

    ''' <summary>
    ''' Data path structure. Root is the root data path from registry.
    ''' It also retains all the substituted path variables. You need
    ''' to manually open the Database specified in this structure (if
    ''' you want to).
    ''' </summary>
    ''' <remarks></remarks>
    Structure TPDataPath_Rec
        Dim Drive As String       ' With colon (:)
        Dim Root As String                     ' Complete project path
        Dim UNC As String
        Dim Database As String                 ' Database and path
        Dim Root1 As String
        Dim Root2 As String
        Dim Root3 As String
        Dim Root4 As String
        Dim Root5 As String
        Dim Root6 As String
        Dim Root7 As String
        Dim Root8 As String
        Dim Root9 As String
        Dim currentPayPeriod As Boolean

    End Structure
    Declare Function WNetGetConnection Lib "mpr.dll" Alias "WNetGetConnectionA" (ByVal lpszLocalName As String, _
    ByVal lpszRemoteName As String, _
    ByRef cbRemoteName As Integer) As Integer
    Public tpNofDrives As Integer
    Public Refresh_F As Boolean
    Public TPDataPath As TPDataPath_Rec

    Structure Vetro_Rec
        Dim Visible As Boolean

        Dim Idx As Double
        Dim LogicalName As String
        Dim SerialNumber As String
        Dim ModelNumber As String
        Dim IPAddress As String
        Dim SubNetMask As String
        Dim MACAddress As String
        Dim FirmwareVersion As String
        Dim CompanyName As String
        Dim MfgDateTime As String
        Dim Password As String

        Dim Connected As Boolean
        Dim Ethernet_Enabled As Boolean
        Dim DHCP_F As Boolean
        Dim DateTimeSync_Enabled As Boolean
        Dim DateTimeSync_Interval As Integer
        Dim ConnCount As Integer
    End Structure

    Public Vetro(20) As Vetro_Rec

    Public VetroNew As Vetro_Rec

    <STAThread()> _
    Sub Main()

        If (TPGetDataPath() = False) Then
            End
        End If
        UpdatetpNetworkDatabase()

        AddNew_F = False 'Because we set it true when we initialized the Network program

        GetVetroStations() ' Get all the Vetros from the tpNetwork database
StartSequence:
        Dim WizIntro As New WizIntro
        WizIntro.ShowDialog()

        If WizIntro.DialogResult = Windows.Forms.DialogResult.Cancel Then
            'Cancel
            Exit Sub
        End If
GetNewStation:
        Dim WizGetNewStation As New WizGetNewStation
        WizGetNewStation.ShowDialog()

        Select Case WizGetNewStation.DialogResult
            Case Windows.Forms.DialogResult.Cancel
                'Cancel
                Exit Sub
            Case Windows.Forms.DialogResult.Retry
                GoTo StartSequence
        End Select
Ethernet:
        Dim Eth As New WizEthernet
        Eth.ShowDialog()
        Select Case Eth.DialogResult
            Case Windows.Forms.DialogResult.Cancel
                Exit Sub
            Case Windows.Forms.DialogResult.Retry
                GoTo GetNewStation
            Case Windows.Forms.DialogResult.Yes
                GoTo ButtonStep
        End Select
NewStationSteps:
        Dim WizNewStationSteps As New WizNewStationSteps
        WizNewStationSteps.ShowDialog()
        Select Case WizNewStationSteps.DialogResult
            Case Windows.Forms.DialogResult.Cancel
                Exit Sub
            Case Windows.Forms.DialogResult.Retry
                'Reselect Connection
                GoTo Ethernet
        End Select
ButtonStep:
        Dim WizardButtons As New WiziButtons
        WizardButtons.ShowDialog()
        Select Case WizardButtons.DialogResult
            Case Windows.Forms.DialogResult.Cancel
                Exit Sub
            Case Windows.Forms.DialogResult.Retry
                GoTo NewStationSteps
            Case Else
                ' Exit Wizard - Done.
                Dim WizFinish As New WizFinish
                WizFinish.ShowDialog()
                End
        End Select

    End Sub
    ''' <summary>
    ''' Get all Vetro Stations from the tpNetwork database and assign it 
    ''' to the global array Vetro which is in Network.Vetro. 
    ''' </summary>
    ''' <remarks></remarks>
    Sub GetVetroStations()

        Dim tbl4520 As New dsNetworkTableAdapters.tbl4520TableAdapter
        Dim tbl4520DS As DataTable
        Dim x As Integer
        For x = 0 To 19
            Vetro(x).Visible = False
        Next
        Try
            tbl4520DS = tbl4520.GetData()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        If tbl4520DS IsNot Nothing AndAlso tbl4520DS.Rows.Count > 0 Then

            For i = 0 To tbl4520DS.Rows.Count - 1
                Dim tbl4520DR As DataRow = tbl4520DS.Rows(i)
                Try
                    Vetro(i).Visible = True
                    Vetro(i).Idx = tbl4520DR.Item("PKey")
                    Vetro(i).SerialNumber = tbl4520DR.Item("SerialNumber").ToString.Substring(5)
                    Vetro(i).ModelNumber = tbl4520DR.Item("SerialNumber").ToString.Substring(0, 4)
                    Vetro(i).LogicalName = tbl4520DR.Item("LogicalName")
                    Vetro(i).FirmwareVersion = tbl4520DR.Item("FirmwareVersion")
                    Vetro(i).CompanyName = tbl4520DR.Item("CompanyName")
                    Vetro(i).MfgDateTime = tbl4520DR.Item("MfgDateTime")
                    Vetro(i).Password = tbl4520DR.Item("Password")
                Catch
                End Try
            Next
        End If
    End Sub


    ''' <summary>
    ''' Change the connectString's database to newpath. newpath must contain a valid database.
    ''' </summary>
    ''' <param name="constring">a valid connection string</param>
    ''' <param name="newdatapath">path to a valid database</param>
    ''' <returns>a valid connection string with the new database path reference</returns>
    ''' <remarks></remarks>
    Function TPChangeDatabaseDataSource(ByVal constring As String, ByVal newdatapath As String) As String
        Dim newConstring As String
        ' For some reason substitution (%Root% and %Root1%) is not being done by Settings. Bug. So we force it.

        newConstring = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + newdatapath + ";Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"
        Return newConstring

    End Function
    ''' <summary>
    ''' Update the tpNetwork database (or in V4, tpNetwork.mdb)
    ''' </summary>
    ''' <remarks></remarks>
    Sub UpdatetpNetworkDatabase()

        Dim tblSys As New dsNetworkTableAdapters.tblSysTableAdapter
        Dim DBVersion As String
        Dim tpNetworkPath As String
        Dim cmd As OleDb.OleDbCommand

        ' Remember, the first Network database is v4.1.
        ' Note: Different from earlier programs, this special one does not require the tblSys table to be present to qualify.

        'Look for any new tables or columns to be added:
        tpNetworkPath = IO.Path.Combine(TPDataPath.Root, "tpNetwork.mdb")

        My.Settings("tpNetworkConnectionString") = TPChangeDatabaseDataSource(My.Settings("tpNetworkConnectionString"), tpNetworkPath)

        tblSys.Connection.ConnectionString() = My.Settings("tpNetworkConnectionString")
        My.Settings.Save()
        DBVersion = tblSys.GetDBVersion

        If tblSys.GetDBVersion() < 4.1 Then
            ' These are the changes we made for this version.
            Try
                Dim Create4520tbl As String
                Using conn As New OleDb.OleDbConnection(My.Settings.tpNetworkConnectionString)
                conn.Open()
                Create4520tbl = "CREATE TABLE tbl4520 ([PKey] COUNTER PRIMARY KEY UNIQUE, [LogicalName] TEXT(30), [SerialNumber] TEXT(12), [CompanyName] TEXT(30), [MfgDateTime] TEXT(30), [FirmwareVersion] TEXT(6),  [LastImportDateTime] TEXT(30), [IPAddress] Text(15), [SubnetMask] Text(15), [MACaddress] Text(50), [Password] Text(6))"
                cmd = New OleDb.OleDbCommand(Create4520tbl, conn)
                cmd.ExecuteNonQuery()
                conn.Close()
                conn.Dispose()
                End Using
                tblSys.SetDBVersion("4.1")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub
    ''' <summary>
    ''' Extracts Time and Attendance data path, drive and UNC from the registry.
    ''' </summary>
    ''' <returns>True if valid data path in registry. It doesn't check for the validity of the path. If the path is not valid, a dialog box will pop in begin processing.</returns>
    ''' <remarks></remarks>
    Function TPGetDataPath() As Boolean
        Const RegPathTAIV As String = "Software\ZalvaRex Corporation\Time and Attendance IV\DataPath\"

        'Create registry path with given keys
        If CreateRegistryPathKeys(RegPathTAIV, "CurrentUser") = False Then Return False

        Dim regDataPath As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(RegPathTAIV, True)
        If regDataPath Is Nothing Then Return False

        TPDataPath.Root = regDataPath.GetValue("0", "")
        TPDataPath.Root1 = regDataPath.GetValue("1", "")
        TPDataPath.Root2 = regDataPath.GetValue("2", "")
        TPDataPath.Root3 = regDataPath.GetValue("3", "")
        TPDataPath.Root4 = regDataPath.GetValue("4", "")
        TPDataPath.Root5 = regDataPath.GetValue("5", "")
        TPDataPath.Root6 = regDataPath.GetValue("6", "")
        TPDataPath.Root7 = regDataPath.GetValue("7", "")
        TPDataPath.Root8 = regDataPath.GetValue("8", "")
        TPDataPath.Root9 = regDataPath.GetValue("9", "")

        If TPDataPath.Root = "" Then
            TPDataPath.Database = ""
            TPDataPath.Drive = ""
            TPDataPath.Root = ""
            TPDataPath.UNC = ""
            regDataPath.Close()
            Return True
        End If

        regDataPath.Close()

        ' Get drive and UNC
        Dim UNCPath As String = New String(CChar(" "), 260)
        Dim Length As Integer = 260
        TPDataPath.Drive = System.IO.Path.GetPathRoot(TPDataPath.Root)
        TPDataPath.Drive = TPDataPath.Drive.Replace("\", "")
        Dim result As Integer = WNetGetConnection(TPDataPath.Drive, UNCPath, Length)
        UNCPath = Trim(UNCPath)
        UNCPath = TPTrimNull(UNCPath)
        TPDataPath.UNC = UNCPath

        TPDataPath.Database = TPDataPath.Root & "tpData.mdb"

        Return True

    End Function

    ''' <summary>
    ''' Creates registry path with the keys specified in the RegPath string.
    ''' </summary>
    ''' <param name="RegPath">A path. Use backslash \ to separate keys. Do not preceed the path with the root or the path separator. Creates these paths. Software\ZalvaRex Corporation\Time and Attendance IV\DataPath\
    ''' </param>
    ''' <param name="RegType">Enter "CurrentUser"</param>
    ''' <returns>True if path is successful or already exists. False if problem.</returns>
    ''' <remarks></remarks>
    Function CreateRegistryPathKeys(ByVal RegPath As String, ByVal RegType As String) As Boolean
        Dim zalvarexReg As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("", True)

        If RegType = "CurrentUser" Then

            Dim path() As String = RegPath.Split(CChar("\"))

            Dim key As String = ""
            Dim lastkey As String = ""

            For i As Integer = 0 To path.GetUpperBound(0)
                If path(i) <> "" Then
                    key = key & path(i)
                    If key <> "Software" Then
                        If zalvarexReg IsNot Nothing Then zalvarexReg.Close()
                        zalvarexReg = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(key, True)
                        If zalvarexReg Is Nothing Then
                            zalvarexReg = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(lastkey, True)
                            zalvarexReg.CreateSubKey(path(i)).Close()
                        End If
                    End If
                    lastkey = key
                    key = key & "\"
                End If
            Next
            zalvarexReg.Close()
            Return True
        End If
    End Function

    Function TPTrimNull(ByVal inStr As String) As String
        If inStr.IndexOf(Chr(0)) >= 0 Then inStr = inStr.Substring(0, inStr.IndexOf(Chr(0)))
        inStr = Trim(inStr)
        inStr = inStr.Replace(vbCrLf, "")
        inStr = inStr.Replace(vbCr, "")
        inStr = inStr.Replace(vbLf, "")
        TPTrimNull = inStr
    End Function
End Module
