Imports System.Data.OleDb
Imports System.IO
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The jobs of tpRepair, each run from the program's main form in its own process (RepairDriver), with a
''' data folder holding a copy of the tpData template registered as the data path.
''' </summary>
Public Class FrmMainTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for each fact, so every test gets a fresh folder from the
    ''' constructor and loses it in Dispose.
    ''' </summary>
    Private ReadOnly _home As String = Path.Combine(Path.GetTempPath(), "tpRepairTests-" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' Paths below are built by plain concatenation, which is why the root ends in "/".
    ''' </summary>
    Private ReadOnly _root As String = Path.Combine(_home, "Data") & "/"

    Public Sub New()
        Directory.CreateDirectory(_root)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database", "tpData.mdb"), _root & "tpData.mdb")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Deleting _home also removes the registry that the program kept under this HOME.
        Directory.Delete(_home, True)
    End Sub

    ' Runs the driver under Mono with its own HOME, so that its registry is its own.
    Private Function RunProgram(ByVal job As String, Optional ByVal registerRoot As Boolean = True) As String
        Dim driver As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "tpRepair.Tests.exe")
        ' The root is passed as a quoted second argument only when registerRoot is set. The driver
        ' registers a data path only when that argument is present.
        Dim info As New ProcessStartInfo("mono", """" & driver & """ " & job & If(registerRoot, " """ & _root & """", ""))
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        info.EnvironmentVariables("HOME") = _home
        ' MONO_IOMAP=all lets Mono find files despite differences in case or path separators.
        info.EnvironmentVariables("MONO_IOMAP") = "all"
        Using p As Process = Process.Start(info)
            ' The output is read to its end before waiting, so a full output pipe cannot stall the
            ' child process.
            Dim output As String = p.StandardOutput.ReadToEnd()
            Assert.True(p.WaitForExit(60000), "the program did not end")
            Assert.Equal(0, p.ExitCode)
            Return output
        End Using
    End Function

    Private Function BackupName(ByVal n As Integer) As String
        ' The name is the date followed by a two-digit number, for example "(01).BAK" when n = 1,
        ' in the Backup subfolder of the root.
        Return _root & "Backup/" & Now.ToString("yyyy-MM-dd") & " (" & n.ToString("00") & ").BAK"
    End Function

    Private Function CountPeople(ByVal file As String) As Integer
        Using conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & file)
            conn.Open()
            ' Only rows with NameLast 'Repaired' are counted, so a result of 1 means the inserted
            ' row survived the repair.
            Return CInt(New OleDbCommand("SELECT COUNT(*) FROM tblPerson WHERE NameLast = 'Repaired'", conn).ExecuteScalar())
        End Using
    End Function

    <Fact>
    Public Sub StartShowsTheRegisteredDatabase()
        Dim output As String = RunProgram("show")

        Assert.Contains("DataPath: " & _root & "tpData.mdb" & vbLf, output)
    End Sub

    <Fact>
    Public Sub StartWithNoDataPathRegisteredShowsAnEmptyPath()
        Dim output As String = RunProgram("show", registerRoot:=False)

        Assert.Contains("DataPath: " & vbLf, output)
        ' With no job to click, the Shown handler runs to its "Form still open" line.
        Assert.Contains("Form still open", output)
    End Sub

    <Fact>
    Public Sub RepairBacksUpCompactsAndKeepsTheData()
        Using conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _root & "tpData.mdb")
            conn.Open()
            Dim insert As New OleDbCommand("INSERT INTO tblPerson (idxPerson, NameLast) VALUES (?, ?)", conn)
            insert.Parameters.AddWithValue("idxPerson", 2.5)
            insert.Parameters.AddWithValue("NameLast", "Repaired")
            insert.ExecuteNonQuery()
        End Using
        ' The bytes are read after the connection is closed, so they include the insert. The
        ' backup must match them byte for byte.
        Dim original() As Byte = File.ReadAllBytes(_root & "tpData.mdb")

        Dim output As String = RunProgram("repair")

        Assert.Contains("Message: The database has been repaired!", output)
        Assert.Equal(original, File.ReadAllBytes(BackupName(0)))
        ' No RepairedtpData.mdb may remain in the folder after a repair.
        Assert.False(File.Exists(_root & "RepairedtpData.mdb"))
        Assert.Equal(1, CountPeople(_root & "tpData.mdb"))
    End Sub

    <Fact>
    Public Sub RepairBacksUpUnderTheNextFreeNumber()
        ' With numbers 0 and 2 already taken, the repair must use 1 and leave both existing files
        ' untouched.
        Directory.CreateDirectory(_root & "Backup")
        File.WriteAllText(BackupName(0), "older backup")
        File.WriteAllText(BackupName(2), "older backup")

        RunProgram("repair")

        Assert.Equal("older backup", File.ReadAllText(BackupName(0)))
        Assert.True(File.Exists(BackupName(1)))
        Assert.Equal("older backup", File.ReadAllText(BackupName(2)))
    End Sub

    <Fact>
    Public Sub RepairShowsTheErrorWhenTheDatabaseCannotBeCompacted()
        ' A text file cannot be compacted. The file must come through the failed repair unchanged.
        File.WriteAllText(_root & "tpData.mdb", "not a database")

        Dim output As String = RunProgram("repair")

        Assert.DoesNotContain("The database has been repaired!", output)
        ' A message must still appear, whatever its error text.
        Assert.Contains("Message: ", output)
        Assert.Equal("not a database", File.ReadAllText(_root & "tpData.mdb"))
    End Sub

    <Fact>
    Public Sub CloseEndsTheProgram()
        Dim output As String = RunProgram("close")

        Assert.Contains("DataPath: ", output)
        ' The driver writes "Form still open" only after the click returns, so its absence shows
        ' that Close ended the program.
        Assert.DoesNotContain("Form still open", output)
    End Sub

End Class
