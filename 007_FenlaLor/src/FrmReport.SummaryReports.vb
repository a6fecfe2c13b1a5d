' Builds Crystal Reports over the transaction data in DSReports and shows them in
' CrystalReportViewer1, with one public method per report. Each method creates a fresh report
' object and rebinds the report's NameCompany grouping to the column chosen in cboxGroupBy. It
' then rewrites formula fields so the heading shows the dtpBegin to dtpEnd range in 12- or 24-hour
' form, depending on tpSysInfo.AMPM. The jobsite and out-time methods also turn the lstNames
' selection into a record selection formula, optionally ANDed with SelectString2, and pick
' rules-applied or raw timestamp columns from cboxRules. The three summary methods instead set
' column titles and signature or pay-rate flags.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class FrmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the jobsite report: sets the window title, grouping, name filter, date heading and
    ''' timestamp columns, then hands the report to the viewer.
    ''' </summary>
    Public Sub DisplayJobsiteReport()

        Me.Text = "Jobsite Report"
        ' In this report, selecting individuals filters on StationName below, so the radio button
        ' is relabelled to match.
        rbProfiles.Text = MLString. _
            ml_string(1210, "Selected Jobsites")

        ' A new instance is made on every call, so group and formula changes made here never carry
        ' over to the next time the report is shown.
        Dim rptJobsite As New rptJobsite

        Dim strGroupField As String
        Dim BeginDate As Date
        Dim BeginTime As Date
        Dim EndDate As Date
        Dim EndTime As Date
        Dim dBaseGroupField As FieldDefinition
        Dim Group As Group
        Dim Groups As Groups

        ' Maps the group-by text to a column of tblTransactions1 and stores the matching
        ' comparison prefix in the form field SelectString, which the rbGroup branch reads below.
        ' Any other text, including "Pay Type", falls back to company; for example "Shift" gives
        ' NameShift and "{tblTransactions1.NameShift} = ".
        Select Case cboxGroupBy.Text
            Case "Company"
                strGroupField = "NameCompany"
                SelectString = "{tblTransactions1.NameCompany} = "
            Case "Location"
                strGroupField = "NameLocation"
                SelectString = "{tblTransactions1.NameLocation} = "
            Case "Department"
                strGroupField = "NameDepartment"
                SelectString = "{tblTransactions1.NameDepartment} = "
            Case "Shift"
                strGroupField = "NameShift"
                SelectString = "{tblTransactions1.NameShift} = "
            Case Else
                strGroupField = "NameCompany"
                SelectString = "{tblTransactions1.NameCompany} = "
        End Select

        'Change the database link to the alias table in the report.
        dBaseGroupField = rptJobsite.Database.Tables("tblTransactions1").Fields.Item(strGroupField)

        'Set the group field to the alias table field.
        Groups = rptJobsite.DataDefinition.Groups()
        For Each Group In Groups
            ' Only groups whose condition field is NameCompany are repointed, so any other
            ' grouping in the report design keeps its own field. When Company is chosen, the field
            ' is replaced by its own equivalent.
            If Group.ConditionField.Name = "NameCompany" Then
                Group.ConditionField = dBaseGroupField
            End If
        Next
        Dim SelectedName As String
        Dim intCounter As Integer
        Dim intCounter2 As Integer
        Dim SelectionString As String

        'Set up the selection strings for the query
        'Set up the selection strings for the query

        SelectionString = ""

        ' Builds one equality term per selected item, joined by Or, with embedded quotes doubled
        ' so the name stays inside a Crystal string literal. For example, Alpha and Be"ta give
        ' {tblTransactions1.StationName} = "Alpha" Or {tblTransactions1.StationName} = "Be""ta".
        If rbProfiles.Checked Then
            'Set the selection of individuals....
            For intCounter = 0 To lstNames.SelectedItems.Count - 1
                SelectedName = lstNames.GetItemText(lstNames.SelectedItems(intCounter))
                SelectionString = SelectionString & "{tblTransactions1.StationName}" & " = " & """" & _
                "" & SelectedName.Trim.Replace("""", """""") & """" & " Or "
            Next intCounter
            ' Cuts the trailing " Or " (four characters) left by the last pass of the loop; this
            ' relies on at least one item being selected.
            SelectionString = SelectionString.Substring(0, SelectionString.Length - 4)
        End If

        ' Same pattern as above, but uses the SelectString prefix set by the group-by choice. For
        ' example, Location with North and South gives {tblTransactions1.NameLocation} = "North"
        ' Or {tblTransactions1.NameLocation} = "South".
        If rbGroup.Checked Then
            'Set the selection of groups
            For intCounter2 = 0 To lstNames.SelectedItems.Count - 1
                SelectedName = lstNames.GetItemText(lstNames.SelectedItems(intCounter2))
                SelectionString = SelectionString & _
                SelectString & _
                """" & SelectedName.Trim.Replace("""", """""") & """" & _
                " Or "
            Next
            SelectionString = SelectionString.Substring(0, SelectionString.Length - 4)
        End If

        'Place the PayPeriod in the selection string.
        If rbAllProfiles.Checked Then
            ' Throws away any name terms built above, so the report is not filtered by name; the
            ' pay period filter below can still apply.
            SelectionString = ""
        End If

        ' The combo text is compared with the translated text from ml_string, so the match works
        ' only when the list shows that same translation. With no name terms, SelectString2
        ' becomes the whole formula.
        If cboxDateRanges.Text = MLString.ml_string(678, "Current Pay Period") Then
            If SelectionString = "" Then
                SelectionString = SelectString2
            Else
                ' The name terms and the pay period formula are each wrapped in parentheses, so
                ' the And applies to every name and not only to the last one.
                SelectionString = "(" & SelectionString & ") AND " & "(" & SelectString2 & ")"
            End If

        End If

        'Set up the From and To date variables for the formula objects.
        BeginDate = CDate(dtpBegin.Value.ToShortDateString)
        ' Round-tripping through the short date string drops the time of day, so both dates hold
        ' midnight and only their calendar day is used.
        EndDate = CDate(dtpEnd.Value.ToShortDateString)
        ' The short time string holds no date and no seconds, so the parsed values carry only
        ' hours and minutes, for example 14:05:37 becomes 14:05.
        BeginTime = CDate(dtpBeginTime.Value.ToShortTimeString)
        EndTime = CDate(dtpEndTime.Value.ToShortTimeString)

        'Set the From and To date display.
        Dim fdatabaseFields As FormulaFieldDefinitions
        Const strDateLong As String = "MMMM d, yyyy"
        Dim strStartTime As String
        Dim strEndTime As String
        fdatabaseFields = rptJobsite.DataDefinition.FormulaFields

        ' The pattern "h:mm tt" turns 14:05 into "2:05 PM", while "H:mm" keeps it as "14:05".
        If tpSysInfo.AMPM Then
            strStartTime = Format(BeginTime, "h:mm tt")
            strEndTime = Format(EndTime, "h:mm tt")
        Else
            strStartTime = Format(BeginTime, "H:mm")
            strEndTime = Format(EndTime, "H:mm")
        End If

        ' The text is wrapped in double quotes so Crystal evaluates it as a string literal. The
        ' result is the long begin date, a space, the start time, two spaces, To, two spaces, then
        ' the long end date and the end time.
        fdatabaseFields.Item("ModDateFrom").Text = """" & Format(BeginDate, strDateLong) & _
        " " & strStartTime & _
                                    "  To  " & _
                                    Format(EndDate, strDateLong) & _
                                    " " & strEndTime & """"

        ' Index 0 selects rules-applied times: all six date, day-of-week and time formulas read
        ' the CalcAs columns, and the header says so. Any other index points the same six formulas
        ' at the raw TransDate and TransDateOUT columns.
        If cboxRules.SelectedIndex = 0 Then
            fdatabaseFields.Item("FormatTransDate").Text = "{tblTransactions1.CalcAsTransDate}"
            fdatabaseFields.Item("FormatTransDOW").Text = "{tblTransactions1.CalcAsTransDate}"
            fdatabaseFields.Item("FormatTransTime").Text = "{tblTransactions1.CalcAsTransDate}"
            fdatabaseFields.Item("FormatTransDateOUT").Text = "{tblTransactions1.CalcAsOUT}"
            fdatabaseFields.Item("FormatTransDOWOUT").Text = "{tblTransactions1.CalcAsOUT}"
            fdatabaseFields.Item("FormatTransTimeOUT").Text = "{tblTransactions1.CalcAsOUT}"
            fdatabaseFields.Item("ModTransReportHeader").Text = """(Transactions with Rules Applied)"""
        Else
            fdatabaseFields.Item("FormatTransDate").Text = "{tblTransactions1.TransDate}"
            fdatabaseFields.Item("FormatTransDOW").Text = "{tblTransactions1.TransDate}"
            fdatabaseFields.Item("FormatTransTime").Text = "{tblTransactions1.TransDate}"
            fdatabaseFields.Item("FormatTransDateOUT").Text = "{tblTransactions1.TransDateOUT}"
            fdatabaseFields.Item("FormatTransDOWOUT").Text = "{tblTransactions1.TransDateOUT}"
            fdatabaseFields.Item("FormatTransTimeOUT").Text = "{tblTransactions1.TransDateOUT}"
            fdatabaseFields.Item("ModTransReportHeader").Text = """(Raw Transactions without Rules Applied)"""
        End If

        ' The formula text becomes the literal True or False, which the report can evaluate as a
        ' Boolean to pick its time layout.
        If tpSysInfo.AMPM Then
            fdatabaseFields.Item("AMPM").Text = CStr(True)
        Else
            fdatabaseFields.Item("AMPM").Text = CStr(False)
        End If

        fdatabaseFields = Nothing

        ' An empty string leaves the report without a record selection, so every row in DSReports
        ' is shown.
        rptJobsite.RecordSelectionFormula = SelectionString

        ' The data source is attached after the group and formula edits, and the viewer is given
        ' the report last.
        rptJobsite.SetDataSource(DSReports)

        CrystalReportViewer1.ReportSource = rptJobsite

    End Sub

    ''' <summary>
    ''' Shows the out-time report the same way as the jobsite report. It also reveals pnlLimits, and
    ''' selecting individuals matches on NameLong instead of StationName.
    ''' </summary>
    Public Sub DisplayOutTransactionReport()

        Me.Text = MLString. _
                    ml_string(1211, "Out Time")

        ' pnlLimits is made visible by this report only; none of the other methods here change it.
        pnlLimits.Visible = True

        Dim rptOutTrans As New rptOutTrans

        Dim strGroupField As String
        Dim BeginDate As Date
        Dim BeginTime As Date
        Dim EndDate As Date
        Dim EndTime As Date
        Dim dBaseGroupField As FieldDefinition
        Dim Group As Group
        Dim Groups As Groups

        ' Same mapping as in the jobsite report; SelectString is overwritten here as well and is
        ' read by the rbGroup branch below.
        Select Case cboxGroupBy.Text
            Case "Company"
                strGroupField = "NameCompany"
                SelectString = "{tblTransactions1.NameCompany} = "
            Case "Location"
                strGroupField = "NameLocation"
                SelectString = "{tblTransactions1.NameLocation} = "
            Case "Department"
                strGroupField = "NameDepartment"
                SelectString = "{tblTransactions1.NameDepartment} = "
            Case "Shift"
                strGroupField = "NameShift"
                SelectString = "{tblTransactions1.NameShift} = "
            Case Else
                strGroupField = "NameCompany"
                SelectString = "{tblTransactions1.NameCompany} = "
        End Select

        'Change the database link to the alias table in the report.
        dBaseGroupField = rptOutTrans.Database.Tables("tblTransactions1").Fields.Item(strGroupField)

        'Set the group field to the alias table field.
        Groups = rptOutTrans.DataDefinition.Groups()
        For Each Group In Groups
            ' Only the NameCompany grouping is swapped for the chosen column; other groups keep
            ' their own fields.
            If Group.ConditionField.Name = "NameCompany" Then
                Group.ConditionField = dBaseGroupField
            End If
        Next
        Dim SelectedName As String
        Dim intCounter As Integer
        Dim intCounter2 As Integer
        Dim SelectionString As String

        'Set up the selection strings for the query
        'Set up the selection strings for the query

        SelectionString = ""

        If rbProfiles.Checked Then
            'Set the selection of individuals....
            For intCounter = 0 To lstNames.SelectedItems.Count - 1
                SelectedName = lstNames.GetItemText(lstNames.SelectedItems(intCounter))
                ' Here individuals match on NameLong, with quotes doubled; for example, Alpha
                ' gives {tblTransactions1.NameLong} = "Alpha".
                SelectionString = SelectionString & "{tblTransactions1.NameLong}" & " = " & """" & _
                "" & SelectedName.Trim.Replace("""", """""") & """" & " Or "
            Next intCounter
            SelectionString = SelectionString.Substring(0, SelectionString.Length - 4)
        End If

        If rbGroup.Checked Then
            'Set the selection of groups
            For intCounter2 = 0 To lstNames.SelectedItems.Count - 1
                SelectedName = lstNames.GetItemText(lstNames.SelectedItems(intCounter2))
                SelectionString = SelectionString & _
                SelectString & _
                """" & SelectedName.Trim.Replace("""", """""") & """" & _
                " Or "
            Next
            ' Removes the last " Or ", which again assumes at least one selected item.
            SelectionString = SelectionString.Substring(0, SelectionString.Length - 4)
        End If

        'Place the PayPeriod in the selection string.
        If rbAllProfiles.Checked Then
            ' Choosing all profiles drops the name filter but keeps the pay period test that
            ' follows.
            SelectionString = ""
        End If

        If cboxDateRanges.Text = MLString.ml_string(678, "Current Pay Period") Then
            If SelectionString = "" Then
                SelectionString = SelectString2
            Else
                ' Parentheses keep the Or chain grouped, so the pay period condition limits every
                ' name and not just the last one.
                SelectionString = "(" & SelectionString & ") AND " & "(" & SelectString2 & ")"
            End If

        End If

        'Set up the From and To date variables for the formula objects.
        BeginDate = CDate(dtpBegin.Value.ToShortDateString)
        ' Both dates keep only their calendar day; the clock part comes from the separate time
        ' pickers.
        EndDate = CDate(dtpEnd.Value.ToShortDateString)
        BeginTime = CDate(dtpBeginTime.Value.ToShortTimeString)
        EndTime = CDate(dtpEndTime.Value.ToShortTimeString)

        'Set the From and To date display.
        Dim fdatabaseFields As FormulaFieldDefinitions
        Const strDateLong As String = "MMMM d, yyyy"
        Dim strStartTime As String
        Dim strEndTime As String
        fdatabaseFields = rptOutTrans.DataDefinition.FormulaFields

        If tpSysInfo.AMPM Then
            strStartTime = Format(BeginTime, "h:mm tt")
            strEndTime = Format(EndTime, "h:mm tt")
        Else
            strStartTime = Format(BeginTime, "H:mm")
            strEndTime = Format(EndTime, "H:mm")
        End If

        ' Produces the same quoted heading as the jobsite report, for example "... 2:05 PM  To
        ' ... 14:05" in the two time forms.
        fdatabaseFields.Item("ModDateFrom").Text = """" & Format(BeginDate, strDateLong) & _
        " " & strStartTime & _
                                    "  To  " & _
                                    Format(EndDate, strDateLong) & _
                                    " " & strEndTime & """"

        ' SelectedIndex 0 means rules applied and reads the CalcAs columns; every other index
        ' reads the raw transaction columns.
        If cboxRules.SelectedIndex = 0 Then
            fdatabaseFields.Item("FormatTransDate").Text = "{tblTransactions1.CalcAsTransDate}"
            fdatabaseFields.Item("FormatTransDOW").Text = "{tblTransactions1.CalcAsTransDate}"
            fdatabaseFields.Item("FormatTransTime").Text = "{tblTransactions1.CalcAsTransDate}"
            fdatabaseFields.Item("FormatTransDateOUT").Text = "{tblTransactions1.CalcAsOUT}"
            fdatabaseFields.Item("FormatTransDOWOUT").Text = "{tblTransactions1.CalcAsOUT}"
            fdatabaseFields.Item("FormatTransTimeOUT").Text = "{tblTransactions1.CalcAsOUT}"
            fdatabaseFields.Item("ModTransReportHeader").Text = """(Transactions with Rules Applied)"""
        Else
            fdatabaseFields.Item("FormatTransDate").Text = "{tblTransactions1.TransDate}"
            fdatabaseFields.Item("FormatTransDOW").Text = "{tblTransactions1.TransDate}"
            fdatabaseFields.Item("FormatTransTime").Text = "{tblTransactions1.TransDate}"
            fdatabaseFields.Item("FormatTransDateOUT").Text = "{tblTransactions1.TransDateOUT}"
            fdatabaseFields.Item("FormatTransDOWOUT").Text = "{tblTransactions1.TransDateOUT}"
            fdatabaseFields.Item("FormatTransTimeOUT").Text = "{tblTransactions1.TransDateOUT}"
            fdatabaseFields.Item("ModTransReportHeader").Text = """(Raw Transactions without Rules Applied)"""
        End If

        If tpSysInfo.AMPM Then
            ' Stored as the text True or False so the report formula evaluates it as a Boolean.
            fdatabaseFields.Item("AMPM").Text = CStr(True)
        Else
            fdatabaseFields.Item("AMPM").Text = CStr(False)
        End If

        fdatabaseFields = Nothing

        ' An empty formula means no filtering, so the report shows all of DSReports.
        rptOutTrans.RecordSelectionFormula = SelectionString

        rptOutTrans.SetDataSource(DSReports)

        CrystalReportViewer1.ReportSource = rptOutTrans

    End Sub

    ''' <summary>
    ''' Shows the expanded summary report. It sets grouping, the date heading, optional regional
    ''' column titles, and pay-rate and signature flags. It builds no record selection formula and
    ''' does not touch SelectString.
    ''' </summary>
    Public Sub DisplayExpandedSummaryReport()

        Me.Text = MLString. _
            ml_string(1212, "ZalvaRex Expanded Summary Report")

        Dim rptSummaryExpanded As New rptSummaryExpanded
        ' Here DSReports is attached before the group and formula edits, the reverse of the order
        ' used by the jobsite and out-time methods.
        rptSummaryExpanded.SetDataSource(DSReports)

        Dim dBaseGroupField As FieldDefinition
        Dim Group As Group
        Dim Groups As Groups
        Dim strGroupField As String
        Dim BeginDate As Date
        Dim BeginTime As Date
        Dim EndDate As Date
        Dim EndTime As Date

        ' Offers Pay Type as a grouping in addition to the four used by the jobsite and out-time
        ' reports; any other text falls back to NameCompany.
        Select Case cboxGroupBy.Text
            Case "Company"
                strGroupField = "NameCompany"
            Case "Location"
                strGroupField = "NameLocation"
            Case "Department"
                strGroupField = "NameDepartment"
            Case "Shift"
                strGroupField = "NameShift"
            Case "Pay Type"
                strGroupField = "NamePayType"
            Case Else
                strGroupField = "NameCompany"
        End Select

        'Change the database link to the alias table in the report.
        dBaseGroupField = rptSummaryExpanded.Database.Tables("tblTransactions1").Fields.Item(strGroupField)

        'Set the group field to the alias table field.
        Groups = rptSummaryExpanded.DataDefinition.Groups()
        For Each Group In Groups
            ' Repoints only the report's NameCompany grouping to the selected column.
            If Group.ConditionField.Name = "NameCompany" Then
                Group.ConditionField = dBaseGroupField
            End If
        Next

        'Set up the From and To date variables for the formula objects.
        BeginDate = CDate(dtpBegin.Value.ToShortDateString)
        EndDate = CDate(dtpEnd.Value.ToShortDateString)
        BeginTime = CDate(dtpBeginTime.Value.ToShortTimeString)
        EndTime = CDate(dtpEndTime.Value.ToShortTimeString)

        'Set the From and To date display.
        Dim fdatabaseFields As FormulaFieldDefinitions
        Const strDateLong As String = "MMMM d, yyyy"
        ' Despite the constant names, the first constant holds the 12-hour pattern used when AMPM
        ' is set, and the second holds the 24-hour pattern.
        Const strTimeMilitary As String = "h:mm tt"
        Const strTimeMil As String = "H:mm"
        Dim strStartTime As String
        Dim strEndTime As String
        fdatabaseFields = rptSummaryExpanded.DataDefinition.FormulaFields

        If tpSysInfo.AMPM Then
            strStartTime = Format(BeginTime, strTimeMilitary)
            strEndTime = Format(EndTime, strTimeMilitary)
        Else
            strStartTime = Format(BeginTime, strTimeMil)
            strEndTime = Format(EndTime, strTimeMil)
        End If

        ' Builds the quoted date range heading, the same as in the other reports.
        fdatabaseFields.Item("ModDateFrom").Text = """" & Format(BeginDate, strDateLong) & _
        " " & strStartTime & _
            "  To  " & _
            Format(EndDate, strDateLong) & _
            " " & strEndTime & """"

        ' The comparison yields a Boolean that becomes the text True when chkShowPayrate is clear
        ' and False when it is ticked.
        fdatabaseFields.Item("SupressField").Text = chkShowPayrate.Checked = False

        ' When the Australian flag is set, six column titles are taken from the Abrev of the
        ' tpTransTypes entries at indexes 9, 10, 13, 28, 29 and 30, each wrapped in quotes as a
        ' string literal. Otherwise the titles keep the report's own formulas.
        If tpSysInfo.Australian = True Then
            fdatabaseFields.Item("GTitleVac").Text = """" & tpTransTypes(9).Abrev & """"
            fdatabaseFields.Item("GTitleSick").Text = """" & tpTransTypes(10).Abrev & """"
            fdatabaseFields.Item("GTitleHol").Text = """" & tpTransTypes(13).Abrev & """"
            fdatabaseFields.Item("GTitlePTO").Text = """" & tpTransTypes(28).Abrev & """"
            fdatabaseFields.Item("GTitleJury").Text = """" & tpTransTypes(29).Abrev & """"
            fdatabaseFields.Item("GTitleBerv").Text = """" & tpTransTypes(30).Abrev & """"
        End If

        ' Becomes True when chkSupervisorSignature is clear and False when it is ticked.
        fdatabaseFields.Item("SupervisorSignature").Text = chkSupervisorSignature.Checked = False

        fdatabaseFields = Nothing

        ' The report is shown with whatever data and formula settings it holds at this point; no
        ' selection formula was assigned.
        CrystalReportViewer1.ReportSource = rptSummaryExpanded
    End Sub

    ''' <summary>
    ''' Shows the summary report with IDs, using the same grouping, date heading and signature flag
    ''' steps as the expanded summary, but without the pay-rate flag.
    ''' </summary>
    Public Sub DisplaySummaryIDsReport()

        Me.Text = MLString. _
            ml_string(1213, "ZalvaRex Summary w/ID Report")

        Dim rptSummaryIDs As New rptSummaryIDs
        ' DSReports is bound first, before any group or formula change.
        rptSummaryIDs.SetDataSource(DSReports)

        Dim dBaseGroupField As FieldDefinition
        Dim Group As Group
        Dim Groups As Groups
        Dim strGroupField As String
        Dim BeginDate As Date
        Dim BeginTime As Date
        Dim EndDate As Date
        Dim EndTime As Date

        Select Case cboxGroupBy.Text
            Case "Company"
                strGroupField = "NameCompany"
            Case "Location"
                strGroupField = "NameLocation"
            Case "Department"
                strGroupField = "NameDepartment"
            Case "Shift"
                strGroupField = "NameShift"
            Case "Pay Type"
                strGroupField = "NamePayType"
            Case Else
                strGroupField = "NameCompany"
        End Select

        'Change the database link to the alias table in the report.
        dBaseGroupField = rptSummaryIDs.Database.Tables("tblTransactions1").Fields.Item(strGroupField)

        'Set the group field to the alias table field.
        Groups = rptSummaryIDs.DataDefinition.Groups()
        For Each Group In Groups
            If Group.ConditionField.Name = "NameCompany" Then
                Group.ConditionField = dBaseGroupField
            End If
        Next

        'Set up the From and To date variables for the formula objects.
        BeginDate = CDate(dtpBegin.Value.ToShortDateString)
        EndDate = CDate(dtpEnd.Value.ToShortDateString)
        BeginTime = CDate(dtpBeginTime.Value.ToShortTimeString)
        EndTime = CDate(dtpEndTime.Value.ToShortTimeString)

        'Set the From and To date display.
        Dim fdatabaseFields As FormulaFieldDefinitions
        Const strDateLong As String = "MMMM d, yyyy"
        Const strTimeMilitary As String = "h:mm tt"
        Const strTimeMil As String = "H:mm"
        Dim strStartTime As String
        Dim strEndTime As String
        fdatabaseFields = rptSummaryIDs.DataDefinition.FormulaFields

        If tpSysInfo.AMPM Then
            strStartTime = Format(BeginTime, strTimeMilitary)
            strEndTime = Format(EndTime, strTimeMilitary)
        Else
            strStartTime = Format(BeginTime, strTimeMil)
            strEndTime = Format(EndTime, strTimeMil)
        End If

        fdatabaseFields.Item("ModDateFrom").Text = """" & Format(BeginDate, strDateLong) & _
        " " & strStartTime & _
            "  To  " & _
            Format(EndDate, strDateLong) & _
            " " & strEndTime & """"

        ' Only four titles are replaced here, from indexes 9, 10, 13 and 28; GTitleJury and
        ' GTitleBerv are not set for this report.
        If tpSysInfo.Australian Then
            fdatabaseFields.Item("GTitleVac").Text = """" & tpTransTypes(9).Abrev & """"
            fdatabaseFields.Item("GTitleSick").Text = """" & tpTransTypes(10).Abrev & """"
            fdatabaseFields.Item("GTitleHol").Text = """" & tpTransTypes(13).Abrev & """"
            fdatabaseFields.Item("GTitlePTO").Text = """" & tpTransTypes(28).Abrev & """"
        End If

        ' The text True is stored when the signature box is clear, and False when it is ticked.
        fdatabaseFields.Item("SupervisorSignature").Text = chkSupervisorSignature.Checked = False

        fdatabaseFields = Nothing

        ' No record selection formula is assigned before the report is handed to the viewer.
        CrystalReportViewer1.ReportSource = rptSummaryIDs
    End Sub

    ''' <summary>
    ''' Shows the plain summary report, using the same steps as the expanded summary without the
    ''' pay-rate flag, and forces portrait paper.
    ''' </summary>
    Public Sub DisplaySummaryReport()

        Me.Text = MLString. _
            ml_string(1214, "ZalvaRex Summary Report")

        Dim rptSummary As New rptSummary
        ' The data source is attached before the grouping and formula changes below.
        rptSummary.SetDataSource(DSReports)

        Dim dBaseGroupField As FieldDefinition
        Dim Group As Group
        Dim Groups As Groups
        Dim strGroupField As String
        Dim BeginDate As Date
        Dim BeginTime As Date
        Dim EndDate As Date
        Dim EndTime As Date

        Select Case cboxGroupBy.Text
            Case "Company"
                strGroupField = "NameCompany"
            Case "Location"
                strGroupField = "NameLocation"
            Case "Department"
                strGroupField = "NameDepartment"
            Case "Shift"
                strGroupField = "NameShift"
            Case "Pay Type"
                strGroupField = "NamePayType"
            Case Else
                strGroupField = "NameCompany"
        End Select

        'Change the database link to the alias table in the report.
        dBaseGroupField = rptSummary.Database.Tables("tblTransactions1").Fields.Item(strGroupField)

        'Set the group field to the alias table field.
        Groups = rptSummary.DataDefinition.Groups()
        For Each Group In Groups
            If Group.ConditionField.Name = "NameCompany" Then
                Group.ConditionField = dBaseGroupField
            End If
        Next

        'Set up the From and To date variables for the formula objects.
        BeginDate = CDate(dtpBegin.Value.ToShortDateString)
        EndDate = CDate(dtpEnd.Value.ToShortDateString)
        BeginTime = CDate(dtpBeginTime.Value.ToShortTimeString)
        EndTime = CDate(dtpEndTime.Value.ToShortTimeString)

        'Set the From and To date display.
        Dim fdatabaseFields As FormulaFieldDefinitions
        Const strDateLong As String = "MMMM d, yyyy"
        Const strTimeMilitary As String = "h:mm tt"
        Const strTimeMil As String = "H:mm"
        Dim strStartTime As String
        Dim strEndTime As String
        fdatabaseFields = rptSummary.DataDefinition.FormulaFields

        If tpSysInfo.AMPM Then
            strStartTime = Format(BeginTime, strTimeMilitary)
            strEndTime = Format(EndTime, strTimeMilitary)
        Else
            strStartTime = Format(BeginTime, strTimeMil)
            strEndTime = Format(EndTime, strTimeMil)
        End If

        fdatabaseFields.Item("ModDateFrom").Text = """" & Format(BeginDate, strDateLong) & _
        " " & strStartTime & _
            "  To  " & _
            Format(EndDate, strDateLong) & _
            " " & strEndTime & """"

        ' Sets the same six regional column titles as the expanded summary, quoted as string
        ' literals.
        If tpSysInfo.Australian Then
            fdatabaseFields.Item("GTitleVac").Text = """" & tpTransTypes(9).Abrev & """"
            fdatabaseFields.Item("GTitleSick").Text = """" & tpTransTypes(10).Abrev & """"
            fdatabaseFields.Item("GTitleHol").Text = """" & tpTransTypes(13).Abrev & """"
            fdatabaseFields.Item("GTitlePTO").Text = """" & tpTransTypes(28).Abrev & """"
            fdatabaseFields.Item("GTitleJury").Text = """" & tpTransTypes(29).Abrev & """"
            fdatabaseFields.Item("GTitleBerv").Text = """" & tpTransTypes(30).Abrev & """"

        End If

        ' Boolean text, True when chkSupervisorSignature is not ticked.
        fdatabaseFields.Item("SupervisorSignature").Text = chkSupervisorSignature.Checked = False

        fdatabaseFields = Nothing

        ' This report alone sets its paper orientation, forcing portrait before it is shown.
        rptSummary.PrintOptions.PaperOrientation = PaperOrientation.Portrait

        ' The viewer displays the report with its current grouping and formula settings.
        CrystalReportViewer1.ReportSource = rptSummary
    End Sub
End Class
