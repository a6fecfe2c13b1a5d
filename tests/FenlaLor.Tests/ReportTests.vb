Imports System.Data.Common
Imports System.IO
Imports System.Reflection
Imports Xunit
Imports FenlaLor

''' <summary>
''' The report window (FrmReport) over a copy of the tpData.mdb template holding ten days of
''' transactions, up to today, for three profiles in two departments: each report kind, the
''' choices that change what a report shows, and paging, printing and exporting.
''' </summary>
Public Class ReportTests
    Implements IDisposable

    Private ReadOnly dbPath As String
    Private ReadOnly outDir As String
    Private ReadOnly forms As New List(Of Form)
    Private Shared ReadOnly Names() As String = {"Adams, Ann", "Baker, Bob", "Cole, Cy"}

    Public Sub New()
        dbPath = Path.Combine(Path.GetTempPath(), "FenlaLorReports_" & Guid.NewGuid().ToString("N") & ".mdb")
        outDir = Path.GetDirectoryName(dbPath)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database", "tpData.mdb"), dbPath)
        Seed()
        ' FrmReport's Load points the adapters at TPDataPath.Database (a Friend module's field).
        Dim modType As Type = GetType(FrmReport).Assembly.GetType("FenlaLor.TPRegistryMod")
        Dim field As FieldInfo = modType.GetField("TPDataPath")
        Dim rec As ValueType = CType(field.GetValue(Nothing), ValueType)
        rec.GetType().GetField("Database").SetValue(rec, dbPath)
        field.SetValue(Nothing, rec)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In forms
            f.Dispose()
        Next
        Try
            File.Delete(dbPath)
        Catch
        End Try
    End Sub

    ''' <summary>Sales: Adams; Shop: Baker and Cole. Each works 8:00-16:30 on each of the last ten days.</summary>
    Private Sub Seed()
        Dim factory As DbProviderFactory = DbProviderFactories.GetFactory("Mono.Data.Sqlite")
        Using cn As DbConnection = factory.CreateConnection()
            cn.ConnectionString = "Data Source=" & dbPath
            cn.Open()
            Exec(cn, "UPDATE tblDepartment SET NameDepartment = @p0 WHERE idxDepartment = 1", "Sales")
            Exec(cn, "INSERT INTO tblDepartment (idxDepartment, NameDepartment, SortPriority, Deleted) VALUES (2, @p0, 2, 0)", "Shop")
            Dim idx As Integer = 1
            For p As Integer = 0 To 2
                Exec(cn, "INSERT INTO tblPerson (idxPerson, NameLong, Deleted) VALUES (@p0, @p1, 0)", p + 1, Names(p))
                Exec(cn, "INSERT INTO tblProfile (idxProfile, ptrPerson, UserID, NameDisplay, NameLong, Active, ptrCompany, ptrShift, ptrDepartment, " &
                     "ptrPayType, ptrLocation, ptrHoliday, PayRate, Deleted) VALUES (@p0, @p0, @p1, @p2, @p3, 1, 1, 1, @p4, 1, 1, 1, 12.5, 0)",
                     p + 1, 101 + p, Names(p).Substring(0, 4), Names(p), If(p = 0, 1, 2))
                For d As Integer = 9 To 0 Step -1
                    For Each t As Integer In New Integer() {8 * 60, 16 * 60 + 30}
                        Dim stamp As String = Today.AddDays(-d).AddMinutes(t).ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
                        Exec(cn, "INSERT INTO tblTransactions (idxTransaction, ptrProfile, Status, TransDate, CalcAsTransDate, TransType, ptrDepartment, " &
                             "ptrShift, ptrLocation, ptrCompany, TransTotal, Deleted, NotCurrent, StationName) VALUES (@p0, @p1, @p2, @p3, @p3, 1, @p4, 1, 1, 1, @p5, 0, 0, @p6)",
                             idx, p + 1, If(t < 600, 1, 2), stamp, If(p = 0, 1, 2), If(t < 600, 0, 510), "Gate " & (p Mod 2))
                        idx += 1
                    Next
                Next
            Next
        End Using
    End Sub

    Private Shared Sub Exec(ByVal cn As DbConnection, ByVal sql As String, ByVal ParamArray values() As Object)
        Using cmd As DbCommand = cn.CreateCommand()
            cmd.CommandText = sql
            For i As Integer = 0 To values.Length - 1
                Dim p As DbParameter = cmd.CreateParameter()
                p.ParameterName = "@p" & i
                p.Value = values(i)
                cmd.Parameters.Add(p)
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Function Open(ByVal kind As String) As FrmReport
        Dim frm As New FrmReport(kind)
        forms.Add(frm)
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    Private Shared Function Ctl(Of T As Control)(ByVal parent As Control, ByVal name As String) As T
        Return CType(parent.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>The page the viewer shows.</summary>
    Private Shared Function Page(ByVal frm As FrmReport) As String
        Return Ctl(Of TextBox)(Ctl(Of Control)(frm, "CrystalReportViewer1"), "txtPage").Text
    End Function

    Private Shared Function Count(ByVal text As String, ByVal part As String) As Integer
        Return (text.Length - text.Replace(part, "").Length) \ part.Length
    End Function

    ''' <summary>Acts on the dialog with this title once it is up (in the modal loop of the click that opens it).</summary>
    Private Shared Sub WhenDialog(ByVal title As String, ByVal act As Action(Of Form))
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim found As Form = Nothing
                                   For Each f As Form In Application.OpenForms
                                       If f.Text = title AndAlso f.Visible Then found = f
                                   Next
                                   If found Is Nothing Then Return
                                   timer.Stop()
                                   act(found)
                               End Sub
        timer.Start()
    End Sub

    Private Shared Function AllControls(ByVal parent As Control) As List(Of Control)
        Dim list As New List(Of Control)
        For Each c As Control In parent.Controls
            list.Add(c)
            list.AddRange(AllControls(c))
        Next
        Return list
    End Function

    ''' <summary>Types the file name into a save dialog and saves.</summary>
    Private Shared Sub SaveAs(ByVal dialog As Form, ByVal fileName As String)
        AllControls(dialog).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
        AllControls(dialog).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Save").PerformClick()
    End Sub

    <Fact>
    Public Sub EachReportKindShowsTheCurrentPayPeriod()
        For Each kind As String In New String() {"SumShort", "SumExpanded", "SumIDs", "SumMultiPayRate", "Trans", "TransCompact", "TransExtended",
                                                 "TransComparison", "TransApproval", "TransMultiPayRate", "ProCompact", "ProDetail", "ProID",
                                                 "Jobsite", "OutTime", "Ontime", "Weekly"}
            Dim frm As FrmReport = Open(kind)
            Dim text As String = Page(frm)
            Assert.True(text.Contains(Names(0)), kind & ":" & vbLf & text)
            If kind.StartsWith("Sum") Then
                ' One line per profile: ten days of 8.5 hours.
                Assert.Contains("85.00", text)
            ElseIf Not kind.StartsWith("Pro") Then
                Assert.Contains(Today.AddDays(-9).ToShortDateString(), text)
                Assert.Contains(Today.ToShortDateString(), text)
            End If
            frm.Close()
        Next
    End Sub

    <Fact>
    Public Sub DateRangesSelectTheirTransactions()
        Dim frm As FrmReport = Open("TransCompact")
        Dim ranges As ComboBox = Ctl(Of ComboBox)(frm, "cboxDateRanges")
        Ctl(Of CheckBox)(frm, "chkPageBreak").Checked = False

        ranges.SelectedIndex = ranges.Items.IndexOf("Today")
        Dim text As String = Page(frm)
        Assert.Equal(6, Count(text, Today.ToShortDateString()))
        Assert.DoesNotContain(Today.AddDays(-1).ToShortDateString(), text)

        ranges.SelectedIndex = ranges.Items.IndexOf("Yesterday")
        Assert.Equal(6, Count(Page(frm), Today.AddDays(-1).ToShortDateString()))

        ' Custom dates and times: from 7:00 two days ago to 12:00 today.
        ranges.SelectedIndex = ranges.Items.IndexOf("Custom")
        Ctl(Of DateTimePicker)(frm, "dtpBegin").Value = Today.AddDays(-2)
        Ctl(Of DateTimePicker)(frm, "dtpEnd").Value = Today
        Ctl(Of DateTimePicker)(frm, "dtpBeginTime").Value = Today.AddHours(7)
        Ctl(Of DateTimePicker)(frm, "dtpEndTime").Value = Today.AddHours(12)
        Ctl(Of Button)(frm, "btnRefreshDateRange").PerformClick()
        text = Page(frm)
        Assert.Equal(9, Count(text, " 8:00"))
        Assert.Equal(6, Count(text, "16:30"))
        Assert.DoesNotContain(Today.AddDays(-3).ToShortDateString(), text)

        ranges.SelectedIndex = ranges.Items.IndexOf("Last Year")
        Assert.DoesNotContain(Names(0), Page(frm))
    End Sub

    <Fact>
    Public Sub AnExtractedPayPeriodShowsItsOwnDates()
        Dim factory As DbProviderFactory = DbProviderFactories.GetFactory("Mono.Data.Sqlite")
        Using cn As DbConnection = factory.CreateConnection()
            cn.ConnectionString = "Data Source=" & dbPath
            cn.Open()
            Exec(cn, "UPDATE tblSystem SET ExtractedTimePeriod = 1, StartDatePeriod = @p0, EndDatePeriod = @p1",
                 Today.AddDays(-5).ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture), Today.AddDays(-3).ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture))
        End Using
        Dim frm As FrmReport = Open("TransCompact")
        Dim ranges As ComboBox = Ctl(Of ComboBox)(frm, "cboxDateRanges")
        Assert.Equal(New Object() {"This Pay Period", "Custom"}, ranges.Items.Cast(Of Object)().ToArray())
        Ctl(Of CheckBox)(frm, "chkPageBreak").Checked = False
        Dim text As String = Page(frm)
        Assert.Equal(18, Count(text, " 8:00") + Count(text, "16:30"))
        Assert.DoesNotContain(Today.AddDays(-6).ToShortDateString(), text)
        Assert.DoesNotContain(Today.AddDays(-2).ToShortDateString(), text)
    End Sub

    <Fact>
    Public Sub GroupingAndWhoChangeTheRows()
        Dim frm As FrmReport = Open("Trans")
        Ctl(Of CheckBox)(frm, "chkPageBreak").Checked = False
        Ctl(Of ComboBox)(frm, "cboxGroupBy").SelectedIndex = 2
        Dim text As String = Page(frm)
        Assert.Contains(vbCrLf & "Sales" & vbCrLf, text)
        Assert.Contains(vbCrLf & "Shop" & vbCrLf, text)

        Dim lstNames As ListBox = Ctl(Of ListBox)(frm, "lstNames")
        Ctl(Of RadioButton)(frm, "rbProfiles").Checked = True
        lstNames.SelectedIndex = lstNames.FindStringExact(Names(2))
        Ctl(Of Button)(frm, "btnRefreshProfile").PerformClick()
        text = Page(frm)
        Assert.Contains(Names(2), text)
        Assert.DoesNotContain(Names(0), text)
        Assert.DoesNotContain(Names(1), text)

        Ctl(Of RadioButton)(frm, "rbGroup").Checked = True
        lstNames.SelectedIndex = lstNames.FindStringExact("Sales")
        Ctl(Of Button)(frm, "btnRefreshGroup").PerformClick()
        text = Page(frm)
        Assert.Contains(Names(0), text)
        Assert.DoesNotContain(Names(1), text)

        Ctl(Of RadioButton)(frm, "rbAllProfiles").Checked = True
        Assert.Contains(Names(1), Page(frm))
    End Sub

    <Fact>
    Public Sub FlagsShowPayRateSignaturesAndPageBreaks()
        Dim frm As FrmReport = Open("TransApproval")
        Dim ranges As ComboBox = Ctl(Of ComboBox)(frm, "cboxDateRanges")
        ranges.SelectedIndex = ranges.Items.IndexOf("Today")
        Assert.EndsWith("Page 1 of 3", Page(frm))
        Assert.DoesNotContain("Pay Rate", Page(frm))
        Assert.DoesNotContain("Employee Signature", Page(frm))
        Ctl(Of CheckBox)(frm, "chkShowPayrate").Checked = True
        Ctl(Of CheckBox)(frm, "chkEmployeeSignature").Checked = True
        Ctl(Of CheckBox)(frm, "chkPageBreak").Checked = False
        Dim text As String = Page(frm)
        Assert.Contains("12.50", text)
        Assert.Equal(3, Count(text, "Employee Signature:"))
        Assert.EndsWith("Page 1 of 1", text)
        Assert.DoesNotContain("Supervisor Signature", text)

        Dim summary As FrmReport = Open("SumExpanded")
        Assert.DoesNotContain("12.50", Page(summary))
        Ctl(Of CheckBox)(summary, "chkShowPayrate").Checked = True
        Ctl(Of CheckBox)(summary, "chkSupervisorSignature").Checked = True
        Assert.Contains("12.50", Page(summary))
        Assert.Contains("Supervisor Signature:", Page(summary))
    End Sub

    <Fact>
    Public Sub PagesPrintAndExport()
        Dim frm As FrmReport = Open("Trans")
        Ctl(Of Button)(frm, "btnNext").PerformClick()
        Assert.Contains(Names(1), Page(frm))
        Assert.EndsWith("Page 2 of 3", Page(frm))
        Ctl(Of Button)(frm, "btnLastPage").PerformClick()
        Assert.EndsWith("Page 3 of 3", Page(frm))
        Ctl(Of Button)(frm, "btnPrev").PerformClick()
        Assert.EndsWith("Page 2 of 3", Page(frm))
        Ctl(Of Button)(frm, "btnFirstPage").PerformClick()
        Assert.EndsWith("Page 1 of 3", Page(frm))

        Dim printed As String = Path.Combine(outDir, Guid.NewGuid().ToString("N") & ".png")
        WhenDialog("Print", Sub(dialog)
                                AllControls(dialog).OfType(Of CheckBox)().First(Function(c) c.Text.Replace("&", "").Contains("Print to file")).Checked = True
                                WhenDialog("Save As", Sub(save) SaveAs(save, printed))
                                AllControls(dialog).OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                            End Sub)
        Ctl(Of Button)(frm, "btnPrint").PerformClick()
        Using image As New Bitmap(printed)
            Assert.Equal(3 * 1100, image.Height)
        End Using
        File.Delete(printed)

        Dim exported As String = Path.Combine(outDir, Guid.NewGuid().ToString("N") & ".txt")
        WhenDialog("Save As", Sub(save) SaveAs(save, exported))
        Ctl(Of Button)(frm, "btnExport").PerformClick()
        Dim text As String = File.ReadAllText(exported)
        File.Delete(exported)
        Assert.Equal(2, Count(text, vbFormFeed))
        For Each name As String In Names
            Assert.Contains(name, text)
        Next
    End Sub

    <Fact>
    Public Sub NoTransactionsListsProfilesWithoutTransactions()
        Dim factory As DbProviderFactory = DbProviderFactories.GetFactory("Mono.Data.Sqlite")
        Using cn As DbConnection = factory.CreateConnection()
            cn.ConnectionString = "Data Source=" & dbPath
            cn.Open()
            Exec(cn, "UPDATE tblTransactions SET Deleted = 1 WHERE ptrProfile = 3")
        End Using
        Dim frm As FrmReport = Open("SumShort")
        Assert.DoesNotContain(Names(2), Page(frm))
        Ctl(Of CheckBox)(frm, "chkNoTrans").Checked = True
        Dim text As String = Page(frm)
        Assert.Contains(Names(2).PadRight(28) & "0.00", text)
        Assert.Contains("85.00", text)
    End Sub

End Class
