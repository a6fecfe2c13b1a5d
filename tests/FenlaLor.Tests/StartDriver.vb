Imports System.IO
Imports System.Reflection
Imports Microsoft.Win32

''' <summary>
''' Drives the main program's start-up forms as a user would: a fresh HKCU key and data folder, the
''' program's connection setting, and a timer that acts on each dialog (the program's forms and its
''' message boxes) as it comes up while the program's modal loop runs.
''' </summary>
Public Class StartDriver
    Implements IDisposable

    Public Const SettingsKey As String = "Software\ZalvaRex Corporation\Time and Attendance IV"

    Public ReadOnly Root As String
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly m_Steps As New Queue(Of Func(Of Form, Boolean))
    Private ReadOnly m_Timer As New Timer
    Private m_Started As DateTime

    ''' <summary>A fresh user: no HKCU values of the program, and an empty folder for the data.</summary>
    Public Sub New()
        Try
            Registry.CurrentUser.DeleteSubKeyTree(SettingsKey, False)
        Catch ex As IOException
        End Try
        Root = Path.Combine(Path.GetTempPath(), "FenlaLor.Start." & Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar
        m_Timer.Interval = 50
        AddHandler m_Timer.Tick, AddressOf OnTick
    End Sub

    Public Shared ReadOnly Property AppFolder As String
        Get
            Return AppDomain.CurrentDomain.BaseDirectory
        End Get
    End Property

    ''' <summary>A data folder holding a copy of the tpData.mdb template, as DiaDataPath makes it.</summary>
    Public Sub MakeDataFolder()
        Directory.CreateDirectory(Root)
        File.Copy(Path.Combine(AppFolder, "Database", "tpData.mdb"), Root & "tpData.mdb")
        File.Copy(Path.Combine(AppFolder, "Database", "tpNetwork.mdb"), Root & "tpNetwork.mdb")
    End Sub

    ''' <summary>Registers the data folder as DataPath "0", as the first start's data location dialog does.</summary>
    Public Sub RegisterDataFolder()
        Dim key As RegistryKey = Registry.CurrentUser.CreateSubKey(SettingsKey & "\DataPath")
        key.SetValue("0", Root)
        key.Close()
    End Sub

    ''' <summary>The program's My.Settings value (the settings class is Friend).</summary>
    Public Shared Property Setting(ByVal name As String) As String
        Get
            Return CStr(Settings()(name))
        End Get
        Set(ByVal value As String)
            Settings()(name) = value
        End Set
    End Property

    Private Shared Function Settings() As Configuration.ApplicationSettingsBase
        Dim settingsType As Type = GetType(FenlaLor.SelectLanguage).Assembly.GetType("FenlaLor.My.MySettings")
        Return CType(settingsType.GetProperty("Default").GetValue(Nothing), Configuration.ApplicationSettingsBase)
    End Function

    Public Sub UseDatabase(ByVal file As String)
        Setting("ZalvaRexConnectionString") = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & file & ";Persist Security Info=True"
    End Sub

    ''' <summary>Calls a member of one of the program's (Friend) modules.</summary>
    Public Shared Function CallModule(ByVal moduleName As String, ByVal member As String, ParamArray args() As Object) As Object
        Dim t As Type = GetType(FenlaLor.SelectLanguage).Assembly.GetType("FenlaLor." & moduleName)
        Dim m As MemberInfo = t.GetMember(member, BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Static Or BindingFlags.IgnoreCase)(0)
        If TypeOf m Is MethodInfo Then Return CType(m, MethodInfo).Invoke(Nothing, args)
        If TypeOf m Is FieldInfo Then Return CType(m, FieldInfo).GetValue(Nothing)
        Return CType(m, PropertyInfo).GetValue(Nothing)
    End Function

    ''' <summary>Acts on the next dialog of type T once it is up.</summary>
    Public Sub OnForm(Of T As Form)(ByVal act As Action(Of T))
        m_Steps.Enqueue(Function(f As Form)
                            If Not TypeOf f Is T Then Return False
                            act(CType(f, T))
                            Return True
                        End Function)
    End Sub

    ''' <summary>Answers the next message box and keeps its text in Messages.</summary>
    Public Sub Answer(ByVal result As DialogResult)
        m_Steps.Enqueue(Function(f As Form)
                            If Not f.GetType().Name.Contains("MessageBox") Then Return False
                            Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                            Messages.Add(If(text Is Nothing, f.Text, CStr(text.GetValue(f))))
                            f.DialogResult = result
                            Return True
                        End Function)
    End Sub

    ''' <summary>Runs the program code with the timer acting on each dialog; fails if a step is left over.</summary>
    Public Sub Run(ByVal programCode As Action)
        m_Started = DateTime.Now
        m_Timer.Start()
        Try
            programCode()
        Finally
            m_Timer.Stop()
        End Try
        If m_Steps.Count > 0 Then
            Dim left As Integer = m_Steps.Count
            m_Steps.Clear()
            Throw New Xunit.Sdk.XunitException(left & " dialog step(s) never ran; messages: " & String.Join(" | ", Messages))
        End If
    End Sub

    Private Sub OnTick(ByVal sender As Object, ByVal e As EventArgs)
        Dim top As Form = Nothing
        For Each f As Form In New ArrayList(Application.OpenForms)
            If f.Visible Then top = f
        Next
        If top Is Nothing Then Return
        If m_Steps.Count > 0 Then
            Dim stepToRun As Func(Of Form, Boolean) = m_Steps.Dequeue()
            m_Timer.Stop()
            ' Posted, so that a dialog the step opens runs its own loop while this timer goes on.
            top.BeginInvoke(New Action(Sub()
                                           If Not stepToRun(top) Then
                                               Dim rest As Func(Of Form, Boolean)() = m_Steps.ToArray()
                                               m_Steps.Clear()
                                               m_Steps.Enqueue(stepToRun)
                                               For Each s As Func(Of Form, Boolean) In rest
                                                   m_Steps.Enqueue(s)
                                               Next
                                           End If
                                       End Sub))
            m_Timer.Start()
        ElseIf (DateTime.Now - m_Started).TotalSeconds > 20 Then
            ' Nothing more to do and a dialog is still up: close it so the test ends and reports.
            Messages.Add("closed unexpected " & top.GetType().Name)
            top.DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>The main window as the program opens it on a registered data folder: login, evaluation, Enterprise.</summary>
    Public Function StartMain(ByVal login As String, ByVal password As String) As FenlaLor.FrmMain
        OnForm(Of renlaTia.FrmLogon)(Sub(f)
                                         Find(Of TextBox)(f, "txtLoginName").Text = login
                                         Find(Of TextBox)(f, "txtPassword").Text = password
                                         Find(Of Button)(f, "btnOK").PerformClick()
                                     End Sub)
        OnForm(Of FenlaLor.WizRegNumber)(Sub(f) Find(Of Button)(f, "btnEvaluation").PerformClick())
        Answer(DialogResult.OK)
        OnForm(Of FenlaLor.DiaVersionSelection)(Sub(f)
                                                    Find(Of RadioButton)(f, "rbEnterprise").Checked = True
                                                    Find(Of Button)(f, "btnContinue").PerformClick()
                                                End Sub)
        Dim main As New FenlaLor.FrmMain
        Run(Sub() main.Show())
        Return main
    End Function

    ''' <summary>Clicks the main window's menu item of that name, with the timer acting on what it opens.</summary>
    Public Sub ClickMenu(ByVal main As FenlaLor.FrmMain, ByVal name As String)
        For Each top As ToolStripMenuItem In main.MainMenuStrip.Items
            For Each item As ToolStripItem In top.DropDownItems.Find(name, True)
                Run(Sub() item.PerformClick())
            Next
        Next
    End Sub

    <Runtime.InteropServices.DllImport("libX11.so.6")> Private Shared Function XOpenDisplay(ByVal name As String) As IntPtr
    End Function
    <Runtime.InteropServices.DllImport("libX11.so.6")> Private Shared Function XSync(ByVal display As IntPtr, ByVal discard As Boolean) As Integer
    End Function
    <Runtime.InteropServices.DllImport("libX11.so.6")> Private Shared Function XCloseDisplay(ByVal display As IntPtr) As Integer
    End Function
    <Runtime.InteropServices.DllImport("libXtst.so.6")> Private Shared Function XTestFakeMotionEvent(ByVal display As IntPtr, ByVal screen As Integer, ByVal x As Integer, ByVal y As Integer, ByVal delay As ULong) As Integer
    End Function
    <Runtime.InteropServices.DllImport("libXtst.so.6")> Private Shared Function XTestFakeButtonEvent(ByVal display As IntPtr, ByVal button As UInteger, ByVal isPress As Boolean, ByVal delay As ULong) As Integer
    End Function

    ''' <summary>A user's mouse click on the middle of the control, through the X server's test extension, handled before this returns.</summary>
    Public Shared Sub Click(ByVal c As Control)
        Dim p As Drawing.Point = c.PointToScreen(New Drawing.Point(c.Width \ 2, c.Height \ 2))
        Dim display As IntPtr = XOpenDisplay(Nothing)
        XTestFakeMotionEvent(display, -1, p.X, p.Y, 0)
        XTestFakeButtonEvent(display, 1, True, 0)
        XTestFakeButtonEvent(display, 1, False, 0)
        XSync(display, False)
        XCloseDisplay(display)
        Application.DoEvents()
    End Sub

    Public Shared Function Find(Of T As Control)(ByVal parent As Control, ByVal name As String) As T
        Return CType(parent.Controls.Find(name, True)(0), T)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        m_Timer.Dispose()
        ' The next test starts from the system record a new process has.
        Dim transMod As Type = GetType(FenlaLor.SelectLanguage).Assembly.GetType("FenlaLor.TransMod")
        transMod.GetField("tpSysInfo").SetValue(Nothing, Activator.CreateInstance(transMod.GetNestedType("tpSystem")))
        renlaTia.ModRestore.tpSysInfo = New renlaTia.ModRestore.tpSystemInfo_Rec
        Try
            Directory.Delete(Root, True)
        Catch
        End Try
    End Sub

    ''' <summary>One statement on the SQLite file behind the Jet stand-in, values as parameters.</summary>
    Public Shared Function Sql(ByVal file As String, ByVal text As String, ParamArray values() As Object) As Object
        Using cn As Common.DbConnection = Common.DbProviderFactories.GetFactory("Mono.Data.Sqlite").CreateConnection()
            cn.ConnectionString = "Data Source=" & file
            cn.Open()
            Using cmd As Common.DbCommand = cn.CreateCommand()
                cmd.CommandText = text
                For Each value As Object In values
                    Dim parameter As Common.DbParameter = cmd.CreateParameter()
                    parameter.ParameterName = "@p" & cmd.Parameters.Count
                    parameter.Value = value
                    cmd.Parameters.Add(parameter)
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

End Class
