Imports System.IO
Imports Xunit
Imports tpUserDefined

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The editor's start ends the program unless tblSystem holds a registered serial number, and none is
''' made here: these tests begin behind that check, with the paths and connection strings FrmMain_Load
''' sets up, and drive the form's own handlers.
''' </summary>
Public Class TpUserDefinedTests
    Implements IDisposable

    Private ReadOnly root As String
    Private ReadOnly frm As FrmMain

    Public Sub New()
        Ui.Reset()
        root = Ui.NewDataFolder()
        ' The ExportDef folder must exist before the tests write and list definition files there.
        Directory.CreateDirectory(root & "ExportDef")
        Dim modType = Ui.TypeIn(GetType(FrmMain).Assembly, "tpUserDefExportMod")
        Ui.CallM(modType, "TPGetAppPath")
        Ui.CallM(modType, "TPGetDataPath")
        Dim settings = CType(Ui.GetM(Ui.TypeIn(GetType(FrmMain).Assembly, "MySettings"), "Default"), Global.System.Configuration.ApplicationSettingsBase)
        ' The connection string is built from tpAppPath's Root, so it must come after the two path
        ' steps. FrmMain is made only after the setting is in place.
        settings("tpExportFieldsConnectionString") = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Ui.GetM(Ui.GetM(modType, "tpAppPath"), "Root") & "\Database\tpExportFields.mdb"
        frm = New FrmMain
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The form is disposed before the folder is removed. A failed delete is swallowed by the
        ' empty Catch.
        frm.Dispose()
        Try
            Directory.Delete(root, True)
        Catch
        End Try
    End Sub

    Private Function Grid(ByVal name As String) As DataGridView
        Return CType(Ui.Ctl(frm, name), DataGridView)
    End Function

    Private Sub Check(ByVal name As String)
        CType(Ui.Ctl(frm, name), RadioButton).Checked = True
    End Sub

    Private Sub AddField(ByVal logicalName As String)
        Dim g = Grid("dgvAvailable")
        g.ClearSelection()
        ' Cell 2 holds the field's logical name. ClearSelection comes first so that only this row
        ' is selected when the add button runs. First throws if no row has that name.
        g.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(2).Value) = logicalName).Selected = True
        Ui.Click(frm, "btnAddField_Click")
    End Sub

    <Fact>
    Public Sub Start_ListsDefinitionsAndShowsDefaults()
        File.WriteAllText(root & "ExportDef/tpExp_Payroll.DEF", "")
        File.WriteAllText(root & "ExportDef/tpExp_Hours.DEF", "")
        File.WriteAllText(root & "ExportDef/other.txt", "")
        ' Only files named tpExp_*.DEF are listed, with the prefix and extension removed:
        ' tpExp_Hours.DEF gives "Hours", and other.txt is ignored.
        frm.FillCboxDefinitions()
        frm.DisplayDefinition(-1)

        ' The names are sorted before comparing, so the order of the directory listing does not
        ' matter.
        Dim names = CType(Ui.Ctl(frm, "cboxDefinitions"), ComboBox).Items.Cast(Of String).OrderBy(Function(x) x)
        Assert.Equal({"Hours", "Payroll"}, names)
        Assert.Equal(root & "Export", Ui.Ctl(frm, "txtFileLocation").Text)
        Assert.Equal("Export", Ui.Ctl(frm, "txtFileName").Text)
        Assert.Equal(".csv", Ui.Ctl(frm, "txtFileExtension").Text)
        Dim available = Grid("dgvAvailable").Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(2).Value)).ToList()
        Using cn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Ui.Template("tpExportFields.mdb"))
            cn.Open()
            ' The available grid must hold one row for each tblTrans row of the template database.
            Assert.Equal(CInt(New System.Data.OleDb.OleDbCommand("SELECT COUNT(*) FROM tblTrans", cn).ExecuteScalar), available.Count)
        End Using
        Assert.NotEmpty(available)
        ' The rows must already be in ordinal order.
        Assert.Equal(available.OrderBy(Function(x) x, StringComparer.Ordinal), available)
    End Sub

    <Fact>
    Public Sub CreateNew_RefusesBlankNameThenWritesDefinitionFile()
        frm.FillCboxDefinitions()
        frm.DisplayDefinition(-1)
        ' A blank name returns False, shows exactly one message and writes no file.
        Assert.False(frm.CreateExportDef())
        Assert.Equal({"The export name can not be blank."}, Ui.Messages)
        Assert.Empty(Directory.GetFiles(root & "ExportDef"))

        Ui.Ctl(frm, "txtExportName").Text = "Payroll"
        Ui.Ctl(frm, "txtFileLocation").Text = "C:\Out"
        Ui.Ctl(frm, "txtFileName").Text = "Hours"
        Ui.Ctl(frm, "txtFileExtension").Text = ".txt"
        Check("rbtab")
        Check("rbSummary")
        AddField("Company")
        AddField("Bereavement Total")
        CType(Ui.Ctl(frm, "chkHeader"), CheckBox).Checked = True
        Check("rbHundredths")
        Assert.True(frm.CreateExportDef())

        ' Field lines pair a number with a column name, in the order the fields were added:
        ' Company becomes 5,NameCompany and Bereavement Total becomes 20,BereavementTotal.
        Assert.Equal("File Location: C:\Out" & vbCrLf & "File Name: Hours" & vbCrLf & "File Extension: .txt" & vbCrLf &
                     "File Type: Tab" & vbCrLf & "Information Type: Summary" & vbCrLf & "Header: Yes" & vbCrLf & "Ignore: No" & vbCrLf &
                     "Time Format: Hundredths" & vbCrLf & "Fields:" & vbCrLf & "5,NameCompany" & vbCrLf & "20,BereavementTotal" & vbCrLf,
                     File.ReadAllText(root & "ExportDef/tpExp_Payroll.DEF"))
    End Sub

    <Fact>
    Public Sub Modify_ReadsDefinitionBackAndSaveOverwritesIt()
        ' The file includes a field line, 999,Gone, that matches no available field, and sets
        ' Ignore to Yes.
        File.WriteAllText(root & "ExportDef/tpExp_Payroll.DEF",
                          "File Location: C:\Out" & vbCrLf & "File Name: Hours" & vbCrLf & "File Extension: .txt" & vbCrLf &
                          "File Type: Tab" & vbCrLf & "Information Type: Summary" & vbCrLf & "Header: Yes" & vbCrLf & "Ignore: Yes" & vbCrLf &
                          "Time Format: Hours and Minutes" & vbCrLf & "Fields:" & vbCrLf & "5,NameCompany" & vbCrLf & "999,Gone" & vbCrLf & "4,AltID" & vbCrLf)
        frm.FillCboxDefinitions()
        frm.DisplayDefinition(-1)
        ' Payroll is the only definition, so checking rbModify loads it into the form.
        Check("rbModify")

        Assert.Equal("Payroll", Ui.Ctl(frm, "cboxDefinitions").Text)
        Assert.Equal("C:\Out", Ui.Ctl(frm, "txtFileLocation").Text)
        Assert.Equal("Hours", Ui.Ctl(frm, "txtFileName").Text)
        Assert.True(CType(Ui.Ctl(frm, "rbtab"), RadioButton).Checked)
        Assert.True(CType(Ui.Ctl(frm, "rbSummary"), RadioButton).Checked)
        Assert.True(CType(Ui.Ctl(frm, "chkSuppressIgnore"), CheckBox).Checked)
        Assert.True(CType(Ui.Ctl(frm, "rbHoursMinutes"), RadioButton).Checked)
        ' The unmatched 999,Gone line is dropped, and the other fields keep their file order.
        Assert.Equal({"Company", "Alternate ID"}, Grid("dgvIncluded").Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(2).Value)))

        Ui.Ctl(frm, "txtFileName").Text = "Weekly"
        Assert.True(frm.CreateExportDef())
        Dim saved = File.ReadAllLines(root & "ExportDef/tpExp_Payroll.DEF")
        Assert.Equal("File Name: Weekly", saved(1))
        ' Skip(8) passes over the eight setting lines. The rewritten field list no longer contains
        ' the dropped line.
        Assert.Equal({"Fields:", "5,NameCompany", "4,AltID"}, saved.Skip(8))
    End Sub
End Class
