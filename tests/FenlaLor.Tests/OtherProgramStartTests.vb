Imports System.IO
Imports System.Reflection
Imports System.Runtime.Serialization
Imports Xunit
Imports FenlaLor

''' <summary>Setup &gt; Extreme (and Vetro Wizard, payroll exports) start each program from its own folder.</summary>
Public Class OtherProgramStartTests

    ''' <summary>A program that appends its base folder to the file named by STARTED_LOG.</summary>
    Public Shared Sub MakeProgram(ByVal exe As String)
        Directory.CreateDirectory(Path.GetDirectoryName(exe))
        Dim options As New CodeDom.Compiler.CompilerParameters() With {.GenerateExecutable = True, .OutputAssembly = exe}
        Dim result = New Microsoft.CSharp.CSharpCodeProvider().CompileAssemblyFromSource(options,
            "class P { static void Main() { System.IO.File.AppendAllText(System.Environment.GetEnvironmentVariable(""STARTED_LOG""), System.AppDomain.CurrentDomain.BaseDirectory + ""\n""); } }")
        Assert.Empty(result.Errors)
    End Sub

    ''' <summary>Waits for the given number of lines in the log.</summary>
    Public Shared Function Started(ByVal log As String, ByVal count As Integer) As String()
        Dim deadline As DateTime = DateTime.Now.AddSeconds(30)
        Do While (Not File.Exists(log) OrElse File.ReadAllLines(log).Length < count) AndAlso DateTime.Now < deadline
            Threading.Thread.Sleep(100)
        Loop
        Return File.ReadAllLines(log)
    End Function

    <Fact>
    Public Sub SetupExtreme_StartsExtremeInItsOwnFolder()
        ' As MnuExtremeDataMgr_Click names it, in a folder of the test's own.
        Dim parent As String = Path.Combine(Path.GetTempPath(), "programs." & Guid.NewGuid().ToString("N"))
        Dim log As String = Path.GetTempFileName()
        Environment.SetEnvironmentVariable("STARTED_LOG", log)
        MakeProgram(Path.Combine(parent, "ZalvaRex Extreme", "Extreme.exe"))
        Try
            Dim frm As Object = FormatterServices.GetUninitializedObject(GetType(FrmMain))
            GC.SuppressFinalize(frm)
            GetType(FrmMain).GetMethod("StartOtherProgram", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, {parent & "\ZalvaRex Extreme\Extreme.exe", "ZalvaRex Extreme"})
            Assert.Equal({Path.Combine(parent, "ZalvaRex Extreme") & "/"}, Started(log, 1))
        Finally
            Directory.Delete(parent, True)
            File.Delete(log)
        End Try
    End Sub

End Class
