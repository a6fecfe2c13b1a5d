Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A fresh data folder made from the templates, a folder playing the USB drive and the settings
''' the dialogs read, as the main form leaves them.
''' </summary>
Public Class TestData
    ''' <summary>
    ''' Root and Usb are read by every helper and the program's modules take the same paths, so
    ''' Reset must run before Query, Execute or AddStation; with this state shared, the assembly
    ''' attribute above runs the tests one at a time.
    ''' </summary>
    Public Shared Root As String
    Public Shared Usb As String

    Public Shared Sub Reset()
        ' A new GUID folder per Reset keeps each test's databases and USB files apart from those
        ' of the previous test.
        Dim baseDir As String = Path.Combine(Path.GetTempPath(), "extreme-tests", Guid.NewGuid().ToString("N"))
        ' Root and Usb end in "/", and callers append file names directly, as in Root &
        ' "tpData.mdb".
        Root = baseDir & "/data/"
        Usb = baseDir & "/usb/"
        Directory.CreateDirectory(Root)
        Directory.CreateDirectory(Usb)
        ' The templates come from the Database folder beside the test assembly, so every test
        ' starts from unchanged copies.
        Dim templates As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database")
        File.Copy(Path.Combine(templates, "Network.mdb"), Root & "Network.mdb")
        File.Copy(Path.Combine(templates, "tpData.mdb"), Root & "tpData.mdb")
        Environment.SetEnvironmentVariable("EXTREME_USB_DRIVE", Usb)

        ' The D2XXUnit_NET module and its settings get the same path, so both assemblies open the
        ' fresh copy.
        D2XXUnit_NET.tpCommonMod.tpDataPath.Root = Root
        D2XXUnit_NET.tpCommonMod.tpDataPath.Database = Root & "tpData.mdb"
        D2XXUnit_NET.My.MySettings.Default("tpDataConnectionString") = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Root & "tpData.mdb"
        RaldeRel.tpAppPathMod.TPGetAppPath()
        ' These settings make the import read from the Usb folder, archive imported files, drop
        ' orphan punches and store transferred files under baseDir; tests change single fields
        ' after Reset.
        With RaldeRel.norviVexMod.tpSettings
            .CollectionSource = "USB"
            .ImportPath = Usb
            .ImportUSBPath = Usb
            .Archive = True
            .DiscardOrphans = True
            .DataMethod = "Import"
            .FileStorePath = baseDir & "/store"
            .DaylightSaving = False
            .DaylightManual = False
            .DaylightStart = "March 8, 2015"
            .DaylightEnd = "November 1, 2015"
        End With
        RaldeRel.norviVexMod.AE_F = False
        RaldeRel.norviVexMod.tpManual_F = True
        ' USBDriveLetter is given the whole Usb path, not a drive letter.
        RaldeRel.norviVexMod.USBDriveLetter = Usb
        ' Loads the transaction types and the station list from the new copies, replacing whatever
        ' the previous test left in the module.
        RaldeRel.norviVexMod.TPLoadTransTypes()
        RaldeRel.norviVexMod.Get_Station_Info_From_Database()
    End Sub

    Public Shared Function Query(ByVal db As String, ByVal sql As String, ParamArray values() As Object) As DataTable
        ' There is no explicit Open: the adapter's Fill opens and closes the connection itself.
        Using conn As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Root & db)
            Dim cmd As New OleDb.OleDbCommand(sql, conn)
            For Each v In values
                ' OleDb parameters are positional, so the shared name "p" has no effect; the
                ' values must follow the order of the ? marks in the SQL.
                cmd.Parameters.AddWithValue("p", v)
            Next
            Dim dt As New DataTable
            Dim da As New OleDb.OleDbDataAdapter(cmd)
            da.Fill(dt)
            Return dt
        End Using
    End Function

    ''' <summary>
    ''' Runs one statement that returns no rows, against a database file named relative to Root.
    ''' </summary>
    Public Shared Sub Execute(ByVal db As String, ByVal sql As String, ParamArray values() As Object)
        Using conn As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Root & db)
            conn.Open()
            Dim cmd As New OleDb.OleDbCommand(sql, conn)
            For Each v In values
                cmd.Parameters.AddWithValue("p", v)
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Registers a station in table 2830 and reloads tp2830; returns its slot.</summary>
    Public Shared Function AddStation(ByVal name As String, ByVal serial As String) As Integer
        ' Every station gets HeadValue 22 and TailValue 11; the station-command test reads these
        ' back as 00016 and 0000B.
        Execute("Network.mdb", "INSERT INTO [2830] (LogicalName, SerialNumber, CompanyName, MfgDateTime, FirmwareVersion, ResetDateTime, LastImportDateTime, HeadValue, TailValue) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)",
                name, serial, "Acme", "1501011200", "V01.00", "1501021200", "1501031200", 22, 11)
        ' The reload refreshes tp2830, whose slots are then searched for the new serial.
        RaldeRel.norviVexMod.Get_Station_Info_From_Database()
        ' Only slots 0 to 63 are searched; -1 means the serial was not found in them.
        For i = 0 To 63
            If RaldeRel.norviVexMod.tp2830(i).SerialNumber = serial Then Return i
        Next
        Return -1
    End Function

    Public Shared Function Lines(ByVal file As String) As String()
        ' Trailing spaces are trimmed, so lines written from padded fields can be compared with
        ' unpadded text.
        Return IO.File.ReadAllLines(file).Select(Function(l) l.TrimEnd()).ToArray()
    End Function
