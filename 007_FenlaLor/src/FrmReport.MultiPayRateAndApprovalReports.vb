' Builds and shows four Crystal Reports views on the form's CrystalReportViewer1: a multi-pay-rate
' summary, and short, approval and expanded transaction reports. Each method creates its report,
' retargets groups on NameCompany to the field picked in cboxGroupBy, and writes formula fields
' from the date pickers, checkboxes and tpSysInfo. It then binds the report to the shared
' DSReports dataset and hands it to the viewer. The three transaction methods also build a record
' selection formula from lstNames and the radio buttons, overwriting the form-level SelectString
' and reading SelectString2 as a finished condition.
#Region " Imports "

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

#End Region

Partial Public Class FrmReport
    Inherits System.Windows.Forms.Form

#Region " Private Fields "

#End Region

    ''' <summary>
    ''' Summary report for the whole of DSReports: no record selection formula is built or assigned,
    ''' and the cursor is not switched to the wait cursor as in the other three methods.
    ''' </summary>
    Public Sub DisplaySummaryMultiPayRate()

        Me.Text = ml_string(1214, "ZalvaRex Summary Report")

        Dim rptSummary As New FenlaLor.rptSummaryMultiPayRate
        ' The dataset is bound before grouping and formula fields are changed. The changes below
        ' only edit the report definition in memory, so they still apply when the viewer renders
        ' it.
        rptSummary.SetDataSource(DSReports)

        Dim dFields As FormulaFieldDefinitions
        Dim dField As FieldDefinition
        Dim Groups As Groups
        Dim thisGroup As Group
        Dim strFieldName As String

        ' Maps the visible group-by text to a tblTransactions1 column name. Any other text,
        ' including an empty box, falls back to NameCompany, giving the report its Company
        ' grouping.
        Select Case cboxGroupBy.Text
            Case "Company"
                strFieldName = "NameCompany"
            Case "Location"
                strFieldName = "NameLocation"
            Case "Department"
                strFieldName = "NameDepartment"
            Case "Shift"
                strFieldName = "NameShift"
            Case "Pay Type"
                strFieldName = "NamePayType"
            Case Else
                strFieldName = "NameCompany"
        End Select
        ' The lookup is by column name, so each name in the Select Case must exist as a field of
        ' the report's tblTransactions1 table.
        dField = rptSummary.Database.Tables("tblTransactions1").Fields(strFieldName)
        Groups = rptSummary.DataDefinition.Groups
        ' Only groups whose condition field is NameCompany are retargeted, so other groups in the
        ' report keep their own fields. Choosing Company assigns the same field back, which leaves
        ' the grouping unchanged.
        For Each thisGroup In Groups
            If thisGroup.ConditionField.Name = "NameCompany" Then
                thisGroup.ConditionField = dField
            End If
        Next thisGroup

        ' Converting to the short date string and back through CDate drops the time of day from
        ' the picker values. The round trip uses the current culture's date format both ways.
        Dim BeginDate As Date = CDate(dtpBegin.Value.ToShortDateString)
        Dim EndDate As Date = CDate(dtpEnd.Value.ToShortDateString)
        ' The short time string keeps hours and minutes only, so seconds are lost. Only the time
        ' part of these values is used below.
        Dim BeginTime As Date = CDate(dtpBeginTime.Value.ToShortTimeString)
        Dim EndTime As Date = CDate(dtpEndTime.Value.ToShortTimeString)
        dFields = rptSummary.DataDefinition.FormulaFields
        Dim tmpBeginTime As String
        Dim tmpEndTime As String
        ' With AMPM set, 13:05 formats as "1:05 PM"; otherwise it formats as "13:05".
        If tpSysInfo.AMPM Then
            tmpBeginTime = Format(BeginTime, "h:mm tt")
            tmpEndTime = Format(EndTime, "h:mm tt")
        Else
            tmpBeginTime = Format(BeginTime, "H:mm")
            tmpEndTime = Format(EndTime, "H:mm")
        End If
        ' Formula text must be a Crystal string literal, hence the surrounding quote characters.
        ' The result is the begin date and time, two spaces, "To", two spaces, then the end date
        ' and time, with the month written out in full.
        dFields.Item("ModDateFrom").Text = """" & Format(BeginDate, "MMMM d, yyyy") & " " & tmpBeginTime & _
                            "  To  " & Format(EndDate, "MMMM d, yyyy") & " " & tmpEndTime & """"
        ' A Boolean assigned to Text becomes "True" or "False", which Crystal accepts as a
        ' formula. The formula is the inverse of the checkbox, so it is True when pay rates are
        ' not to be shown.
        dFields.Item("SuppressPayRate").Text = Not chkShowPayrate.Checked

        ' Replaces the group titles with the Abrev of the transaction types at indexes 9, 10, 13,
        ' 28, 29 and 30, quoted as literals and with no trailing colon. When Australian is off,
        ' the report keeps its own titles.
        If tpSysInfo.Australian Then
            dFields.Item("GTitleVac").Text = """" & tpTransTypes(9).Abrev & """"
            dFields.Item("GTitleSick").Text = """" & tpTransTypes(10).Abrev & """"
            dFields.Item("GTitleHol").Text = """" & tpTransTypes(13).Abrev & """"
            dFields.Item("GTitlePTO").Text = """" & tpTransTypes(28).Abrev & """"
            dFields.Item("GTitleJury").Text = """" & tpTransTypes(29).Abrev & """"
            dFields.Item("GTitleBerv").Text = """" & tpTransTypes(30).Abrev & """"
        End If

        ' Also inverted: an unchecked supervisor-signature box writes True.
        dFields.Item("SupervisorSignature").Text = Not chkSupervisorSignature.Checked

        ' Only releases the local reference; the edited formulas stay in rptSummary.
        dFields = Nothing

        ' Sets paper orientation for printing from the viewer; the other three reports keep their
        ' own orientation.
        rptSummary.PrintOptions.PaperOrientation = PaperOrientation.Landscape

        Me.CrystalReportViewer1.ReportSource = rptSummary

    End Sub

    ''' <summary>
    ''' Shows the short transaction report, filtered by the names picked in lstNames and, for the
    ''' current pay period, by SelectString2.
    ''' </summary>
    Public Sub DisplayShortTransReport()

        Me.Cursor = Cursors.WaitCursor

        Me.Text = ml_string(1215, "ZalvaRex Short Transaction Report")

        Dim rptShort As New FenlaLor.rptTransShort

        Dim dFields As FormulaFieldDefinitions
        Dim dField As FieldDefinition
        Dim Groups As Groups
        Dim thisGroup As Group
        Dim strFieldName As String

        ' Besides the group column, this sets the form-level SelectString to the start of an
        ' equality test on the same column. The group-filter loop below uses it as a prefix, so
        ' group filter and grouping always use one column.
        Select Case cboxGroupBy.Text
            Case "Company"
                strFieldName = "NameCompany"
                SelectString = "{tblTransactions1.NameCompany} = "
            Case "Location"
                strFieldName = "NameLocation"
                SelectString = "{tblTransactions1.NameLocation} = "
            Case "Department"
                strFieldName = "NameDepartment"
                SelectString = "{tblTransactions1.NameDepartment} = "
            Case "Shift"
                strFieldName = "NameShift"
                SelectString = "{tblTransactions1.NameShift} = "
            Case "Pay Type"
                strFieldName = "NamePayType"
                SelectString = "{tblTransactions1.NamePayType} = "
            Case Else
                strFieldName = "NameCompany"
                SelectString = "{tblTransactions1.NameCompany} = "
        End Select

        Dim str As String
        Dim s As String = ""
        Dim n1, n2 As Integer
        ' Builds one equality test per selected list item, joined with Or. Two selected items
        ' North and South give {tblTransactions1.NameLong} = "North" Or
        ' {tblTransactions1.NameLong} = "South".
        If Me.rbProfiles.Checked Then
            For n1 = 0 To lstNames.SelectedItems.Count - 1
                str = lstNames.GetItemText(lstNames.SelectedItems(n1))
                ' Items are trimmed and embedded quotes are doubled to fit a Crystal string
                ' literal. For example, Say "Hi" becomes "Say ""Hi""".
                s &= "{tblTransactions1.NameLong} = " & """" & str.Trim.Replace("""", """""") & """" & " Or "
            Next
            ' Removes the final " Or ", which is four characters long.
            s = s.Substring(0, s.Length - 4)
        End If
        ' Same loop, but the test runs on the group-by column. With Location grouping and North
        ' selected, it gives {tblTransactions1.NameLocation} = "North".
        If Me.rbGroup.Checked Then
            For n2 = 0 To lstNames.SelectedItems.Count - 1
                str = lstNames.GetItemText(lstNames.SelectedItems(n2))
                s &= SelectString & """" & str.Trim.Replace("""", """""") & """" & " Or "
            Next
            s = s.Substring(0, s.Length - 4)
        End If
        ' All-profiles mode discards any name filter built above, so every row passes unless the
        ' pay-period condition is added next.
        If rbAllProfiles.Checked Then
            s = ""
        End If

        ' Compared with the localized text of entry 678, so the match follows the active language.
        ' The parentheses keep the Or list together before it is ANDed with SelectString2. With no
        ' name filter, SelectString2 becomes the whole formula.
        If cboxDateRanges.Text = ml_string(678, "Current Pay Period") Then
            If s = "" Then
                s = SelectString2
            Else
                s = "(" & s & ") AND (" & SelectString2 & ")"
            End If
        End If

        ' Same NameCompany group retargeting as in the summary report.
        dField = rptShort.Database.Tables("tblTransactions1").Fields(strFieldName)
        Groups = rptShort.DataDefinition.Groups
        For Each thisGroup In Groups
            If thisGroup.ConditionField.Name = "NameCompany" Then
                thisGroup.ConditionField = dField
            End If
        Next thisGroup

        ' Same date and time normalization as in DisplaySummaryMultiPayRate.
        Dim BeginDate As Date = CDate(dtpBegin.Value.ToShortDateString)
        Dim EndDate As Date = CDate(dtpEnd.Value.ToShortDateString)
        Dim BeginTime As Date = CDate(dtpBeginTime.Value.ToShortTimeString)
        Dim EndTime As Date = CDate(dtpEndTime.Value.ToShortTimeString)

        dFields = rptShort.DataDefinition.FormulaFields

        Dim tmpBeginTime As String
        Dim tmpEndTime As String
        If tpSysInfo.AMPM Then
            tmpBeginTime = Format(BeginTime, "h:mm tt")
            tmpEndTime = Format(EndTime, "h:mm tt")
        Else
            tmpBeginTime = Format(BeginTime, "H:mm")
            tmpEndTime = Format(EndTime, "H:mm")
        End If

        dFields.Item("ModDateFrom").Text = """" & Format(BeginDate, "MMMM d, yyyy") & " " & tmpBeginTime & _
                    "  To  " & Format(EndDate, "MMMM d, yyyy") & " " & tmpEndTime & """"

        ' Index 0 of cboxRules makes the date, day-of-week and time formulas read CalcAsTransDate;
        ' any other index reads the raw TransDate. All three formulas get the same field, and the
        ' header literal names which mode is shown.
        If cboxRules.SelectedIndex = 0 Then
            dFields.Item("FormatTransDate").Text = "{tblTransactions1.CalcAsTransDate}"
            dFields.Item("FormatTransDOW").Text = "{tblTransactions1.CalcAsTransDate}"
            dFields.Item("FormatTransTime").Text = "{tblTransactions1.CalcAsTransDate}"
            dFields.Item("ModTransReportHeader").Text = """" & "(Transactions with Rules Applied)" & """"
        Else
            dFields.Item("FormatTransDate").Text = "{tblTransactions1.TransDate}"
            dFields.Item("FormatTransDOW").Text = "{tblTransactions1.TransDate}"
            dFields.Item("FormatTransTime").Text = "{tblTransactions1.TransDate}"
            dFields.Item("ModTransReportHeader").Text = """" & "(Raw Transactions without Rules Applied)" & """"
        End If

        ' Writes the same value as tpSysInfo.AMPM, as "True" or "False" formula text.
        If tpSysInfo.AMPM Then
            dFields.Item("AMPM").Text = True
        Else
            dFields.Item("AMPM").Text = False
        End If
        ' Pay-rate and signature flags are inverted like in the summary report. PageBreak takes
        ' the checkbox value directly, so its formula is True when the box is checked.
        dFields.Item("SuppressPayRate").Text = Not chkShowPayrate.Checked
        dFields.Item("PageBreak").Text = chkPageBreak.Checked
        dFields.Item("EmployeeSignature").Text = Not chkEmployeeSignature.Checked
        dFields.Item("SupervisorSignature").Text = Not chkSupervisorSignature.Checked
        dFields = Nothing

        ' An empty string leaves the report unfiltered; otherwise the formula built above picks
        ' the rows of DSReports to show.
        rptShort.RecordSelectionFormula = s
        rptShort.SetDataSource(DSReports)
        Me.CrystalReportViewer1.ReportSource = rptShort
        ' Restored only after the viewer has been given the report.
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Shows the transaction approval report. It uses the same filter, grouping and formula steps
    ''' as DisplayShortTransReport, plus Australian group titles.
    ''' </summary>
    Public Sub DisplayTransApprovalReport()

        Me.Cursor = Cursors.WaitCursor

        Me.Text = ml_string(1216, "ZalvaRex Transaction Approval Report")

        Dim rptApproval As New FenlaLor.rptTransApproval

        Dim dFields As FormulaFieldDefinitions
        Dim dField As FieldDefinition
        Dim Groups As Groups
        Dim thisGroup As Group
        Dim strFieldName As String

        ' Again overwrites the shared SelectString, which the group-filter loop below reads.
        Select Case cboxGroupBy.Text
            Case "Company"
                strFieldName = "NameCompany"
                SelectString = "{tblTransactions1.NameCompany} = "
            Case "Location"
                strFieldName = "NameLocation"
                SelectString = "{tblTransactions1.NameLocation} = "
            Case "Department"
                strFieldName = "NameDepartment"
                SelectString = "{tblTransactions1.NameDepartment} = "
            Case "Shift"
                strFieldName = "NameShift"
                SelectString = "{tblTransactions1.NameShift} = "
            Case "Pay Type"
                strFieldName = "NamePayType"
                SelectString = "{tblTransactions1.NamePayType} = "
            Case Else
                strFieldName = "NameCompany"
                SelectString = "{tblTransactions1.NameCompany} = "
        End Select

        Dim str As String
        Dim s As String = ""
        Dim n1, n2 As Integer
        ' Builds the Or list of NameLong tests the same way as in DisplayShortTransReport,
        ' doubling quotes and trimming the last " Or ".
        If Me.rbProfiles.Checked Then
            For n1 = 0 To lstNames.SelectedItems.Count - 1
                str = lstNames.GetItemText(lstNames.SelectedItems(n1))
                s &= "{tblTransactions1.NameLong} = " & """" & str.Trim.Replace("""", """""") & """" & " Or "
            Next
            s = s.Substring(0, s.Length - 4)
        End If
        If Me.rbGroup.Checked Then
            For n2 = 0 To lstNames.SelectedItems.Count - 1
                str = lstNames.GetItemText(lstNames.SelectedItems(n2))
                s &= SelectString & """" & str.Trim.Replace("""", """""") & """" & " Or "
            Next
            s = s.Substring(0, s.Length - 4)
        End If
        If rbAllProfiles.Checked Then
            s = ""
        End If

        ' The name filter is combined with SelectString2 only when the localized Current Pay
        ' Period entry is selected.
        If cboxDateRanges.Text = ml_string(678, "Current Pay Period") Then
            If s = "" Then
                s = SelectString2
            Else
                s = "(" & s & ") AND (" & SelectString2 & ")"
            End If
        End If

        ' Retargets only groups on NameCompany, as in the methods above.
        dField = rptApproval.Database.Tables("tblTransactions1").Fields(strFieldName)
        Groups = rptApproval.DataDefinition.Groups
        For Each thisGroup In Groups
            If thisGroup.ConditionField.Name = "NameCompany" Then
                thisGroup.ConditionField = dField
            End If
        Next thisGroup

        Dim BeginDate As Date = CDate(dtpBegin.Value.ToShortDateString)
        Dim EndDate As Date = CDate(dtpEnd.Value.ToShortDateString)
        Dim BeginTime As Date = CDate(dtpBeginTime.Value.ToShortTimeString)
        Dim EndTime As Date = CDate(dtpEndTime.Value.ToShortTimeString)

        dFields = rptApproval.DataDefinition.FormulaFields

        Dim tmpBeginTime As String
        Dim tmpEndTime As String
        If tpSysInfo.AMPM Then
            tmpBeginTime = Format(BeginTime, "h:mm tt")
            tmpEndTime = Format(EndTime, "h:mm tt")
        Else
            tmpBeginTime = Format(BeginTime, "H:mm")
            tmpEndTime = Format(EndTime, "H:mm")
        End If

        dFields.Item("ModDateFrom").Text = """" & Format(BeginDate, "MMMM d, yyyy") & " " & tmpBeginTime & _
                    "  To  " & Format(EndDate, "MMMM d, yyyy") & " " & tmpEndTime & """"

        ' Same choice between CalcAsTransDate and raw TransDate as in the short report.
        If cboxRules.SelectedIndex = 0 Then
            dFields.Item("FormatTransDate").Text = "{tblTransactions1.CalcAsTransDate}"
            dFields.Item("FormatTransDOW").Text = "{tblTransactions1.CalcAsTransDate}"
            dFields.Item("FormatTransTime").Text = "{tblTransactions1.CalcAsTransDate}"
            dFields.Item("ModTransReportHeader").Text = """" & "(Transactions with Rules Applied)" & """"
        Else
            dFields.Item("FormatTransDate").Text = "{tblTransactions1.TransDate}"
            dFields.Item("FormatTransDOW").Text = "{tblTransactions1.TransDate}"
            dFields.Item("FormatTransTime").Text = "{tblTransactions1.TransDate}"
            dFields.Item("ModTransReportHeader").Text = """" & "(Raw Transactions without Rules Applied)" & """"
        End If

        If tpSysInfo.AMPM Then
            dFields.Item("AMPM").Text = True
        Else
            dFields.Item("AMPM").Text = False
        End If
        dFields.Item("SuppressPayRate").Text = Not chkShowPayrate.Checked
        dFields.Item("PageBreak").Text = chkPageBreak.Checked
        dFields.Item("EmployeeSignature").Text = Not chkEmployeeSignature.Checked
        dFields.Item("SupervisorSignature").Text = Not chkSupervisorSignature.Checked
        ' Unlike the summary report, titles here use ShortDescription with a colon appended inside
        ' the literal. A description Sick becomes the formula text "Sick:".
        If tpSysInfo.Australian Then
            dFields.Item("GTitleVac").Text = """" & tpTransTypes(9).ShortDescription & ":" & """"
            dFields.Item("GTitleSick").Text = """" & tpTransTypes(10).ShortDescription & ":" & """"
            dFields.Item("GTitleHol").Text = """" & tpTransTypes(13).ShortDescription & ":" & """"
            dFields.Item("GTitlePTO").Text = """" & tpTransTypes(28).ShortDescription & ":" & """"
            dFields.Item("GTitleJury").Text = """" & tpTransTypes(29).ShortDescription & ":" & """"
            dFields.Item("GTitleBerv").Text = """" & tpTransTypes(30).ShortDescription & ":" & """"
        End If
        dFields = Nothing

        ' Filter first, then the dataset binding, then the viewer, the same order as in
        ' DisplayShortTransReport.
        rptApproval.RecordSelectionFormula = s
        rptApproval.SetDataSource(DSReports)
        Me.CrystalReportViewer1.ReportSource = rptApproval
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Shows the expanded transaction report, using rptTransDetail with the same steps as
    ''' DisplayTransApprovalReport.
    ''' </summary>
    Public Sub DisplayTransExpandedReport()

        Me.Cursor = Cursors.WaitCursor

        Me.Text = ml_string(1216, "ZalvaRex Transaction Report")

        Dim rptExpanded As New FenlaLor.rptTransDetail

        Dim dFields As FormulaFieldDefinitions
        Dim dField As FieldDefinition
        Dim Groups As Groups
        Dim thisGroup As Group
        Dim strFieldName As String

        ' Shared SelectString is overwritten here too, so after any of the three transaction
        ' methods it holds the last grouping's prefix.
        Select Case cboxGroupBy.Text
            Case "Company"
                strFieldName = "NameCompany"
                SelectString = "{tblTransactions1.NameCompany} = "
            Case "Location"
                strFieldName = "NameLocation"
                SelectString = "{tblTransactions1.NameLocation} = "
            Case "Department"
                strFieldName = "NameDepartment"
                SelectString = "{tblTransactions1.NameDepartment} = "
            Case "Shift"
                strFieldName = "NameShift"
                SelectString = "{tblTransactions1.NameShift} = "
            Case "Pay Type"
                strFieldName = "NamePayType"
                SelectString = "{tblTransactions1.NamePayType} = "
            Case Else
                strFieldName = "NameCompany"
                SelectString = "{tblTransactions1.NameCompany} = "
        End Select

        Dim str As String
        Dim s As String = ""
        Dim n1, n2 As Integer
        ' Same selection-formula building as the other transaction methods; rbAllProfiles below
        ' clears it again.
        If Me.rbProfiles.Checked Then
            For n1 = 0 To lstNames.SelectedItems.Count - 1
                str = lstNames.GetItemText(lstNames.SelectedItems(n1))
                s &= "{tblTransactions1.NameLong} = " & """" & str.Trim.Replace("""", """""") & """" & " Or "
            Next
            s = s.Substring(0, s.Length - 4)
        End If
        If Me.rbGroup.Checked Then
            For n2 = 0 To lstNames.SelectedItems.Count - 1
                str = lstNames.GetItemText(lstNames.SelectedItems(n2))
                s &= SelectString & """" & str.Trim.Replace("""", """""") & """" & " Or "
            Next
            s = s.Substring(0, s.Length - 4)
        End If
        If rbAllProfiles.Checked Then
            s = ""
        End If

        ' Adds SelectString2 with AND when the current pay period is chosen.
        If cboxDateRanges.Text = ml_string(678, "Current Pay Period") Then
            If s = "" Then
                s = SelectString2
            Else
                s = "(" & s & ") AND (" & SelectString2 & ")"
            End If
        End If

        ' Only groups on NameCompany are moved to the chosen column.
        dField = rptExpanded.Database.Tables("tblTransactions1").Fields(strFieldName)
        Groups = rptExpanded.DataDefinition.Groups
        For Each thisGroup In Groups
            If thisGroup.ConditionField.Name = "NameCompany" Then
                thisGroup.ConditionField = dField
            End If
        Next thisGroup

        Dim BeginDate As Date = CDate(dtpBegin.Value.ToShortDateString)
        Dim EndDate As Date = CDate(dtpEnd.Value.ToShortDateString)
        Dim BeginTime As Date = CDate(dtpBeginTime.Value.ToShortTimeString)
        Dim EndTime As Date = CDate(dtpEndTime.Value.ToShortTimeString)

        dFields = rptExpanded.DataDefinition.FormulaFields

        Dim tmpBeginTime As String
        Dim tmpEndTime As String
        If tpSysInfo.AMPM Then
            tmpBeginTime = Format(BeginTime, "h:mm tt")
            tmpEndTime = Format(EndTime, "h:mm tt")
        Else
            tmpBeginTime = Format(BeginTime, "H:mm")
            tmpEndTime = Format(EndTime, "H:mm")
        End If

        dFields.Item("ModDateFrom").Text = """" & Format(BeginDate, "MMMM d, yyyy") & " " & tmpBeginTime & _
                    "  To  " & Format(EndDate, "MMMM d, yyyy") & " " & tmpEndTime & """"

        ' Index 0 picks rule-applied CalcAsTransDate for all three date formulas.
        If cboxRules.SelectedIndex = 0 Then
            dFields.Item("FormatTransDate").Text = "{tblTransactions1.CalcAsTransDate}"
            dFields.Item("FormatTransDOW").Text = "{tblTransactions1.CalcAsTransDate}"
            dFields.Item("FormatTransTime").Text = "{tblTransactions1.CalcAsTransDate}"
            dFields.Item("ModTransReportHeader").Text = """" & "(Transactions with Rules Applied)" & """"
        Else
            dFields.Item("FormatTransDate").Text = "{tblTransactions1.TransDate}"
            dFields.Item("FormatTransDOW").Text = "{tblTransactions1.TransDate}"
            dFields.Item("FormatTransTime").Text = "{tblTransactions1.TransDate}"
            dFields.Item("ModTransReportHeader").Text = """" & "(Raw Transactions without Rules Applied)" & """"
        End If

        If tpSysInfo.AMPM Then
            dFields.Item("AMPM").Text = True
        Else
            dFields.Item("AMPM").Text = False
        End If
        dFields.Item("SuppressPayRate").Text = Not chkShowPayrate.Checked
        dFields.Item("PageBreak").Text = chkPageBreak.Checked
        dFields.Item("EmployeeSignature").Text = Not chkEmployeeSignature.Checked
        dFields.Item("SupervisorSignature").Text = Not chkSupervisorSignature.Checked
        ' Australian titles use ShortDescription plus a colon, as in the approval report.
        If tpSysInfo.Australian Then
            dFields.Item("GTitleVac").Text = """" & tpTransTypes(9).ShortDescription & ":" & """"
            dFields.Item("GTitleSick").Text = """" & tpTransTypes(10).ShortDescription & ":" & """"
            dFields.Item("GTitleHol").Text = """" & tpTransTypes(13).ShortDescription & ":" & """"
            dFields.Item("GTitlePTO").Text = """" & tpTransTypes(28).ShortDescription & ":" & """"
            dFields.Item("GTitleJury").Text = """" & tpTransTypes(29).ShortDescription & ":" & """"
            dFields.Item("GTitleBerv").Text = """" & tpTransTypes(30).ShortDescription & ":" & """"
        End If
        dFields = Nothing

        ' An empty formula shows every row of DSReports.
        rptExpanded.RecordSelectionFormula = s
        rptExpanded.SetDataSource(DSReports)
        Me.CrystalReportViewer1.ReportSource = rptExpanded
        Me.Cursor = Cursors.Default

    End Sub


End Class
