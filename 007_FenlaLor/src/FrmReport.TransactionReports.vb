' Builds and shows Crystal Reports in the report form: three transaction reports and a compact
' profile report. Each transaction method follows the same sequence. It picks a grouping column
' from cboxGroupBy and builds a record-selection formula from the list-box selection and radio
' buttons. It then re-points the report's NameCompany groups at the chosen column and fills
' formula fields with the date range, time format and checkbox options. Last, it binds DSReports
' and hands the document to CrystalReportViewer1. Each call overwrites the class-level
' SelectString, and each reads SelectString2 for the current-pay-period filter.
#Region " Imports "
Imports FenlaLor.MasterMod
Imports FenlaLor.ProfileMod
Imports FenlaLor.UtilMod
Imports FenlaLor.GlobalVariables
Imports FenlaLor.TPSystemMod
Imports FenlaLor.tpDatabaseAccess
Imports FenlaLor.JoinTablesMod
Imports FenlaLor.MDIParent1
Imports FenlaLor.DateFunctions
Imports FenlaLor.UserMod
Imports FenlaLor.TransMod
Imports FenlaLor.TPUtilityMod
Imports tpSharedUtils
Imports System.Runtime.InteropServices
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

#End Region
Partial Public Class FrmReport
    Inherits System.Windows.Forms.Form

