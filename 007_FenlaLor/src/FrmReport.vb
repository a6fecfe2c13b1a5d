' Declares the report form's disposal logic and the fields it works with: Crystal Reports imports,
' table adapters and binding sources for department, location, shift, pay type, overtime, holiday,
' weekly and daily data, and the controls for choosing names, groups or profiles, date ranges,
' limits, page navigation, printing and exporting. The form also keeps private state for the
' current date range, the report type, loading progress, selection strings, job sites and date
' boundaries. The disposal override releases the component container first and then the base form.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Math
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmReport
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base form is still disposed even if releasing the
        ' component container throws.
        Try
            ' Components are released only on an explicit dispose; when called from the finalizer,
            ' disposing is False and they are left alone. The Nothing check covers a form that
            ' never created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call runs last so the form's own resources are released after the
            ' components it holds.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring the adapters, binding sources and controls WithEvents lets the form handle their
    ''' events through Handles clauses.
    ''' </summary>
    Friend WithEvents taDepartment As FenlaLor.DSReportsTableAdapters.tblDepartmentTableAdapter
    Friend WithEvents bsDepartment As System.Windows.Forms.BindingSource
    Friend WithEvents taLocation As FenlaLor.DSReportsTableAdapters.tblLocationTableAdapter
    Friend WithEvents bsLocation As System.Windows.Forms.BindingSource
    Friend WithEvents taShift As FenlaLor.DSReportsTableAdapters.tblShiftTableAdapter
    Friend WithEvents bsShift As System.Windows.Forms.BindingSource
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnRefreshGroup As System.Windows.Forms.Button
    Friend WithEvents btnRefreshProfile As System.Windows.Forms.Button
    Friend WithEvents rbGroup As System.Windows.Forms.RadioButton
    Friend WithEvents rbProfiles As System.Windows.Forms.RadioButton
    Friend WithEvents lstNames As System.Windows.Forms.ListBox
    Friend WithEvents rbAllProfiles As System.Windows.Forms.RadioButton
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnExport As System.Windows.Forms.Button
    Friend WithEvents chkPageBreak As System.Windows.Forms.CheckBox
    Friend WithEvents LblLimitNote2 As System.Windows.Forms.Label
    Friend WithEvents lblLimitNote1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pnlLimits As System.Windows.Forms.Panel
    Friend WithEvents txtUpperLimit As System.Windows.Forms.TextBox
    Friend WithEvents txtLowerLimit As System.Windows.Forms.TextBox
    Friend WithEvents btnLastPage As System.Windows.Forms.Button
    Friend WithEvents btnFirstPage As System.Windows.Forms.Button
    Friend WithEvents btnPrev As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents bsPayType As System.Windows.Forms.BindingSource
    Friend WithEvents taPayType As FenlaLor.DSReportsTableAdapters.tblPayTypeTableAdapter
    Friend WithEvents bsOT As System.Windows.Forms.BindingSource
    Friend WithEvents taOT As FenlaLor.DSReportsTableAdapters.tblOvertimeTableAdapter
    Friend WithEvents bsHoliday As System.Windows.Forms.BindingSource
    Friend WithEvents taHoliday As FenlaLor.DSReportsTableAdapters.tblHolidaysTableAdapter
    Friend WithEvents btnRefreshDateRange As System.Windows.Forms.Button
    Friend WithEvents dtpBeginTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpEndTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents rptSummary1 As FenlaLor.rptSummary
    Friend WithEvents chkNoTrans As System.Windows.Forms.CheckBox
    Friend WithEvents bsWeekly As System.Windows.Forms.BindingSource
    Friend WithEvents taWeekly As FenlaLor.DSReportsTableAdapters.tblWeeklyTableAdapter
    Friend WithEvents bsDaily As System.Windows.Forms.BindingSource
    Friend WithEvents taDaily As FenlaLor.DSReportsTableAdapters.tblDailyTableAdapter
    Friend WithEvents PanelProgress As System.Windows.Forms.Panel
    Friend WithEvents lblProgress As System.Windows.Forms.Label
    Friend WithEvents ProgBarReport As System.Windows.Forms.ProgressBar
    Friend WithEvents chkShowPayrate As System.Windows.Forms.CheckBox
    Friend WithEvents chkEmployeeSignature As System.Windows.Forms.CheckBox
    Friend WithEvents chkSupervisorSignature As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Until they are assigned, these Date fields hold Date.MinValue, so code that reads them
    ''' before any range is set gets that value.
    ''' </summary>
    Private DateCurrentBegin As Date
    Private DateCurrentEnd As Date
    Private RptType As String
    ''' <summary>
    ''' Both Boolean flags start as False.
    ''' </summary>
    Private DoneLoading As Boolean 'flags to verify the load is complete
    Private DateFixed As Boolean
    Private SelectString As String
    Private SelectString2 As String
    ''' <summary>
    ''' The array is declared without a size, so it is Nothing until it is assigned. Reading its
    ''' Length or indexing it before then throws.
    ''' </summary>
    Private Jobsites() As String
    Private PastPayPeriod_F As Boolean
    ''' <summary>
    ''' Like the current range dates, these boundary dates are Date.MinValue until they are set.
    ''' </summary>
    Private DateFromBoundary As Date
    Private DateToBoundary As Date

End Class
