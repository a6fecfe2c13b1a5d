Imports System.IO
Imports System.Reflection
Imports System.Data.OleDb
Imports Microsoft.Win32

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the wizard's own Sub Main as a user would: a data folder with tpNetwork.mdb from the template,
''' the HKCU data path the program reads, a Vetro clock stand-in on 127.0.0.1 that the wizard's
''' settings point at, and a timer that acts on each page (and message box) as it comes up while the
''' program's modal loop runs.
''' </summary>
Public Class WizardDriver
    Implements IDisposable

    Private Const DataPathKey As String = "Software\ZalvaRex Corporation\Time and Attendance IV\DataPath"

    Public Shared ReadOnly Wizard As [Assembly] = GetType(VetroWizard.WizIntro).Assembly

    Public ReadOnly Root As String
    Public ReadOnly Clock As New VetroClock.VetroClock
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Pages As New List(Of String)
    Private ReadOnly m_Steps As New Queue(Of Func(Of Form, Boolean))
    Private ReadOnly m_Timer As New Timer
    Private m_LastTop As Form
    Private m_Started As DateTime
    Public Echo As Boolean

    Shared Sub New()
        ' HKCU in a folder of this process (Mono reads the variable before it first opens the registry).
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", Path.Combine(Path.GetTempPath(), "VetroWizard.Tests.registry." & Process.GetCurrentProcess().Id))
    End Sub

    ''' <summary>A data root (ending in a separator) with tpNetwork.mdb from the template, or the given one.</summary>
    Public Sub New(Optional ByVal existingRoot As String = Nothing)
        If existingRoot Is Nothing Then
            Root = Path.Combine(Path.GetTempPath(), "VetroWizard.Tests." & Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar
            Directory.CreateDirectory(Root)
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database", "tpNetwork.mdb"), Root & "tpNetwork.mdb")
        Else
            Root = existingRoot
        End If
        Dim key As RegistryKey = Registry.CurrentUser.CreateSubKey(DataPathKey)
        key.SetValue("0", Root)
        key.Close()
        m_Timer.Interval = 50
        AddHandler m_Timer.Tick, AddressOf OnTick
    End Sub

    Public ReadOnly Property ConnectionString As String
        Get
            Return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Root & "tpNetwork.mdb"
        End Get
    End Property

    ''' <summary>Starts the clock stand-in with this serial number and points the wizard's search at it.</summary>
    Public Function StartClock(ByVal serialNumber As String) As Integer
        Clock.SerialNumber = serialNumber
        Clock.MACAddress = "00-50-C2-12-34-56"
        Clock.CompanyName = "Test Company"
        Clock.MfgDateTime = "2009-03-14 10:22"
        Clock.FirmwareVersion = "1.07"
        Dim port As Integer = Clock.Start(0)
        PointWizardAtClock(port)
        Return port
    End Function

    Public Shared Sub PointWizardAtClock(ByVal port As Integer)
        SetSetting("VetroBroadcastAddress", "127.0.0.1")
        SetSetting("VetroPort", port)
    End Sub

    ''' <summary>Sets a value of the wizard's My.Settings in memory (a Friend class).</summary>
    Public Shared Sub SetSetting(ByVal name As String, ByVal value As Object)
        Dim settings As Configuration.ApplicationSettingsBase = Wizard.GetType("VetroWizard.My.MySettings").GetProperty("Default", BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Nothing, Nothing)
        settings(name) = value
    End Sub

    ''' <summary>A module field of the wizard (its modules are Friend).</summary>
    Public Shared Function ModuleField(ByVal moduleName As String, ByVal name As String) As FieldInfo
        Return Wizard.GetType("VetroWizard." & moduleName).GetField(name, BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic)
    End Function

    Public Shared Function Field(ByVal record As Object, ByVal name As String) As Object
        Return record.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(record)
    End Function

    ''' <summary>Acts on the page of type T once it is up; the step returns False to be tried again.</summary>
    Public Sub OnPage(Of T As Form)(ByVal act As Func(Of T, Boolean))
        m_Steps.Enqueue(Function(f As Form) TypeOf f Is T AndAlso act(CType(f, T)))
    End Sub

    ''' <summary>Clicks a button of the page of type T once it is up.</summary>
    Public Sub Click(Of T As Form)(ByVal buttonName As String)
        OnPage(Of T)(Function(f)
                         Find(Of Button)(f, buttonName).PerformClick()
                         Return True
                     End Function)
    End Sub

    ''' <summary>Searches on WizGetNewStation (at staticIP when given) and goes on once a new station is shown.</summary>
    Public Sub SearchAndNext(Optional ByVal staticIP As String = Nothing, Optional ByVal stationName As String = Nothing)
        OnPage(Of VetroWizard.WizGetNewStation)(Function(f)
                                                    If staticIP IsNot Nothing Then
                                                        Find(Of RadioButton)(f, "rbStatic").Checked = True
                                                        Find(Of TextBox)(f, "txtSearchIP").Text = staticIP
                                                    End If
                                                    Find(Of Button)(f, "btnSearch").PerformClick()
                                                    Return True
                                                End Function)
        OnPage(Of VetroWizard.WizGetNewStation)(Function(f)
                                                    If Not Find(Of Button)(f, "btnNext").Enabled Then Return False
                                                    If stationName IsNot Nothing Then Find(Of TextBox)(f, "txtLogicalName").Text = stationName
                                                    Find(Of Button)(f, "btnNext").PerformClick()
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

    ''' <summary>Runs the wizard's Sub Main with the timer acting on each page; fails if a step is left over.</summary>
    Public Sub RunMain()
        m_Started = DateTime.Now
        m_Timer.Start()
        Try
            Wizard.GetType("VetroWizard.Main").GetMethod("Main", BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic).Invoke(Nothing, Nothing)
        Finally
            m_Timer.Stop()
        End Try
        If m_Steps.Count > 0 Then
            Dim left As Integer = m_Steps.Count
            m_Steps.Clear()
            Throw New Exception(left & " page step(s) never ran; pages: " & String.Join(", ", Pages) & "; messages: " & String.Join(" | ", Messages))
        End If
    End Sub

    Private Sub OnTick(ByVal sender As Object, ByVal e As EventArgs)
        Dim top As Form = Nothing
        For Each f As Form In New ArrayList(Application.OpenForms)
            If f.Visible Then top = f
        Next
        If top Is Nothing Then Return
        If top IsNot m_LastTop Then
            m_LastTop = top
            If Not top.GetType().Name.Contains("MessageBox") Then
                Pages.Add(top.GetType().Name)
                If Echo Then Console.WriteLine("PAGE " & top.GetType().Name)
            End If
        End If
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
            ' Nothing more to do and a page is still up: cancel it so the test ends and reports.
            Messages.Add("closed unexpected " & top.GetType().Name)
            top.DialogResult = DialogResult.Cancel
        End If
    End Sub

    Public Shared Function Find(Of T As Control)(ByVal parent As Control, ByVal name As String) As T
        Return CType(parent.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>Runs SQL on the data folder's tpNetwork.mdb (through the Jet stand-in).</summary>
    Public Function Query(ByVal sql As String, ParamArray values() As Object) As DataTable
        Using cn As New OleDbConnection(ConnectionString)
            cn.Open()
            Using cmd As New OleDbCommand(sql, cn)
                For Each v As Object In values
                    cmd.Parameters.AddWithValue("p" & cmd.Parameters.Count, v)
                Next
                Dim table As New DataTable
                Using adapter As New OleDbDataAdapter(cmd)
                    adapter.Fill(table)
                End Using
                Return table
            End Using
        End Using
    End Function

    Public Sub Execute(ByVal sql As String, ParamArray values() As Object)
        Using cn As New OleDbConnection(ConnectionString)
            cn.Open()
            Using cmd As New OleDbCommand(sql, cn)
                For Each v As Object In values
                    cmd.Parameters.AddWithValue("p" & cmd.Parameters.Count, v)
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m_Timer.Dispose()
        Clock.Stop()
        Try
            Directory.Delete(Root, True)
        Catch
        End Try
    End Sub

End Class

''' <summary>
''' The wizard ends with End after Finish, which ends the process: a test runs that path in a process of
''' its own (this exe): ChildRun finish &lt;data root&gt; &lt;clock port&gt; adds a station with a static
''' address through every page and prints each page as it comes up.
''' </summary>
Module ChildRun
    Function Main(ByVal args() As String) As Integer
        Dim p As New WizardDriver(args(1))
        p.Echo = True
        WizardDriver.PointWizardAtClock(CInt(args(2)))
        p.Click(Of VetroWizard.WizIntro)("btnNext")
        p.SearchAndNext("127.0.0.1", "Front Door")
        p.OnPage(Of VetroWizard.WizEthernet)(Function(f)
                                                 WizardDriver.Find(Of RadioButton)(f, "rbStatic").Checked = True
                                                 WizardDriver.Find(Of TextBox)(f, "txtIPAddress").Text = "192.168.1.50"
                                                 WizardDriver.Find(Of TextBox)(f, "txtSubnetMask").Text = "255.255.255.0"
                                                 WizardDriver.Find(Of TextBox)(f, "txtPassword").Text = "1234"
                                                 WizardDriver.Find(Of Button)(f, "btnNext").PerformClick()
                                                 Return True
                                             End Function)
        p.Click(Of VetroWizard.WizNewStationSteps)("btnNext")
        p.Click(Of VetroWizard.WiziButtons)("btnNext")
        p.Click(Of VetroWizard.WizFinish)("btnFinish")
        p.RunMain()
        Console.WriteLine("RETURNED " & String.Join(" | ", p.Messages))
        Return 2
    End Function
End Module