#Region " Transaction Comparison "
    ''' <summary>
    ''' Shows the transaction comparison report. Unlike the other two transaction reports, it sets
    ''' no rule-based date formulas and hides cboxRules instead. It is also the only one that passes
    ''' the pay-rate option to the report.
    ''' </summary>
    Public Sub DisplayTransComparisonReport()
        Me.Cursor = Cursors.WaitCursor
        Me.Text = MLString.ml_string(1217, "ZalvaRex Comparison Report")

        Dim rptDoc As New rptTransCompare

        Dim SortString As String
        ' Maps the grouping choice to a tblTransactions1 column used for grouping, and to the
        ' prefix of a selection clause kept in the class-level SelectString. Any text not listed,
        ' including an empty box, falls back to company.
        Select Case cboxGroupBy.Text
            Case "Company"
                SortString = "NameCompany"
                SelectString = "{tblTransactions1.NameCompany} = "
            Case "Location"
                SortString = "NameLocation"
                SelectString = "{tblTransactions1.NameLocation} = "
            Case "Department"
                SortString = "NameDepartment"
                SelectString = "{tblTransactions1.NameDepartment} = "
            Case "Shift"
                SortString = "NameShift"
                SelectString = "{tblTransactions1.NameShift} = "
            Case "Pay Type"
                SortString = "NamePayType"
                SelectString = "{tblTransactions1.NamePayType} = "
            Case Else
                SortString = "NameCompany"
                SelectString = "{tblTransactions1.NameCompany} = "
        End Select

        ''''''''''''''''''''Setting Up lstBox Selection String'''''''''''''''''''''''''''''
        Dim SelectionString As String
        Dim Line As String
        Dim j, t As Integer

        SelectionString = ""
        ' Each selected profile becomes a clause on NameLong, joined by " Or ". For example,
        ' selecting A and B gives {tblTransactions1.NameLong} = "A" Or {tblTransactions1.NameLong}
        ' = "B". Embedded quotes are doubled, so Bo "J" becomes "Bo ""J""" inside the Crystal
        ' string literal.
        If rbProfiles.Checked = True Then
            For j = 0 To lstNames.SelectedItems.Count - 1
                Line = lstNames.GetItemText(lstNames.SelectedItems(j))

                SelectionString = SelectionString + "{tblTransactions1.NameLong} = " + Chr(34) + Line.Trim.Replace(Chr(34), Chr(34) & Chr(34)) + Chr(34) + " Or "
            Next j

            ' Drops the final " Or ", which is exactly four characters long.
            SelectionString = SelectionString.Substring(0, SelectionString.Length - 4)
        End If

        ' Group mode builds the same chain but compares the column chosen above, so the group-by
        ' mapping must run before this loop.
        If rbGroup.Checked = True Then
            For t = 0 To lstNames.SelectedItems.Count - 1

                Line = lstNames.GetItemText(lstNames.SelectedItems(t))
                SelectionString = SelectionString + SelectString + Chr(34) + Line.Trim.Replace(Chr(34), Chr(34) & Chr(34)) + Chr(34) + " Or "
            Next t

            SelectionString = SelectionString.Substring(0, SelectionString.Length - 4)

        End If

        ' All profiles clears any filter built above, so every row in DSReports is eligible before
        ' the pay-period check.
        If rbAllProfiles.Checked = True Then
            SelectionString = ""
        End If

        ' The current-pay-period choice adds the class-level SelectString2 condition. Existing
        ' clauses are parenthesised first so the Or chain stays intact under the AND, giving (X Or
        ' Y) AND (period).
        If cboxDateRanges.Text = MLString.ml_string(678, "Current Pay Period") Then
            If SelectionString = "" Then
                SelectionString = SelectString2
            Else
                SelectionString = "(" + SelectionString + ") AND (" + SelectString2 + ")"
            End If
        End If


        Dim myGroup As Group
        Dim myFields As FieldDefinition
        ' The report's groups are laid out on NameCompany, and any such group is re-pointed at the
        ' chosen column. The lookup uses SortString, so every name in the Select Case must exist
        ' as a field of tblTransactions1 in the report. When company is chosen, the group is
        ' simply reassigned to the same field.
        myFields = rptDoc.Database.Tables("tblTransactions1").Fields(SortString)
        Dim myGroups As Groups
        myGroups = rptDoc.DataDefinition.Groups
        For Each myGroup In myGroups
            If myGroup.ConditionField.Name = "NameCompany" Then
                myGroup.ConditionField = myFields
            End If
        Next

        ' Round-tripping through the short date string keeps only each picker's calendar date,
        ' with midnight as the time.
        Dim SelectedBegin As DateTime = dtpBegin.Value.ToShortDateString
        Dim SelectedEnd As DateTime = dtpEnd.Value.ToShortDateString

        ' Round-tripping through the short time string keeps the time of day, and only that time
        ' is used below.
        Dim DateBegin As DateTime = dtpBeginTime.Value.ToShortTimeString
        Dim DateEnd As DateTime = dtpEndTime.Value.ToShortTimeString

        Dim formulas As FormulaFieldDefinitions = rptDoc.DataDefinition.FormulaFields

        Dim sTimeStart As String
        Dim sTimeEnd As String

        ' With tpSysInfo.AMPM set, a time of 14:05 renders as "2:05 PM"; otherwise it renders as
        ' "14:05".
        If tpSysInfo.AMPM Then
            sTimeStart = Format(DateBegin, "h:mm tt")
            sTimeEnd = Format(DateEnd, "h:mm tt")
        Else
            sTimeStart = Format(DateBegin, "H:mm")
            sTimeEnd = Format(DateEnd, "H:mm")
        End If

        ' Formula text must be a Crystal expression, so the caption is wrapped in Chr(34) as a
        ' string literal. It reads as the long begin date and time, "  To  " with two spaces
        ' either side, then the long end date and time.
        formulas("ModDateFrom").Text = Chr(34) & Format(SelectedBegin, "MMMM d, yyyy") & " " & sTimeStart & "  To  " & Format(SelectedEnd, "MMMM d, yyyy") & " " & sTimeEnd & Chr(34)
        ' This report has no rules choice, so the rules selector is hidden.
        cboxRules.Visible = False
        If tpSysInfo.AMPM Then
            ' The Boolean converts to the text True or False, which Crystal reads as a Boolean
            ' literal.
            formulas("AMPM").Text = True
        Else
            formulas("AMPM").Text = False
        End If

        ' The formula receives the inverse of the checkbox, so ticking chkShowPayrate sets
        ' SuppressPayRate to False.
        formulas("SuppressPayRate").Text = Not chkShowPayrate.Checked
        formulas("PageBreak").Text = chkPageBreak.Checked

        ' The signature formulas are inverted the same way, while PageBreak above takes its
        ' checkbox value directly.
        formulas("EmployeeSignature").Text = Not chkEmployeeSignature.Checked
        formulas("SupervisorSignature").Text = Not chkSupervisorSignature.Checked

        ' Only when tpSysInfo.Australian is set are the group titles replaced, each with the
        ' ShortDescription of a fixed tpTransTypes entry, quoted and followed by a colon.
        ' Otherwise the report's own formula text stands.
        If tpSysInfo.Australian Then
            formulas("GTitleVac").Text = Chr(34) & tpTransTypes(9).ShortDescription & ":" & Chr(34)
            formulas("GTitleSick").Text = Chr(34) & tpTransTypes(10).ShortDescription & ":" & Chr(34)
            formulas("GTitleHol").Text = Chr(34) & tpTransTypes(13).ShortDescription & ":" & Chr(34)
            formulas("GTitlePTO").Text = Chr(34) & tpTransTypes(28).ShortDescription & ":" & Chr(34)
            formulas("GTitleJury").Text = Chr(34) & tpTransTypes(29).ShortDescription & ":" & Chr(34)
            formulas("GTitleBerv").Text = Chr(34) & tpTransTypes(30).ShortDescription & ":" & Chr(34)

        End If


        ' This only drops the local reference; the formula edits stay on rptDoc.
        formulas = Nothing

        ' The filter is set before binding and display. An empty string applies no record
        ' selection.
        rptDoc.RecordSelectionFormula = SelectionString
        ' Binds the form's shared DSReports dataset, so the report shows whatever rows it holds at
        ' this point.
        rptDoc.SetDataSource(DSReports)
        CrystalReportViewer1.ReportSource = rptDoc


        Me.Cursor = Cursors.Default
    End Sub

