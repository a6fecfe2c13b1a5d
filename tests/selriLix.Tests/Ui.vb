Imports System.IO
Imports System.Reflection
Imports System.Data.OleDb
Imports Microsoft.Win32

''' <summary>
''' Test-side helpers (shared by the selriLix, ixdaVia and tpUserDefined tests): reach the programs'
''' Friend controls and Private handlers, answer their message boxes and drive their modal dialogs
''' from a timer, and lay out a data folder from the database template the build puts beside the programs.
''' </summary>
Public Module Ui
    Private Const All As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Static

    Public Messages As New List(Of String)
    ''' <summary>The button pressed on Yes/No message boxes.</summary>
    Public Answer As DialogResult = DialogResult.OK
    Private ReadOnly steps As New List(Of KeyValuePair(Of String, Action(Of Form)))
    Private ReadOnly handled As New HashSet(Of Form)
    Private WithEvents boxTimer As Timer

    Public Function GetM(ByVal o As Object, ByVal name As String) As Object
        Dim t As Type = If(TypeOf o Is Type, CType(o, Type), o.GetType)
        Dim target As Object = If(TypeOf o Is Type, Nothing, o)
        Do While t IsNot Nothing
            Dim p = t.GetProperty(name, All Or BindingFlags.DeclaredOnly)
            If p IsNot Nothing Then Return p.GetValue(target, Nothing)
            Dim f = t.GetField(name, All Or BindingFlags.DeclaredOnly)
            If f IsNot Nothing Then Return f.GetValue(target)
            t = t.BaseType
        Loop
        Throw New MissingMemberException(name)
    End Function

    Public Function CallM(ByVal o As Object, ByVal name As String, ByVal ParamArray args() As Object) As Object
        Dim t As Type = If(TypeOf o Is Type, CType(o, Type), o.GetType)
        Dim target As Object = If(TypeOf o Is Type, Nothing, o)
        Dim m = t.GetMethods(All).First(Function(x) x.Name = name AndAlso x.GetParameters.Length = args.Length)
        Try
            Return m.Invoke(target, args)
        Catch ex As TargetInvocationException
            Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
            Return Nothing
        End Try
    End Function

    ''' <summary>Runs a control's event handler as a click would.</summary>
    Public Sub Click(ByVal form As Object, ByVal handler As String)
        CallM(form, handler, form, EventArgs.Empty)
    End Sub

    Public Function Ctl(ByVal form As Object, ByVal name As String) As Control
        Return CType(GetM(form, name), Control)
    End Function

    Public Function TypeIn(ByVal asm As Assembly, ByVal name As String) As Type
        Return asm.GetTypes.First(Function(x) x.Name = name)
    End Function

    ''' <summary>Clears the recorded messages and pending dialog steps and starts the timer that answers them.</summary>
    Public Sub Reset()
        Messages.Clear()
        Answer = DialogResult.OK
        steps.Clear()
        handled.Clear()
        If boxTimer Is Nothing Then boxTimer = New Timer With {.Interval = 50}
        boxTimer.Start()
    End Sub

    ''' <summary>Runs the action once on the next form of that type that shows (a modal dialog).</summary>
    Public Sub OnDialog(ByVal typeName As String, ByVal action As Action(Of Form))
        steps.Add(New KeyValuePair(Of String, Action(Of Form))(typeName, action))
    End Sub

    Public Function PendingDialogs() As Integer
        Return steps.Count
    End Function

    Private Sub boxTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles boxTimer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Visible OrElse handled.Contains(f) Then Continue For
            If f.GetType.Name = "MessageBoxForm" Then
                handled.Add(f)
                Messages.Add(CStr(f.GetType.GetField("msgbox_text", All).GetValue(f)))
                Dim buttons = CType(f.GetType.GetField("msgbox_buttons", All).GetValue(f), MessageBoxButtons)
                f.DialogResult = If(buttons = MessageBoxButtons.YesNo, Answer, DialogResult.OK)
            ElseIf steps.Count > 0 AndAlso f.GetType.Name = steps(0).Key Then
                handled.Add(f)
                Dim s = steps(0)
                steps.RemoveAt(0)
                ' Run outside the tick, so that message boxes the step opens are answered too.
                f.BeginInvoke(New MethodInvoker(Sub() s.Value.Invoke(f)))
            End If
        Next
    End Sub

    ''' <summary>Lets queued timer ticks and window messages run for a while.</summary>
    Public Sub Pump(Optional ByVal ms As Integer = 300)
        Dim until = Now.AddMilliseconds(ms)
        Do While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>A database template as the build lays it out beside the programs.</summary>
    Public Function Template(ByVal name As String) As String
        Dim p = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database", name)
        If File.Exists(p) Then Return p
        Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "out", "ZalvaRex Central", "Database", name)
    End Function

    ''' <summary>A new data folder holding a copy of the tpData.mdb template, set as the data path in HKCU.</summary>
    Public Function NewDataFolder() As String
        Dim root = Path.Combine(Path.GetTempPath, "zrx" & Guid.NewGuid.ToString("N").Substring(0, 10)) & "/"
        Directory.CreateDirectory(root)
        File.Copy(Template("tpData.mdb"), root & "tpData.mdb")
        Dim k = Registry.CurrentUser.CreateSubKey("Software\ZalvaRex Corporation\Time and Attendance IV\DataPath")
        k.SetValue("0", root)
        k.Close()
        Return root
    End Function

    Public Function Db(ByVal root As String, ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & root & "tpData.mdb")
            cn.Open()
            Using cmd As New OleDbCommand(sql, cn)
                For Each v In values
                    cmd.Parameters.Add(New OleDbParameter("p" & cmd.Parameters.Count, v))
                Next
                If sql.StartsWith("SELECT") Then Return cmd.ExecuteScalar
                Return cmd.ExecuteNonQuery
            End Using
        End Using
    End Function
End Module