End Class

''' <summary>
''' Drives the modal windows the code opens: each handler runs once on the next shown form of its
''' type; message boxes are recorded and answered (Yes where offered, else OK).
''' </summary>
Public Class ModalDriver
    ''' <summary>
    ''' Steps in the order they were queued; FindIndex takes the first with a matching type name, so
    ''' two steps for one form type run on its first and second showing.
    ''' </summary>
    Private ReadOnly handlers As New List(Of KeyValuePair(Of String, Action(Of Form)))
    ''' <summary>
    ''' A form is added once handled, so later ticks skip it while it stays open.
    ''' </summary>
    Private ReadOnly seen As New HashSet(Of Form)
    ''' <summary>
    ''' A Windows Forms timer ticks on the UI thread, also inside the message loop a modal dialog
    ''' runs, which is how the driver reaches dialogs shown while Run's start action blocks.
    ''' </summary>
    Private WithEvents tmr As New Windows.Forms.Timer With {.Interval = 50}
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Errors As New List(Of Exception)
    ''' <summary>
    ''' Yes by default; when a box has no button with this result, OK is pressed, else the first
    ''' button.
    ''' </summary>
    Public MessageAnswer As DialogResult = DialogResult.Yes

    ''' <summary>
    ''' Returns the driver itself, so steps can be chained.
    ''' </summary>
    Public Function [On](ByVal typeName As String, ByVal act As Action(Of Form)) As ModalDriver
        handlers.Add(New KeyValuePair(Of String, Action(Of Form))(typeName, act))
        Return Me
    End Function

    Public Sub Run(ByVal start As Action)
        ' Exceptions raised inside the message loop arrive through Application.ThreadException;
        ' they are gathered, and the first is rethrown once start returns, so a failing step fails
        ' the test.
        Dim onError As Threading.ThreadExceptionEventHandler = Sub(s, e) Errors.Add(e.Exception)
        AddHandler Application.ThreadException, onError
        tmr.Start()
        Try
            start()
        Finally
            tmr.Stop()
            RemoveHandler Application.ThreadException, onError
        End Try
        ' Errors is never cleared, so a driver that has failed would fail again; the tests make a
        ' new driver for each run.
        If Errors.Count > 0 Then Throw New Exception("UI error", Errors(0))
    End Sub

    Public Shared Function Click(ByVal f As Form, ByVal buttonName As String) As Boolean
        'OnClick, as PerformClick does, but also while the form is still disabled after a nested dialog.
        Dim b As Button = CType(f.Controls.Find(buttonName, True)(0), Button)
        GetType(Button).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(b, New Object() {EventArgs.Empty})
        Return True
    End Function

    Private Sub tmr_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmr.Tick
        'Only the newest window takes input: a dialog opened from another's Load comes before it.
        Dim f As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Visible)
        If f IsNot Nothing AndAlso Not seen.Contains(f) Then
            Dim name As String = f.GetType().Name
            If name = "MessageBoxForm" Then
                seen.Add(f)
                Dim textField = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                ' The text comes from a private msgbox_text field; if the type has no such field,
                ' an empty string is recorded.
                Messages.Add(If(textField Is Nothing, "", CStr(textField.GetValue(f))))
                Dim buttons = f.Controls.OfType(Of Button)().ToList()
                Dim answer = buttons.FirstOrDefault(Function(b) b.DialogResult = MessageAnswer)
                If answer Is Nothing Then answer = buttons.FirstOrDefault(Function(b) b.DialogResult = DialogResult.OK)
                If answer Is Nothing Then answer = buttons.First()
                ' The press is queued through BeginInvoke so this tick returns before the box
                ' closes.
                f.BeginInvoke(New Action(AddressOf answer.PerformClick))
                Return
            End If
            ' A form with no queued step is not marked seen, so a step queued later can still take
            ' it on a later tick.
            Dim index As Integer = handlers.FindIndex(Function(h) h.Key = name)
            If index >= 0 Then
                seen.Add(f)
                Dim act = handlers(index).Value
                handlers.RemoveAt(index)
                'Run after this tick returns, so the timer goes on ticking in the dialogs the action opens.
                f.BeginInvoke(New Action(Sub()
                                             Try
                                                 act(f)
                                             Catch ex As Exception
                                                 Errors.Add(ex)
                                             End Try
                                         End Sub))
                ' At most one form is handled per tick.
                Return
            End If
        End If
    End Sub