#End Region

#Region " MultiPay Rate Transaction "
    ''' <summary>
    ''' Shows the multi-pay-rate transaction report. Grouping, selection, date caption and signature
    ''' options follow the comparison report, and this report adds the rules choice. It does not
    ''' apply the pay-rate checkbox.
    ''' </summary>
    Public Sub DisplayTransMultiPayRateReport()
        Me.Cursor = Cursors.WaitCursor
        Me.Text = MLString.ml_string(1216, "ZalvaRex Multi-Pay Rate Transaction Report")

        Dim rptDoc As New rptTransMultiPayRate

        Dim SortString As String
        ' Same mapping as the comparison report. SelectString is overwritten again for this run.
        Select Case cboxGroupBy.Text
            Case "Company"
                SortString = "NameCompany"
                SelectString = "{tblTransactions1.NameCompany} = "
            Case "Location"
                SortString = "NameLocation"
                SelectString = "{tblTransactions1.NameLocation} = "
            Case "Department"
                SortString = "NameDepartment"
                SelectString = "{tblTransactions1.NameDepartment} = "
            Case "Shift"
                SortString = "NameShift"
                SelectString = "{tblTransactions1.NameShift} = "
            Case "Pay Type"
                SortString = "NamePayType"
                SelectString = "{tblTransactions1.NamePayType} = "
            Case Else
                SortString = "NameCompany"
                SelectString = "{tblTransactions1.NameCompany} = "
        End Select

        ''''''''''''''''''''Setting Up lstBox Selection String'''''''''''''''''''''''''''''
        Dim SelectionString As String
        Dim Line As String
        Dim j, t As Integer

        SelectionString = ""
        ' Profile and group filters are built as in the comparison report: quotes are doubled and
        ' the trailing " Or " is trimmed.
        If rbProfiles.Checked = True Then
            For j = 0 To lstNames.SelectedItems.Count - 1
                Line = lstNames.GetItemText(lstNames.SelectedItems(j))

                SelectionString = SelectionString + "{tblTransactions1.NameLong} = " + Chr(34) + Line.Trim.Replace(Chr(34), Chr(34) & Chr(34)) + Chr(34) + " Or "
            Next j

            SelectionString = SelectionString.Substring(0, SelectionString.Length - 4)
        End If

        If rbGroup.Checked = True Then
            For t = 0 To lstNames.SelectedItems.Count - 1

                Line = lstNames.GetItemText(lstNames.SelectedItems(t))
                SelectionString = SelectionString + SelectString + Chr(34) + Line.Trim.Replace(Chr(34), Chr(34) & Chr(34)) + Chr(34) + " Or "
            Next t

            SelectionString = SelectionString.Substring(0, SelectionString.Length - 4)

        End If

        If rbAllProfiles.Checked = True Then
            SelectionString = ""
        End If

        If cboxDateRanges.Text = MLString.ml_string(678, "Current Pay Period") Then
            If SelectionString = "" Then
                SelectionString = SelectString2
            Else
                SelectionString = "(" + SelectionString + ") AND (" + SelectString2 + ")"
            End If
        End If


        Dim myGroup As Group
        Dim myFields As FieldDefinition
        ' Groups on NameCompany are re-pointed at the chosen column, as in the comparison report.
        myFields = rptDoc.Database.Tables("tblTransactions1").Fields(SortString)
        Dim myGroups As Groups
        myGroups = rptDoc.DataDefinition.Groups
        For Each myGroup In myGroups
            If myGroup.ConditionField.Name = "NameCompany" Then
                myGroup.ConditionField = myFields
            End If
        Next

        Dim SelectedBegin As DateTime = dtpBegin.Value.ToShortDateString
        Dim SelectedEnd As DateTime = dtpEnd.Value.ToShortDateString

        Dim DateBegin As DateTime = dtpBeginTime.Value.ToShortTimeString
        Dim DateEnd As DateTime = dtpEndTime.Value.ToShortTimeString

        Dim formulas As FormulaFieldDefinitions = rptDoc.DataDefinition.FormulaFields

        Dim sTimeStart As String
        Dim sTimeEnd As String

        If tpSysInfo.AMPM Then
            sTimeStart = Format(DateBegin, "h:mm tt")
            sTimeEnd = Format(DateEnd, "h:mm tt")
        Else
            sTimeStart = Format(DateBegin, "H:mm")
            sTimeEnd = Format(DateEnd, "H:mm")
        End If

        formulas("ModDateFrom").Text = Chr(34) & Format(SelectedBegin, "MMMM d, yyyy") & " " & sTimeStart & "  To  " & Format(SelectedEnd, "MMMM d, yyyy") & " " & sTimeEnd & Chr(34)

        ' Index 0 of cboxRules shows transactions with rules applied: the date, day-of-week and
        ' time formulas all read CalcAsTransDate. Any other index makes them read the raw
        ' TransDate. All three formulas always get the same field.
        If cboxRules.SelectedIndex = 0 Then
            formulas("FormatTransDate").Text = "{tblTransactions1.CalcAsTransDate}"
            formulas("FormatTransDOW").Text = "{tblTransactions1.CalcAsTransDate}"
            formulas("FormatTransTime").Text = "{tblTransactions1.CalcAsTransDate}"
            ' This header is a fixed English literal, while the raw-transaction header below goes
            ' through MLString.
            formulas("ModTransReportHeader").Text = Chr(34) & "(Transactions with Rules Applied)" & Chr(34)
        Else
            formulas("FormatTransDate").Text = "{tblTransactions1.TransDate}"
            formulas("FormatTransDOW").Text = "{tblTransactions1.TransDate}"
            formulas("FormatTransTime").Text = "{tblTransactions1.TransDate}"
            formulas("ModTransReportHeader").Text = Chr(34) & MLString.ml_string(1218, "(Raw Transactions without Rules Applied)") & Chr(34)
        End If

        If tpSysInfo.AMPM Then
            formulas("AMPM").Text = True
        Else
            formulas("AMPM").Text = False
        End If

        ' No SuppressPayRate formula is set here, so chkShowPayrate has no effect on this report.
        formulas("PageBreak").Text = chkPageBreak.Checked
        formulas("EmployeeSignature").Text = Not chkEmployeeSignature.Checked
        formulas("SupervisorSignature").Text = Not chkSupervisorSignature.Checked

        ' Unlike the comparison report, the titles use each type's Abrev and have no trailing
        ' colon.
        If tpSysInfo.Australian Then
            formulas("GTitleVac").Text = Chr(34) & tpTransTypes(9).Abrev & Chr(34)
            formulas("GTitleSick").Text = Chr(34) & tpTransTypes(10).Abrev & Chr(34)
            formulas("GTitleHol").Text = Chr(34) & tpTransTypes(13).Abrev & Chr(34)
            formulas("GTitlePTO").Text = Chr(34) & tpTransTypes(28).Abrev & Chr(34)
            formulas("GTitleJury").Text = Chr(34) & tpTransTypes(29).Abrev & Chr(34)
            formulas("GTitleBerv").Text = Chr(34) & tpTransTypes(30).Abrev & Chr(34)

        End If

        formulas = Nothing

        ' Same order as the comparison report: filter, then bind, then show.
        rptDoc.RecordSelectionFormula = SelectionString
        rptDoc.SetDataSource(DSReports)
        CrystalReportViewer1.ReportSource = rptDoc

        Me.Cursor = Cursors.Default
    End Sub
