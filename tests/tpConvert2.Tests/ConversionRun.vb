Imports System.Data.Common
Imports System.IO

''' <summary>
''' Runs the converter once from its main form in its own process (Runner: the program ends itself with
''' End), on a copy of OldInstall, with its own HKCU registry (HOME) pointing at the old and new folders.
''' The first password pair typed into EditAdministrator differs, the second matches.
''' </summary>
Public Class ConversionRun
    Implements IDisposable

    Public ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "tpConvert2.Tests." & Guid.NewGuid().ToString("N"))
    Public ReadOnly OldDir As String = Path.Combine(Root, "old")
    Public ReadOnly NewDir As String = Path.Combine(Root, "new")
    Public ReadOnly Output As String

    Public Sub New()
        Me.New("")
    End Sub

    ''' <summary>The same run with these lines added to the old Trans.trn.</summary>
    Friend Sub New(ByVal moreTrans As String)
        Dim bin As String = AppDomain.CurrentDomain.BaseDirectory
        CopyTree(Path.Combine(bin, "OldInstall"), OldDir)
        File.AppendAllText(Path.Combine(OldDir, "TA", "Trans", "Trans.trn"), moreTrans)
        Directory.CreateDirectory(NewDir)
        Directory.CreateDirectory(Path.Combine(Root, "home"))
        Dim psi As New ProcessStartInfo("mono", """" & Path.Combine(bin, "tpConvert2.Runner.exe") & """ """ & OldDir & """ """ & NewDir & """ ""pw1|pw2"" ""Secret9|Secret9""")
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        psi.RedirectStandardError = True
        psi.WorkingDirectory = bin
        psi.EnvironmentVariables("HOME") = Path.Combine(Root, "home")
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        Using p As Process = Process.Start(psi)
            Dim err As Threading.Tasks.Task(Of String) = p.StandardError.ReadToEndAsync()
            Dim out As Threading.Tasks.Task(Of String) = p.StandardOutput.ReadToEndAsync()
            If Not p.WaitForExit(90000) Then p.Kill()
            Output = out.Result
        End Using
    End Sub

    Private Shared Sub CopyTree(ByVal src As String, ByVal dst As String)
        Directory.CreateDirectory(dst)
        For Each f As String In Directory.GetFiles(src)
            File.Copy(f, Path.Combine(dst, Path.GetFileName(f)))
        Next
        For Each d As String In Directory.GetDirectories(src)
            CopyTree(d, Path.Combine(dst, Path.GetFileName(d)))
        Next
    End Sub

    ''' <summary>Rows of a query on a database file of the new folder, each row as an array.</summary>
    Public Function Query(ByVal file As String, ByVal sql As String) As List(Of Object())
        Dim rows As New List(Of Object())
        Using cn As DbConnection = DbProviderFactories.GetFactory("Mono.Data.Sqlite").CreateConnection()
            cn.ConnectionString = "Data Source=" & Path.Combine(NewDir, file) & ";FailIfMissing=True"
            cn.Open()
            Using cmd As DbCommand = cn.CreateCommand()
                cmd.CommandText = sql
                Using r As DbDataReader = cmd.ExecuteReader()
                    While r.Read()
                        Dim values(r.FieldCount - 1) As Object
                        r.GetValues(values)
                        rows.Add(values)
                    End While
                End Using
            End Using
        End Using
        Return rows
    End Function

    Public Function Column(ByVal file As String, ByVal sql As String) As List(Of String)
        Return Query(file, sql).Select(Function(r) Convert.ToString(r(0), Globalization.CultureInfo.InvariantCulture)).ToList()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Try
            Directory.Delete(Root, True)
        Catch
        End Try
    End Sub
End Class
