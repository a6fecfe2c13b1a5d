Imports System.IO
Imports System.Net
Imports Xunit

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The tests share static UI and settings state, which is why the assembly turns off parallel test
''' runs. xUnit makes a new instance for each test, so the constructor and Dispose wrap every test.
''' </summary>
Public Class IxdaViaTests
    Implements IDisposable

    ''' <summary>
    ''' This serial is stored in tblSystem, then expected in the request URL and in the phone
    ''' activation dialog.
    ''' </summary>
    Private Const Serial As String = "TEST-00001-X0001-TEST"
    Private ReadOnly root As String
    Private ReadOnly app As Reflection.Assembly = GetType(ixdaVia.FrmInfo).Assembly
    Private listener As HttpListener
    ''' <summary>
    ''' The listener thread adds to this list and the test thread reads it, hence the SyncLock
    ''' around each Add.
    ''' </summary>
    Private ReadOnly requests As New List(Of String)

    Public Sub New()
        Ui.Reset()
        root = Ui.NewDataFolder()
        ' Address1 and Phone are not set here, so the form should show them empty.
        Ui.Db(root, "UPDATE tblSystem SET FirstName = ?, LastName = ?, Company = ?, City = ?, State = ?, Country = ?, Email = ?, SerialNumber = ?", "Jane", "Sample", "Example Company", "Springfield", "IL", "USA", "jane@example.com", Serial)
        WebRequest.DefaultWebProxy = Nothing
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If listener IsNot Nothing Then listener.Close()
        Try
            ' A file still held open could make the delete throw, and cleanup must not fail the
            ' test.
            Directory.Delete(root, True)
        Catch
        End Try
    End Sub

    ''' <summary>Points the registration page setting at a local stand-in of the registration server.</summary>
    Private Sub RegistrationServer(ByVal answering As Boolean)
        ' Binding a listener to port 0 finds a free port, which is released at once. The
        ' unreachable case leaves it unbound, so the connection is refused.
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        ' MySettings.Default is reached by reflection, and RegistrationPage is changed only in
        ' memory for this process.
        Dim settings = CType(Ui.GetM(Ui.TypeIn(app, "MySettings"), "Default"), Global.System.Configuration.ApplicationSettingsBase)
        settings("RegistrationPage") = "http://127.0.0.1:" & port & "/reg.asp"
        If Not answering Then Exit Sub
        listener = New HttpListener
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Dim t As New Threading.Thread(Sub()
                                          Try
                                              Do
                                                  ' GetContext blocks until a request comes. When
                                                  ' Dispose closes the listener it throws, and the
                                                  ' empty Catch ends the thread.
                                                  Dim c = listener.GetContext()
                                                  SyncLock requests
                                                      requests.Add(c.Request.RawUrl)
                                                  End SyncLock
                                                  ' Every request gets the plain answer OK.
                                                  Dim body = Text.Encoding.ASCII.GetBytes("OK")
                                                  c.Response.OutputStream.Write(body, 0, body.Length)
                                                  c.Response.Close()
                                              Loop
                                          Catch
                                          End Try
                                      End Sub)
        ' A background thread does not keep the test process alive.
        t.IsBackground = True
        t.Start()
    End Sub

    Private Sub RunProgram()
        ' RegMod.Main is the program's entry point, called through reflection.
        Ui.CallM(Ui.TypeIn(app, "RegMod"), "Main")
    End Sub

    <Fact>
    Public Sub Start_ShowsStoredRegistration()
        Dim shown As New Dictionary(Of String, String)
        Ui.OnDialog("FrmInfo", Sub(f)
                                   For Each n In {"txtFirstName", "txtLastName", "txtCompany", "txtAddress1", "txtCity", "txtEmail"}
                                       shown(n) = Ui.Ctl(f, n).Text
                                   Next
                                   f.Close()
                               End Sub)
        RunProgram()
        Assert.Equal("Jane", shown("txtFirstName"))
        Assert.Equal("Sample", shown("txtLastName"))
        Assert.Equal("Example Company", shown("txtCompany"))
        ' Address1 was not set in the constructor, so an empty box is expected.
        Assert.Equal("", shown("txtAddress1"))
        Assert.Equal("Springfield", shown("txtCity"))
        Assert.Equal("jane@example.com", shown("txtEmail"))
    End Sub

    <Fact>
    Public Sub WebActivation_RefusesEmptyRequiredFieldThenSendsAndStores()
        RegistrationServer(True)
        Dim result As DialogResult
        Ui.OnDialog("FrmInfo", Sub(f)
                                   ' The first click, with City empty, must be refused. The second
                                   ' click, with City and Phone filled, must succeed.
                                   Ui.Ctl(f, "txtCity").Text = ""
                                   Ui.Click(f, "btnActivate_Click")
                                   Ui.Ctl(f, "txtCity").Text = "Springfield"
                                   Ui.Ctl(f, "txtPhone").Text = "(555) 010-0100"
                                   Ui.Click(f, "btnActivate_Click")
                                   result = f.DialogResult
                               End Sub)
        RunProgram()
        ' Only one request arrived, so the refused click sent nothing.
        Assert.Equal({"Please complete all of the required fields.", "Your Software has been activated."}, Ui.Messages)
        Assert.Equal(DialogResult.OK, result)
        Assert.Single(requests)
        ' The fields are sent in a fixed order with misc1=YES and the serial last. A space becomes
        ' %20, "@" becomes %40 and the parentheses become %28 and %29.
        Assert.Equal("/reg.asp?firstname=Jane&lastname=Sample&company=Example%20Company&city=Springfield&state=IL&country=USA&email=jane%40example.com&phone=%28555%29%20010-0100&misc1=YES&serial=" & Serial, requests(0))
        Assert.Equal("(555) 010-0100", Ui.Db(root, "SELECT Phone FROM tblSystem"))
        Assert.Equal(Serial, Ui.Db(root, "SELECT SerialNumber FROM tblSystem"))
        ' A window of one minute either side of now allows for the time the test takes to run.
        Assert.InRange(CDate(Ui.Db(root, "SELECT RegistrationDate FROM tblSystem")), Now.AddMinutes(-1), Now.AddMinutes(1))
    End Sub

    <Fact>
    Public Sub WebActivation_ServerUnreachableStoresNothing()
        RegistrationServer(False)
        ' This is the reply given to the message box shown when the connection fails.
        Ui.Answer = DialogResult.No
        Ui.OnDialog("FrmInfo", Sub(f)
                                   Ui.Ctl(f, "txtPhone").Text = "(555) 010-0100"
                                   Ui.Click(f, "btnActivate_Click")
                                   f.Close()
                               End Sub)
        RunProgram()
        Assert.Single(Ui.Messages)
        Assert.StartsWith("Unable to connect to the internet to activate your software", Ui.Messages(0))
        Assert.Equal("", Ui.Db(root, "SELECT Phone FROM tblSystem"))
        ' After a failed activation RegistrationDate stays DBNull and Phone keeps its stored empty
        ' value.
        Assert.IsType(Of DBNull)(Ui.Db(root, "SELECT RegistrationDate FROM tblSystem"))
    End Sub

    <Fact>
    Public Sub PhoneActivation_OkStoresCancelGoesBack()
        Dim serialShown As String = Nothing
        Dim afterCancel As Integer = -1
        ' The first click opens the phone dialog, which is cancelled. The second click opens it
        ' again, and this time it is confirmed.
        Ui.OnDialog("FrmInfo", Sub(f)
                                   CType(Ui.Ctl(f, "rbPhone"), RadioButton).Checked = True
                                   Ui.Ctl(f, "txtPhone").Text = "(555) 010-0100"
                                   Ui.Click(f, "btnActivate_Click")
                                   afterCancel = Ui.Messages.Count
                                   Ui.Click(f, "btnActivate_Click")
                               End Sub)
        ' Two handlers for the same dialog are used in the order they were registered: first
        ' Cancel, then OK.
        Ui.OnDialog("DiaPhoneActivation", Sub(d) Ui.Click(d, "Cancel_Button_Click"))
        Ui.OnDialog("DiaPhoneActivation", Sub(d)
                                              serialShown = Ui.Ctl(d, "lblSerialNumber").Text
                                              Ui.Click(d, "OK_Button_Click")
                                          End Sub)
        RunProgram()
        ' Zero shows that cancelling the phone dialog showed no message.
        Assert.Equal(0, afterCancel)
        Assert.Equal(Serial, serialShown)
        Assert.Equal({"Your Software has been activated."}, Ui.Messages)
        Assert.Equal("(555) 010-0100", Ui.Db(root, "SELECT Phone FROM tblSystem"))
    End Sub
End Class