End Class

''' <summary>A one-connection SMTP server on 127.0.0.1 that keeps what it was sent.</summary>
Public Class SmtpStandIn
    ''' <summary>
    ''' Port 0 lets the system pick a free port, read back once the listener has started.
    ''' </summary>
    Private ReadOnly listener As New TcpListener(IPAddress.Loopback, 0)
    Public ReadOnly Received As New List(Of String)
    Public ReadOnly Property Port As Integer

    Public Sub New()
        listener.Start()
        Port = CType(listener.LocalEndpoint, IPEndPoint).Port
        ' A background thread does not keep the test process alive if no client ever connects.
        Dim t As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
        t.Start()
    End Sub

    Private Sub Serve()
        ' Only one connection is accepted and the listener is stopped once it ends, so each mail
        ' needs a new instance.
        Using client = listener.AcceptTcpClient()
            Dim stream = client.GetStream()
            Dim reader As New StreamReader(stream)
            Dim writer As New StreamWriter(stream) With {.AutoFlush = True, .NewLine = vbCrLf}
            writer.WriteLine("220 localhost")
            Do
                Dim line As String = reader.ReadLine()
                If line Is Nothing Then Exit Do
                Dim verb As String = line.Split(" "c)(0).ToUpperInvariant()
                Select Case verb
                    ' The reply lists no extensions, so the client is offered no AUTH or STARTTLS
                    ' and sends the mail without logging in.
                    Case "EHLO", "HELO" : writer.WriteLine("250 localhost")
                    Case "DATA"
                        writer.WriteLine("354 go ahead")
                        Dim sb As New Text.StringBuilder
                        Do
                            Dim d As String = reader.ReadLine()
                            ' A line holding only "." ends the body, as SMTP defines; a closed
                            ' stream ends it too.
                            If d Is Nothing OrElse d = "." Then Exit Do
                            sb.AppendLine(d)
                        Loop
                        ' Received is filled on the server thread and read by the test thread,
                        ' hence the lock.
                        SyncLock Received
                            Received.Add(sb.ToString())
                        End SyncLock
                        writer.WriteLine("250 queued")
                    Case "QUIT"
                        writer.WriteLine("221 bye")
                        Exit Do
                    ' Every other command, such as MAIL FROM or RCPT TO, is accepted with 250.
                    Case Else : writer.WriteLine("250 ok")
                End Select
            Loop
        End Using
        listener.Stop()
    End Sub
End Class