#End Region

#Region " Transactions "

    ''' <summary>
    ''' Shows the plain transaction report. Its body matches DisplayTransMultiPayRateReport step for
    ''' step and differs in the report class it instantiates, rptTrans.
    ''' </summary>
    Public Sub DisplayTransactionReport()
        Me.Cursor = Cursors.WaitCursor
        Me.Text = MLString.ml_string(1216, "ZalvaRex Transaction Report")

        Dim rptDoc As New rptTrans

        Dim SortString As String
        Select Case cboxGroupBy.Text
            Case "Company"
                SortString = "NameCompany"
                SelectString = "{tblTransactions1.NameCompany} = "
            Case "Location"
                SortString = "NameLocation"
                SelectString = "{tblTransactions1.NameLocation} = "
            Case "Department"
                SortString = "NameDepartment"
                SelectString = "{tblTransactions1.NameDepartment} = "
            Case "Shift"
                SortString = "NameShift"
                SelectString = "{tblTransactions1.NameShift} = "
            Case "Pay Type"
                SortString = "NamePayType"
                SelectString = "{tblTransactions1.NamePayType} = "
            Case Else
                SortString = "NameCompany"
                SelectString = "{tblTransactions1.NameCompany} = "
        End Select

        ''''''''''''''''''''Setting Up lstBox Selection String'''''''''''''''''''''''''''''
        Dim SelectionString As String
        Dim Line As String
        Dim j, t As Integer

        SelectionString = ""
        ' Builds the NameLong or grouping-column Or chain with doubled quotes, then trims the last
        ' " Or ".
        If rbProfiles.Checked = True Then
            For j = 0 To lstNames.SelectedItems.Count - 1
                Line = lstNames.GetItemText(lstNames.SelectedItems(j))

                SelectionString = SelectionString + "{tblTransactions1.NameLong} = " + Chr(34) + Line.Trim.Replace(Chr(34), Chr(34) & Chr(34)) + Chr(34) + " Or "
            Next j

            SelectionString = SelectionString.Substring(0, SelectionString.Length - 4)
        End If

        If rbGroup.Checked = True Then
            For t = 0 To lstNames.SelectedItems.Count - 1

                Line = lstNames.GetItemText(lstNames.SelectedItems(t))
                SelectionString = SelectionString + SelectString + Chr(34) + Line.Trim.Replace(Chr(34), Chr(34) & Chr(34)) + Chr(34) + " Or "
            Next t

            SelectionString = SelectionString.Substring(0, SelectionString.Length - 4)

        End If

        If rbAllProfiles.Checked = True Then
            SelectionString = ""
        End If

        ' ANDs in SelectString2 for the current pay period, wrapping any existing chain in
        ' parentheses.
        If cboxDateRanges.Text = MLString.ml_string(678, "Current Pay Period") Then
            If SelectionString = "" Then
                SelectionString = SelectString2
            Else
                SelectionString = "(" + SelectionString + ") AND (" + SelectString2 + ")"
            End If
        End If

        Dim myGroup As Group
        Dim myFields As FieldDefinition
        ' Re-points NameCompany groups at SortString, which must name a field of tblTransactions1
        ' in rptTrans.
        myFields = rptDoc.Database.Tables("tblTransactions1").Fields(SortString)
        Dim myGroups As Groups
        myGroups = rptDoc.DataDefinition.Groups
        For Each myGroup In myGroups
            If myGroup.ConditionField.Name = "NameCompany" Then
                myGroup.ConditionField = myFields
            End If
        Next


        ' Keeps only the picker dates here and only the picker times below. They are combined into
        ' one caption.
        Dim SelectedBegin As DateTime = dtpBegin.Value.ToShortDateString
        Dim SelectedEnd As DateTime = dtpEnd.Value.ToShortDateString

        Dim DateBegin As DateTime = dtpBeginTime.Value.ToShortTimeString
        Dim DateEnd As DateTime = dtpEndTime.Value.ToShortTimeString


        Dim sTimeStart As String
        Dim sTimeEnd As String


        Dim formulas As FormulaFieldDefinitions = rptDoc.DataDefinition.FormulaFields


        If tpSysInfo.AMPM Then
            sTimeStart = Format(DateBegin, "h:mm tt")
            sTimeEnd = Format(DateEnd, "h:mm tt")
        Else
            sTimeStart = Format(DateBegin, "H:mm")
            sTimeEnd = Format(DateEnd, "H:mm")
        End If


        formulas("ModDateFrom").Text = Chr(34) & Format(SelectedBegin, "MMMM d, yyyy") & " " & sTimeStart & "  To  " & Format(SelectedEnd, "MMMM d, yyyy") & " " & sTimeEnd & Chr(34)


        ' The rules choice switches the three date formulas between CalcAsTransDate and TransDate
        ' and sets the matching header.
        If cboxRules.SelectedIndex = 0 Then
            formulas("FormatTransDate").Text = "{tblTransactions1.CalcAsTransDate}"
            formulas("FormatTransDOW").Text = "{tblTransactions1.CalcAsTransDate}"
            formulas("FormatTransTime").Text = "{tblTransactions1.CalcAsTransDate}"
            formulas("ModTransReportHeader").Text = Chr(34) & "(Transactions with Rules Applied)" & Chr(34)

        Else
            formulas("FormatTransDate").Text = "{tblTransactions1.TransDate}"
            formulas("FormatTransDOW").Text = "{tblTransactions1.TransDate}"
            formulas("FormatTransTime").Text = "{tblTransactions1.TransDate}"
            formulas("ModTransReportHeader").Text = Chr(34) & MLString.ml_string(1218, "(Raw Transactions without Rules Applied)") & Chr(34)
        End If
        If tpSysInfo.AMPM Then
            formulas("AMPM").Text = True
        Else
            formulas("AMPM").Text = False
        End If
        formulas("PageBreak").Text = chkPageBreak.Checked
        formulas("EmployeeSignature").Text = Not chkEmployeeSignature.Checked
        formulas("SupervisorSignature").Text = Not chkSupervisorSignature.Checked

        ' Australian titles use Abrev without a colon, as in the multi-pay-rate report.
        If tpSysInfo.Australian Then
            formulas("GTitleVac").Text = Chr(34) & tpTransTypes(9).Abrev & Chr(34)
            formulas("GTitleSick").Text = Chr(34) & tpTransTypes(10).Abrev & Chr(34)
            formulas("GTitleHol").Text = Chr(34) & tpTransTypes(13).Abrev & Chr(34)
            formulas("GTitlePTO").Text = Chr(34) & tpTransTypes(28).Abrev & Chr(34)
            formulas("GTitleJury").Text = Chr(34) & tpTransTypes(29).Abrev & Chr(34)
            formulas("GTitleBerv").Text = Chr(34) & tpTransTypes(30).Abrev & Chr(34)

        End If

        formulas = Nothing

        ' The selection formula must be in place before the viewer receives the document.
        rptDoc.RecordSelectionFormula = SelectionString
        rptDoc.SetDataSource(DSReports)
        CrystalReportViewer1.ReportSource = rptDoc

        Me.Cursor = Cursors.Default
    End Sub

#End Region

    ''' <summary>
    ''' Shows the compact profile report from tblProfile. Unlike the transaction reports, it binds
    ''' DSReports before configuring groups and applies no record selection. It also hides the date
    ''' and rules controls after reading them.
    ''' </summary>
    Public Sub DisplayProfileCompact()

        Me.Cursor = Cursors.WaitCursor
        Me.Text = "Profile Report"
        Dim rptDoc As New rptProfileCompact

        rptDoc.SetDataSource(DSReports)

        Dim S As String
        Dim iGrp As Integer
        Dim iRpt As Integer

        Dim SortString As String
        ' Cases compare against labels from MLString, so a match needs the combo box to hold those
        ' same strings. There is no Pay Type case; anything unmatched groups by company, with S
        ' holding the header text for the chosen grouping.
        Select Case cboxGroupBy.Text

            Case MLString.ml_string(320, "Company")
                SortString = "NameCompany"
                S = MLString.ml_string(1220, "By Company")
            Case MLString.ml_string(319, "Location")
                SortString = "NameLocation"
                S = MLString.ml_string(1222, "By Location")
            Case MLString.ml_string(312, "Department")
                SortString = "NameDepartment"
                S = MLString.ml_string(1221, "By Department")
            Case MLString.ml_string(311, "Shift")
                SortString = "NameShift"
                S = MLString.ml_string(1219, "By Shift")
            Case Else
                SortString = "NameCompany"
                S = MLString.ml_string(1220, "By Company")

        End Select


        Dim myGroup As Group
        Dim myFields As FieldDefinition
        myFields = rptDoc.Database.Tables("tblProfile").Fields(SortString)
        Dim myGroups As Groups
        myGroups = rptDoc.DataDefinition.Groups
        ' Blocks the UI thread for one second before the groups are touched.
        System.Threading.Thread.Sleep(1000)
        ' Reassignment is guarded. If the looked-up field's name differs from SortString, nothing
        ' changes. Any exception from the assignment is caught, leaving the group on NameCompany.
        For Each myGroup In myGroups
            If myGroup.ConditionField.Name = "NameCompany" Then
                If myFields.Name = SortString Then
                    Try
                        myGroup.ConditionField = myFields
                    Catch
                        iGrp = iGrp
                    End Try
                Else
                    iRpt = iRpt
                End If
            End If
        Next

        ' The begin value keeps only the date. The end value gets " 11:59pm" appended and is
        ' parsed back, so it carries the last minute of the day, though the caption shows dates
        ' only.
        Dim SelectedBegin As DateTime = dtpBegin.Value.ToShortDateString
        Dim SelectedEnd As DateTime = dtpEnd.Value.ToShortDateString & " 11:59pm"

        Dim formulas As FormulaFieldDefinitions = rptDoc.DataDefinition.FormulaFields

        ' The header reads, for example, "By Department", wrapped in quotes as a Crystal string
        ' literal.
        formulas("ModTransReportHeader").Text = Chr(34) & S & Chr(34)
        formulas("ModDateFrom").Text = Chr(34) & Format(SelectedBegin, "MMMM d, yyyy") & "  To  " & Format(SelectedEnd, "MMMM d, yyyy") & Chr(34)
        formulas = Nothing

        ' The pickers are hidden only after their values were read above. The viewer receives the
        ' report last.
        cboxRules.Visible = False
        cboxDateRanges.Visible = False
        dtpBegin.Visible = False
        dtpEnd.Visible = False
        dtpBeginTime.Visible = False
        dtpEndTime.Visible = False
        lblFromTitle.Visible = False
        lblToTitle.Visible = False

        CrystalReportViewer1.ReportSource = rptDoc

        Me.Cursor = Cursors.Default
    End Sub

End Class
