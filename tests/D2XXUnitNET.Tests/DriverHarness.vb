Imports System.IO
Imports System.Reflection
Imports System.Data.OleDb
Imports Microsoft.Win32
Imports D2XXUnit_NET

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs tpHardware's main form as the program starts it, on a data folder made from the templates as a
''' station configured with ZalvaRex Central would have it (an older 4.0 database, registered, one profile),
''' with the HKCU data path the program reads and the terminal stand-in (stubs/native/ftd2xx.c) fed and
''' read through its two files. The harness plays the terminal's side: it answers each identify request
''' and sends the packets a test gives. A timer answers the message boxes and acts on dialogs.
''' The program keeps its database adapters in modules for the life of the process, so all tests of the
''' process share one data folder.
''' </summary>
Public Class DriverHarness
    Implements IDisposable

    Public Const ProfileIdx As Double = 101
    Public Const UserID As String = "0042"
    Public Const NameDisplay As String = "Jane Doe"
    Public Shared ReadOnly IButton As Byte() = {&H1, &HA2, &HB3, &HC4, &HD5, &HE6}
    Public Const IButtonHex As String = "01A2B3C4D5E6"
    Public Const StationSerial As Integer = 12345
    Public Const DataPathKey As String = "Software\ZalvaRex Corporation\Time and Attendance IV\DataPath"

    Public Shared ReadOnly Program As [Assembly] = GetType(FrmDriverMain).Assembly
    Private Shared s_Root As String

    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Answers As New Queue(Of DialogResult)
    Private ReadOnly m_Steps As New Queue(Of Func(Of Form, Boolean))
    Private ReadOnly m_Timer As New Timer
    Private m_IdentifyAnswered As Integer
    Private Shared s_FramesAtStart As Integer
    Public Main As FrmDriverMain

    ''' <summary>The data root of this test process (ending in a separator, as the program expects).</summary>
    Public Shared ReadOnly Property Root As String
        Get
            If s_Root Is Nothing Then s_Root = MakeDataFolder(True, True)
            Return s_Root
        End Get
    End Property

    ''' <summary>
    ''' A data folder from the templates: tpData.mdb set back to schema 4.0 (without the columns the 4.1-4.3
    ''' upgrade adds), registered, with one active profile unless told otherwise; tpNetwork.mdb as shipped.
    ''' </summary>
    Public Shared Function MakeDataFolder(ByVal withProfile As Boolean, ByVal oldSchema As Boolean) As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "D2XXUnitNET.Tests." & Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(dir)
        Dim templates As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database")
        File.Copy(Path.Combine(templates, "tpData.mdb"), dir & "tpData.mdb")
        File.Copy(Path.Combine(templates, "tpNetwork.mdb"), dir & "tpNetwork.mdb")
        If oldSchema Then
            For Each c As String In {"tblShift.BreakTime", "tblShift.EnableIgnore", "tblShift.ExcessTime", "tblShift.EnableExcess",
                                     "tblSystem.SupportRegistration", "tblSystem.SuppressVetroWizard", "tblSystem.SuppressSalaryInsert"}
                Execute(dir, "ALTER TABLE " & c.Split("."c)(0) & " DROP COLUMN " & c.Split("."c)(1))
            Next
        End If
        Execute(dir, "UPDATE tblSystem SET DBVersion = ?, FirstName = ?, LastName = ?, Company = ?, City = ?, Country = ?, SerialNumber = ?, RegistrationDate = ?",
                If(oldSchema, 4.0, 4.3), "Pat", "Lee", "Acme Tools", "Springfield", "Canada", "1234-56789", New Date(2024, 1, 2))
        If withProfile Then
            Execute(dir, "INSERT INTO tblPerson (idxPerson, NameLast, NameFirst, NameLong, DateBirth, Deleted) VALUES (?, ?, ?, ?, ?, ?)",
                    1.0, "Doe", "Jane", "Doe, Jane", New Date(1980, 5, 17), False)
            Execute(dir, "INSERT INTO tblProfile (idxProfile, ptrPerson, UserID, NameDisplay, NameLong, iButton, Active, IDEnable, PIN, PINEnable, ForcedInOut, SnapToEnable, OnTimeEnable, " &
                         "ptrCompany, ptrShift, ptrDepartment, ptrPayType, ptrHoliday, ptrLocation, ptrJob1, Deleted, [Exception], ProfileType, AutoLunch, AutoLunchTime) " &
                         "VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
                    ProfileIdx, 1.0, CInt(UserID), NameDisplay, "Doe, Jane", IButtonHex, True, True, 1234, False, False, False, True,
                    1.0, 1.0, 1.0, 1.0, 1.0, 1.0, 0.0, False, False, 0, False, 0)
        End If
        Return dir
    End Function

    Public Shared Function ConnectionString(ByVal dir As String, ByVal db As String) As String
        Return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dir & db
    End Function

    Public Shared Sub Execute(ByVal dir As String, ByVal sql As String, ParamArray values() As Object)
        Execute(dir, "tpData.mdb", sql, values)
    End Sub

    Public Shared Sub Execute(ByVal dir As String, ByVal db As String, ByVal sql As String, ByVal values() As Object)
        Using cn As New OleDbConnection(ConnectionString(dir, db))
            cn.Open()
            Using cmd As New OleDbCommand(sql, cn)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("p" & i, values(i))
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Public Shared Function Query(ByVal db As String, ByVal sql As String, ParamArray values() As Object) As DataTable
        Using cn As New OleDbConnection(ConnectionString(Root, db))
            cn.Open()
            Using cmd As New OleDbCommand(sql, cn)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("p" & i, values(i))
                Next
                Dim t As New DataTable
                Using r As OleDbDataReader = cmd.ExecuteReader()
                    t.Load(r)
                End Using
                Return t
            End Using
        End Using
    End Function

    Public Shared ReadOnly Property TerminalIn As String
        Get
            Return Root & "terminal.in"
        End Get
    End Property

    Public Shared ReadOnly Property TerminalOut As String
        Get
            Return Root & "terminal.out"
        End Get
    End Property

    Public Sub New()
        Dim key As RegistryKey = Registry.CurrentUser.CreateSubKey(DataPathKey)
        key.SetValue("0", Root)
        key.Close()
        If Not File.Exists(TerminalIn) Then File.WriteAllBytes(TerminalIn, New Byte() {})
        Environment.SetEnvironmentVariable("FTD2XX_STANDIN_IN", TerminalIn)
        Environment.SetEnvironmentVariable("FTD2XX_STANDIN_OUT", TerminalOut)
        m_Timer.Interval = 50
        AddHandler m_Timer.Tick, AddressOf OnTick
    End Sub

    ''' <summary>Starts the main form as the program does (its Load connects to the terminal) and waits for the first identify request.</summary>
    Public Sub Start()
        s_FramesAtStart = AllFrames().Count
        m_IdentifyAnswered = 0
        Main = New FrmDriverMain
        ' Another test host running at the same time has this process's name, so the single-instance
        ' check answers "already running" and calls Application.Exit: kept from closing the form here.
        AddHandler Main.FormClosing, Sub(s As Object, e As FormClosingEventArgs)
                                         If e.CloseReason = CloseReason.ApplicationExitCall Then e.Cancel = True
                                     End Sub
        m_Timer.Start()
        Main.Show()
        WaitFor(Function() USBDriver.Connected_F AndAlso USBDriver.USBStarted_F, 10)
        ' The terminal is ready for punches once the driver has identified it and sent it the time.
        WaitFor(Function() Frames().Any(Function(f) f.Cmd = &H3), 15)
    End Sub

    ''' <summary>The program's USB driver object (module tpUSBDriverCommon).</summary>
    Public Shared ReadOnly Property USBDriver As USBDriverClass
        Get
            Return CType(Program.GetType("D2XXUnit_NET.tpUSBDriverCommon").GetField("USBDriver").GetValue(Nothing), USBDriverClass)
        End Get
    End Property

    Public Function Control(Of T)(ByVal name As String) As T
        Return Find(Of T)(Main, name)
    End Function

    ''' <summary>A control or component of a form (the designer's Friend WithEvents members), by name.</summary>
    Public Shared Function Find(Of T)(ByVal owner As Object, ByVal name As String) As T
        Const all As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance
        Dim p As PropertyInfo = owner.GetType().GetProperty(name, all)
        If p IsNot Nothing Then Return CType(p.GetValue(owner, Nothing), T)
        Return CType(owner.GetType().GetField(name, all).GetValue(owner), T)
    End Function

    ''' <summary>Clicks a menu item of the main form.</summary>
    Public Sub Click(ByVal menuName As String)
        Control(Of MenuItem)(menuName).PerformClick()
    End Sub

    ''' <summary>Acts on the next dialog of type T once it is up.</summary>
    Public Sub OnForm(Of T As Form)(ByVal act As Action(Of T))
        m_Steps.Enqueue(Function(f As Form)
                            If Not TypeOf f Is T Then Return False
                            act(CType(f, T))
                            Return True
                        End Function)
    End Sub

    ''' <summary>Pumps the program's messages until the condition holds or the time runs out.</summary>
    Public Shared Function WaitFor(ByVal condition As Func(Of Boolean), ByVal seconds As Double) As Boolean
        Dim until As DateTime = DateTime.Now.AddSeconds(seconds)
        Do
            Application.DoEvents()
            If condition() Then Return True
            Threading.Thread.Sleep(20)
        Loop While DateTime.Now < until
        Return condition()
    End Function

    ''' <summary>A frame as the terminal sends it: AA 55, model 2800, serial, command, length, data, checksum.</summary>
    Public Shared Function TerminalFrame(ByVal cmd As Byte, ByVal data() As Byte) As Byte()
        Dim f As New List(Of Byte) From {&HAA, &H55, &HA, &HF0, CByte(StationSerial >> 16), CByte((StationSerial >> 8) And 255), CByte(StationSerial And 255), cmd, CByte(data.Length)}
        f.AddRange(data)
        f.Add(CByte(f.Sum(Function(b) CInt(b)) And 255))
        Return f.ToArray()
    End Function

    ''' <summary>Has the terminal send a packet.</summary>
    Public Shared Sub Send(ByVal cmd As Byte, ByVal data() As Byte)
        Using s As New FileStream(TerminalIn, FileMode.Append, FileAccess.Write, FileShare.ReadWrite)
            Dim f() As Byte = TerminalFrame(cmd, data)
            s.Write(f, 0, f.Length)
        End Using
    End Sub

    Public Shared Sub SendText(ByVal cmd As Byte, ByVal s As String)
        Send(cmd, System.Text.Encoding.ASCII.GetBytes(s))
    End Sub

    Public Class WrittenFrame
        Public Cmd As Byte
        Public Data As Byte()
        Public ReadOnly Property Text As String
            Get
                Return String.Concat(Data.Select(Function(b) ChrW(b)))
            End Get
        End Property
    End Class

    ''' <summary>The frames the program has written to the terminal since this test started it, in order.</summary>
    Public Shared Function Frames() As List(Of WrittenFrame)
        Return AllFrames().Skip(s_FramesAtStart).ToList()
    End Function

    Public Shared Function AllFrames() As List(Of WrittenFrame)
        Dim result As New List(Of WrittenFrame)
        If Not File.Exists(TerminalOut) Then Return result
        Dim b() As Byte
        Using s As New FileStream(TerminalOut, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            ReDim b(CInt(s.Length) - 1)
            s.Read(b, 0, b.Length)
        End Using
        Dim i As Integer = 0
        While i + 9 < b.Length
            If b(i) = &HAA AndAlso b(i + 1) = &H55 Then
                Dim cmd As Byte = b(i + 7)
                Dim length As Integer
                Select Case cmd
                    Case &H2 : length = 36
                    Case &H3 : length = 14
                    Case &H40 : length = b(i + 8) - 2 + 2
                    Case &H41 : length = 2
                    Case Else : length = 0
                End Select
                If i + 9 + length > b.Length Then Exit While
                Dim data(length - 1) As Byte
                Array.Copy(b, i + 9, data, 0, length)
                result.Add(New WrittenFrame With {.Cmd = cmd, .Data = data})
                i += 10 + length
            Else
                i += 1
            End If
        End While
        Return result
    End Function

    ''' <summary>The last display (two 16-character lines) the program sent to the terminal.</summary>
    Public Shared Function LastDisplay() As String
        Dim d = Frames().Where(Function(f) f.Cmd = &H2).LastOrDefault()
        Return If(d Is Nothing, "", d.Text.Substring(0, 32))
    End Function

    Public Shared Function DisplayCount() As Integer
        Return Frames().Where(Function(f) f.Cmd = &H2).Count()
    End Function

    ''' <summary>Sends a packet and waits for the display the program answers it with.</summary>
    Public Function SendAndWaitDisplay(ByVal cmd As Byte, ByVal data() As Byte) As String
        Dim before As Integer = DisplayCount()
        Send(cmd, data)
        If Not WaitFor(Function() DisplayCount() > before, 15) Then Throw New Xunit.Sdk.XunitException("no display answer; messages: " & String.Join(" | ", Messages))
        Return LastDisplay()
    End Function

    Private Sub OnTick(ByVal sender As Object, ByVal e As EventArgs)
        ' The terminal answers each identify request with its product, serial, version 3.00, 4 keys and
        ' options keypad + PIN + in/out.
        Dim requests As Integer = Frames().Where(Function(f) f.Cmd = &H20).Count()
        While m_IdentifyAnswered < requests
            Send(&H20, New Byte() {&H1, &H2C, 4, 13})
            m_IdentifyAnswered += 1
        End While
        Dim top As Form = Nothing
        For Each f As Form In New ArrayList(Application.OpenForms)
            If f.Visible AndAlso f IsNot Main Then top = f
        Next
        If top Is Nothing Then Return
        If top.GetType().Name.Contains("MessageBox") Then
            Dim text As FieldInfo = top.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            Messages.Add(If(text Is Nothing, top.Text, CStr(text.GetValue(top))))
            top.DialogResult = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.OK)
        ElseIf m_Steps.Count > 0 Then
            Dim stepToRun As Func(Of Form, Boolean) = m_Steps.Dequeue()
            m_Timer.Stop()
            top.BeginInvoke(New Action(Sub()
                                           If Not stepToRun(top) Then
                                               Dim rest As Func(Of Form, Boolean)() = m_Steps.ToArray()
                                               m_Steps.Clear()
                                               m_Steps.Enqueue(stepToRun)
                                               For Each s As Func(Of Form, Boolean) In rest
                                                   m_Steps.Enqueue(s)
                                               Next
                                           End If
                                           m_Timer.Start()
                                       End Sub))
        End If
    End Sub

    ''' <summary>Stops the USB link the way File > Stop USB does (the terminal answers its identify request), then closes the form.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If Main IsNot Nothing Then
            If USBDriver.ThreadUSBRx IsNot Nothing Then Click("MenuStopUSB")
            WaitFor(Function() Not USBDriver.Connected_F, 5)
            Main.Dispose()
            Main = Nothing
        End If
        m_Timer.Stop()
        m_Timer.Dispose()
    End Sub
End Class
