Imports System.IO
Imports System.Reflection
Imports System.Data.OleDb
Imports Microsoft.Win32

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's own forms as a user would: a data folder made from the tpData.mdb template,
''' the HKCU values the program reads, and a timer that acts on each dialog (the program's forms
''' and its message boxes) as it comes up, while the program's modal loop runs.
''' </summary>
Public Class ProgramDriver
    Implements IDisposable

    Public Const AdminPassword As String = "secret"
    Private Const SettingsKey As String = "Software\ZalvaRex Corporation\Time and Attendance IV\"

    Public ReadOnly Root As String
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly m_Steps As New Queue(Of Func(Of Form, Boolean))
    Private ReadOnly m_Timer As New Timer
    Private m_Started As DateTime
    Public Main As FrmMain

    ''' <summary>A data root (ending in a separator, as the program expects) with tpData.mdb from the template.</summary>
    Public Sub New(Optional ByVal setAdminPassword As Boolean = True)
        Root = Path.Combine(Path.GetTempPath(), "renlaTia.Tests." & Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(Root)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database", "tpData.mdb"), Root & "tpData.mdb")
        If setAdminPassword Then
            Using cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Root & "tpData.mdb")
                cn.Open()
                Using cmd As New OleDbCommand("UPDATE tblAccessUsers SET [Password] = ? WHERE idxAccessUser = 1", cn)
                    cmd.Parameters.AddWithValue("Password", AdminPassword)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End If
        Dim key As RegistryKey = Registry.CurrentUser.CreateSubKey(SettingsKey & "DataPath")
        key.SetValue("0", Root)
        key.Close()
        key = Registry.CurrentUser.CreateSubKey(SettingsKey)
        key.DeleteValue("Backup Location", False)
        key.Close()
        m_Timer.Interval = 50
        AddHandler m_Timer.Tick, AddressOf OnTick
    End Sub

    Public Shared Property BackupLocation As String
        Get
            Return CStr(Registry.CurrentUser.OpenSubKey(SettingsKey).GetValue("Backup Location", ""))
        End Get
        Set(ByVal value As String)
            Dim key As RegistryKey = Registry.CurrentUser.CreateSubKey(SettingsKey)
            key.SetValue("Backup Location", value)
            key.Close()
        End Set
    End Property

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

    ''' <summary>Starts the program's main form (its Load runs the login); the queued steps answer the dialogs.</summary>
    Public Sub StartMain()
        Main = New FrmMain
        Run(Sub() Main.Show())
    End Sub

    ''' <summary>Logs in as the administrator, then runs the queued steps with the main form shown.</summary>
    Public Sub StartLoggedIn()
        LogOn("Administrator", AdminPassword)
        StartMain()
    End Sub

    Public Sub LogOn(ByVal loginName As String, ByVal password As String)
        OnForm(Of FrmLogon)(Sub(f)
                                Find(Of TextBox)(f, "txtLoginName").Text = loginName
                                Find(Of TextBox)(f, "txtPassword").Text = password
                                Find(Of Button)(f, "btnOK").PerformClick()
                            End Sub)
    End Sub

    ''' <summary>Clicks a button of the main form and runs the queued steps on what it opens.</summary>
    Public Sub ClickMain(ByVal buttonName As String)
        Run(Sub() Find(Of Button)(Main, buttonName).PerformClick())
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
            Dim stepToRun As Func(Of Form, Boolean) = m_Steps.Peek()
            ' Posted, so that a dialog the step opens runs its own loop while this timer goes on.
            m_Steps.Dequeue()
            m_Timer.Stop()
            top.BeginInvoke(New Action(Sub()
                                           If Not stepToRun(top) Then
                                               ' Not up yet: put the step back in front.
                                               Dim rest As Func(Of Form, Boolean)() = m_Steps.ToArray()
                                               m_Steps.Clear()
                                               m_Steps.Enqueue(stepToRun)
                                               For Each s As Func(Of Form, Boolean) In rest
                                                   m_Steps.Enqueue(s)
                                               Next
                                           End If
                                       End Sub))
            m_Timer.Start()
        ElseIf (DateTime.Now - m_Started).TotalSeconds > 20 AndAlso top IsNot Main Then
            ' Nothing more to do and a dialog is still up: close it so the test ends and reports.
            Messages.Add("closed unexpected " & top.GetType().Name)
            top.DialogResult = DialogResult.Cancel
        End If
    End Sub

    Public Shared Function Find(Of T As Control)(ByVal parent As Control, ByVal name As String) As T
        Return CType(parent.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>The program's TPRegistryMod.TPGetRegistryEntries (a Friend module).</summary>
    Public Shared Sub GetRegistryEntries()
        GetType(FrmMain).Assembly.GetType("renlaTia.TPRegistryMod").GetMethod("TPGetRegistryEntries").Invoke(Nothing, Nothing)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m_Timer.Dispose()
        If Main IsNot Nothing Then
            Main.Close()
            Main.Dispose()
        End If
        Try
            Directory.Delete(Root, True)
        Catch
        End Try
    End Sub

End Class
