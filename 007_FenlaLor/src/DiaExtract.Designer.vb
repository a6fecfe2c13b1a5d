<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiaExtract
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim LblTime As System.Windows.Forms.Label
        Dim LblTransDate As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim lblCompanyName As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DiaExtract))
        Me.panCancelOrBegin = New System.Windows.Forms.TableLayoutPanel
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.lblDOWStart = New System.Windows.Forms.Label
        Me.dtpTimeStart = New System.Windows.Forms.DateTimePicker
        Me.lblDOWEnd = New System.Windows.Forms.Label
        Me.dtpTimeEnd = New System.Windows.Forms.DateTimePicker
        Me.gbBegin = New System.Windows.Forms.GroupBox
        Me.lblDateStart = New System.Windows.Forms.Label
        Me.btnCalendarStart = New System.Windows.Forms.Button
        Me.GBEnd = New System.Windows.Forms.GroupBox
        Me.lblDateEnd = New System.Windows.Forms.Label
        Me.btnCalendarEnd = New System.Windows.Forms.Button
        Me.cboxCompany = New System.Windows.Forms.ComboBox
        Me.bsCompany = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsProfile = New FenlaLor.DSProfile
        Me.dsExtract = New FenlaLor.DSExtract
        Me.taExtDept = New FenlaLor.DSExtractTableAdapters.tblDepartmentTableAdapter
        Me.taExtCompany = New FenlaLor.DSExtractTableAdapters.tblCompanyTableAdapter
        Me.taExtHolidays = New FenlaLor.DSExtractTableAdapters.tblHolidaysTableAdapter
        Me.taExtLocation = New FenlaLor.DSExtractTableAdapters.tblLocationTableAdapter
        Me.taExtOvertime = New FenlaLor.DSExtractTableAdapters.tblOvertimeTableAdapter
        Me.taExtPayType = New FenlaLor.DSExtractTableAdapters.tblPayTypeTableAdapter
        Me.taExtPerson = New FenlaLor.DSExtractTableAdapters.tblPersonTableAdapter
        Me.taExtProfile = New FenlaLor.DSExtractTableAdapters.tblProfileTableAdapter
        Me.taExtShift = New FenlaLor.DSExtractTableAdapters.tblShiftTableAdapter
        Me.taExtTotals = New FenlaLor.DSExtractTableAdapters.tblTotalsTableAdapter
        Me.taExtTransactions = New FenlaLor.DSExtractTableAdapters.tblTransactionsTableAdapter
        Me.taExtSystem = New FenlaLor.DSExtractTableAdapters.tblSystemTableAdapter
        Me.taCompany = New FenlaLor.DSProfileTableAdapters.tblCompanyTableAdapter
        Me.dsOriginal = New FenlaLor.DSOriginal
        Me.taOrigDept = New FenlaLor.DSOriginalTableAdapters.tblDepartmentTableAdapter
        Me.taOrigCompany = New FenlaLor.DSOriginalTableAdapters.tblCompanyTableAdapter
        Me.taOrigHolidays = New FenlaLor.DSOriginalTableAdapters.tblHolidaysTableAdapter
        Me.taOrigLocation = New FenlaLor.DSOriginalTableAdapters.tblLocationTableAdapter
        Me.taOrigOvertime = New FenlaLor.DSOriginalTableAdapters.tblOvertimeTableAdapter
        Me.taOrigPayType = New FenlaLor.DSOriginalTableAdapters.tblPayTypeTableAdapter
        Me.taOrigPerson = New FenlaLor.DSOriginalTableAdapters.tblPersonTableAdapter
        Me.taOrigProfile = New FenlaLor.DSOriginalTableAdapters.tblProfileTableAdapter
        Me.taOrigShift = New FenlaLor.DSOriginalTableAdapters.tblShiftTableAdapter
        Me.taOrigTotals = New FenlaLor.DSOriginalTableAdapters.tblTotalsTableAdapter
        Me.taOrigTransactions = New FenlaLor.DSOriginalTableAdapters.tblTransactionsTableAdapter
        Me.taOrigSystem = New FenlaLor.DSOriginalTableAdapters.tblSystemTableAdapter
        Me.TblCompanytblProfileBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblProfileTableAdapter = New FenlaLor.DSProfileTableAdapters.tblProfileTableAdapter
        Me.TblCompanytblProfileBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelProgress = New System.Windows.Forms.Panel
        Me.pBar = New System.Windows.Forms.ProgressBar
        Me.lblpBar = New System.Windows.Forms.Label
        LblTime = New System.Windows.Forms.Label
        LblTransDate = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        lblCompanyName = New System.Windows.Forms.Label
        Me.panCancelOrBegin.SuspendLayout()
        Me.gbBegin.SuspendLayout()
        Me.GBEnd.SuspendLayout()
        CType(Me.bsCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsExtract, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsOriginal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblCompanytblProfileBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblCompanytblProfileBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelProgress.SuspendLayout()
        Me.SuspendLayout()
        '
        'LblTime
        '
        resources.ApplyResources(LblTime, "LblTime")
        LblTime.Name = "LblTime"
        '
        'LblTransDate
        '
        resources.ApplyResources(LblTransDate, "LblTransDate")
        LblTransDate.Name = "LblTransDate"
        '
        'Label2
        '
        resources.ApplyResources(Label2, "Label2")
        Label2.Name = "Label2"
        '
        'Label3
        '
        resources.ApplyResources(Label3, "Label3")
        Label3.Name = "Label3"
        '
        'lblCompanyName
        '
        resources.ApplyResources(lblCompanyName, "lblCompanyName")
        lblCompanyName.Name = "lblCompanyName"
        '
        'panCancelOrBegin
        '
        resources.ApplyResources(Me.panCancelOrBegin, "panCancelOrBegin")
        Me.panCancelOrBegin.Controls.Add(Me.btnCancel, 0, 0)
        Me.panCancelOrBegin.Controls.Add(Me.btnOK, 1, 0)
        Me.panCancelOrBegin.Name = "panCancelOrBegin"
        '
        'btnCancel
        '
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Name = "btnCancel"
        '
        'btnOK
        '
        resources.ApplyResources(Me.btnOK, "btnOK")
        Me.btnOK.CausesValidation = False
        Me.btnOK.Name = "btnOK"
        '
        'lblDOWStart
        '
        resources.ApplyResources(Me.lblDOWStart, "lblDOWStart")
        Me.lblDOWStart.Name = "lblDOWStart"
        '
        'dtpTimeStart
        '
        resources.ApplyResources(Me.dtpTimeStart, "dtpTimeStart")
        Me.dtpTimeStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTimeStart.Name = "dtpTimeStart"
        Me.dtpTimeStart.ShowUpDown = True
        Me.dtpTimeStart.Value = New Date(2007, 7, 12, 12, 0, 0, 0)
        '
        'lblDOWEnd
        '
        resources.ApplyResources(Me.lblDOWEnd, "lblDOWEnd")
        Me.lblDOWEnd.Name = "lblDOWEnd"
        '
        'dtpTimeEnd
        '
        resources.ApplyResources(Me.dtpTimeEnd, "dtpTimeEnd")
        Me.dtpTimeEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTimeEnd.Name = "dtpTimeEnd"
        Me.dtpTimeEnd.ShowUpDown = True
        Me.dtpTimeEnd.Value = New Date(2007, 7, 12, 12, 0, 0, 0)
        '
        'gbBegin
        '
        Me.gbBegin.Controls.Add(Me.lblDateStart)
        Me.gbBegin.Controls.Add(Me.btnCalendarStart)
        Me.gbBegin.Controls.Add(Me.lblDOWStart)
        Me.gbBegin.Controls.Add(Me.dtpTimeStart)
        Me.gbBegin.Controls.Add(LblTime)
        Me.gbBegin.Controls.Add(LblTransDate)
        resources.ApplyResources(Me.gbBegin, "gbBegin")
        Me.gbBegin.Name = "gbBegin"
        Me.gbBegin.TabStop = False
        '
        'lblDateStart
        '
        Me.lblDateStart.BackColor = System.Drawing.Color.White
        Me.lblDateStart.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.lblDateStart, "lblDateStart")
        Me.lblDateStart.Name = "lblDateStart"
        '
        'btnCalendarStart
        '
        Me.btnCalendarStart.Image = My.Resources.Resources.Calendar_scheduleHS
        resources.ApplyResources(Me.btnCalendarStart, "btnCalendarStart")
        Me.btnCalendarStart.Name = "btnCalendarStart"
        Me.btnCalendarStart.Tag = "0"
        Me.btnCalendarStart.UseVisualStyleBackColor = True
        '
        'GBEnd
        '
        Me.GBEnd.Controls.Add(Me.lblDateEnd)
        Me.GBEnd.Controls.Add(Me.btnCalendarEnd)
        Me.GBEnd.Controls.Add(Me.lblDOWEnd)
        Me.GBEnd.Controls.Add(Me.dtpTimeEnd)
        Me.GBEnd.Controls.Add(Label2)
        Me.GBEnd.Controls.Add(Label3)
        resources.ApplyResources(Me.GBEnd, "GBEnd")
        Me.GBEnd.Name = "GBEnd"
        Me.GBEnd.TabStop = False
        '
        'lblDateEnd
        '
        Me.lblDateEnd.BackColor = System.Drawing.Color.White
        Me.lblDateEnd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.lblDateEnd, "lblDateEnd")
        Me.lblDateEnd.Name = "lblDateEnd"
        '
        'btnCalendarEnd
        '
        Me.btnCalendarEnd.Image = My.Resources.Resources.Calendar_scheduleHS
        resources.ApplyResources(Me.btnCalendarEnd, "btnCalendarEnd")
        Me.btnCalendarEnd.Name = "btnCalendarEnd"
        Me.btnCalendarEnd.Tag = "0"
        Me.btnCalendarEnd.UseVisualStyleBackColor = True
        '
        'cboxCompany
        '
        Me.cboxCompany.DataSource = Me.bsCompany
        Me.cboxCompany.DisplayMember = "NameCompany"
        Me.cboxCompany.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxCompany.FormattingEnabled = True
        resources.ApplyResources(Me.cboxCompany, "cboxCompany")
        Me.cboxCompany.Name = "cboxCompany"
        '
        'bsCompany
        '
        Me.bsCompany.DataMember = "tblCompany"
        Me.bsCompany.DataSource = Me.dsProfile
        '
        'dsProfile
        '
        Me.dsProfile.DataSetName = "dsProfile"
        Me.dsProfile.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dsExtract
        '
        Me.dsExtract.DataSetName = "DSExtract"
        Me.dsExtract.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taExtDept
        '
        Me.taExtDept.ClearBeforeFill = True
        '
        'taExtCompany
        '
        Me.taExtCompany.ClearBeforeFill = True
        '
        'taExtHolidays
        '
        Me.taExtHolidays.ClearBeforeFill = True
        '
        'taExtLocation
        '
        Me.taExtLocation.ClearBeforeFill = True
        '
        'taExtOvertime
        '
        Me.taExtOvertime.ClearBeforeFill = True
        '
        'taExtPayType
        '
        Me.taExtPayType.ClearBeforeFill = True
        '
        'taExtPerson
        '
        Me.taExtPerson.ClearBeforeFill = True
        '
        'taExtProfile
        '
        Me.taExtProfile.ClearBeforeFill = True
        '
        'taExtShift
        '
        Me.taExtShift.ClearBeforeFill = True
        '
        'taExtTotals
        '
        Me.taExtTotals.ClearBeforeFill = True
        '
        'taExtTransactions
        '
        Me.taExtTransactions.ClearBeforeFill = True
        '
        'taExtSystem
        '
        Me.taExtSystem.ClearBeforeFill = True
        '
        'taCompany
        '
        Me.taCompany.ClearBeforeFill = True
        '
        'dsOriginal
        '
        Me.dsOriginal.DataSetName = "dsOriginal"
        Me.dsOriginal.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taOrigDept
        '
        Me.taOrigDept.ClearBeforeFill = True
        '
        'taOrigCompany
        '
        Me.taOrigCompany.ClearBeforeFill = True
        '
        'taOrigHolidays
        '
        Me.taOrigHolidays.ClearBeforeFill = True
        '
        'taOrigLocation
        '
        Me.taOrigLocation.ClearBeforeFill = True
        '
        'taOrigOvertime
        '
        Me.taOrigOvertime.ClearBeforeFill = True
        '
        'taOrigPayType
        '
        Me.taOrigPayType.ClearBeforeFill = True
        '
        'taOrigPerson
        '
        Me.taOrigPerson.ClearBeforeFill = True
        '
        'taOrigProfile
        '
        Me.taOrigProfile.ClearBeforeFill = True
        '
        'taOrigShift
        '
        Me.taOrigShift.ClearBeforeFill = True
        '
        'taOrigTotals
        '
        Me.taOrigTotals.ClearBeforeFill = True
        '
        'taOrigTransactions
        '
        Me.taOrigTransactions.ClearBeforeFill = True
        '
        'taOrigSystem
        '
        Me.taOrigSystem.ClearBeforeFill = True
        '
        'TblCompanytblProfileBindingSource
        '
        Me.TblCompanytblProfileBindingSource.DataMember = "tblCompanytblProfile"
        Me.TblCompanytblProfileBindingSource.DataSource = Me.bsCompany
        '
        'TblProfileTableAdapter
        '
        Me.TblProfileTableAdapter.ClearBeforeFill = True
        '
        'TblCompanytblProfileBindingSource1
        '
        Me.TblCompanytblProfileBindingSource1.DataMember = "tblCompanytblProfile"
        Me.TblCompanytblProfileBindingSource1.DataSource = Me.bsCompany
        '
        'PanelProgress
        '
        Me.PanelProgress.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelProgress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelProgress.Controls.Add(Me.pBar)
        Me.PanelProgress.Controls.Add(Me.lblpBar)
        resources.ApplyResources(Me.PanelProgress, "PanelProgress")
        Me.PanelProgress.Name = "PanelProgress"
        '
        'pBar
        '
        resources.ApplyResources(Me.pBar, "pBar")
        Me.pBar.Name = "pBar"
        '
        'lblpBar
        '
        resources.ApplyResources(Me.lblpBar, "lblpBar")
        Me.lblpBar.ForeColor = System.Drawing.Color.Black
        Me.lblpBar.Name = "lblpBar"
        '
        'DiaExtract
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnCancel
        Me.Controls.Add(Me.PanelProgress)
        Me.Controls.Add(lblCompanyName)
        Me.Controls.Add(Me.cboxCompany)
        Me.Controls.Add(Me.GBEnd)
        Me.Controls.Add(Me.gbBegin)
        Me.Controls.Add(Me.panCancelOrBegin)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DiaExtract"
        Me.ShowInTaskbar = False
        Me.panCancelOrBegin.ResumeLayout(False)
        Me.gbBegin.ResumeLayout(False)
        Me.gbBegin.PerformLayout()
        Me.GBEnd.ResumeLayout(False)
        Me.GBEnd.PerformLayout()
        CType(Me.bsCompany, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsProfile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsExtract, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsOriginal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblCompanytblProfileBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblCompanytblProfileBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelProgress.ResumeLayout(False)
        Me.PanelProgress.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents panCancelOrBegin As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lblDOWStart As System.Windows.Forms.Label
    Friend WithEvents dtpTimeStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDOWEnd As System.Windows.Forms.Label
    Friend WithEvents dtpTimeEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents gbBegin As System.Windows.Forms.GroupBox
    Friend WithEvents GBEnd As System.Windows.Forms.GroupBox
    Friend WithEvents dsProfile As FenlaLor.DSProfile
    Friend WithEvents bsCompany As System.Windows.Forms.BindingSource
    Friend WithEvents taCompany As FenlaLor.DSProfileTableAdapters.tblCompanyTableAdapter
    Friend WithEvents cboxCompany As System.Windows.Forms.ComboBox
    Friend WithEvents dsOriginal As FenlaLor.DSOriginal
    Friend WithEvents taOrigDept As FenlaLor.DSOriginalTableAdapters.tblDepartmentTableAdapter
    Friend WithEvents dsExtract As FenlaLor.DSExtract
    Friend WithEvents taExtDept As FenlaLor.DSExtractTableAdapters.tblDepartmentTableAdapter
    Friend WithEvents taExtCompany As FenlaLor.DSExtractTableAdapters.tblCompanyTableAdapter
    Friend WithEvents taOrigCompany As FenlaLor.DSOriginalTableAdapters.tblCompanyTableAdapter
    Friend WithEvents taOrigHolidays As FenlaLor.DSOriginalTableAdapters.tblHolidaysTableAdapter
    Friend WithEvents taOrigLocation As FenlaLor.DSOriginalTableAdapters.tblLocationTableAdapter
    Friend WithEvents taOrigOvertime As FenlaLor.DSOriginalTableAdapters.tblOvertimeTableAdapter
    Friend WithEvents taOrigPayType As FenlaLor.DSOriginalTableAdapters.tblPayTypeTableAdapter
    Friend WithEvents taOrigPerson As FenlaLor.DSOriginalTableAdapters.tblPersonTableAdapter
    Friend WithEvents taOrigProfile As FenlaLor.DSOriginalTableAdapters.tblProfileTableAdapter
    Friend WithEvents taOrigShift As FenlaLor.DSOriginalTableAdapters.tblShiftTableAdapter
    Friend WithEvents taOrigTotals As FenlaLor.DSOriginalTableAdapters.tblTotalsTableAdapter
    Friend WithEvents taOrigTransactions As FenlaLor.DSOriginalTableAdapters.tblTransactionsTableAdapter
    Friend WithEvents taExtHolidays As FenlaLor.DSExtractTableAdapters.tblHolidaysTableAdapter
    Friend WithEvents taExtLocation As FenlaLor.DSExtractTableAdapters.tblLocationTableAdapter
    Friend WithEvents taExtOvertime As FenlaLor.DSExtractTableAdapters.tblOvertimeTableAdapter
    Friend WithEvents taExtPayType As FenlaLor.DSExtractTableAdapters.tblPayTypeTableAdapter
    Friend WithEvents taExtPerson As FenlaLor.DSExtractTableAdapters.tblPersonTableAdapter
    Friend WithEvents taExtProfile As FenlaLor.DSExtractTableAdapters.tblProfileTableAdapter
    Friend WithEvents taExtShift As FenlaLor.DSExtractTableAdapters.tblShiftTableAdapter
    Friend WithEvents taExtTotals As FenlaLor.DSExtractTableAdapters.tblTotalsTableAdapter
    Friend WithEvents taExtTransactions As FenlaLor.DSExtractTableAdapters.tblTransactionsTableAdapter
    Friend WithEvents btnCalendarStart As System.Windows.Forms.Button
    Friend WithEvents btnCalendarEnd As System.Windows.Forms.Button
    Friend WithEvents lblDateStart As System.Windows.Forms.Label
    Friend WithEvents lblDateEnd As System.Windows.Forms.Label
    Friend WithEvents taExtSystem As FenlaLor.DSExtractTableAdapters.tblSystemTableAdapter
    Friend WithEvents taOrigSystem As FenlaLor.DSOriginalTableAdapters.tblSystemTableAdapter
    Friend WithEvents TblCompanytblProfileBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblProfileTableAdapter As FenlaLor.DSProfileTableAdapters.tblProfileTableAdapter
    Friend WithEvents TblCompanytblProfileBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents PanelProgress As System.Windows.Forms.Panel
    Friend WithEvents pBar As System.Windows.Forms.ProgressBar
    Friend WithEvents lblpBar As System.Windows.Forms.Label
End Class
