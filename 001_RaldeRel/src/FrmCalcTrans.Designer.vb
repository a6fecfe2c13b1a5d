<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCalcTrans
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
    Friend WithEvents lblOverallProg As System.Windows.Forms.Label
    Friend WithEvents progbarOverall As System.Windows.Forms.ProgressBar
    Friend WithEvents lblCalcProg As System.Windows.Forms.Label
    Friend WithEvents progbarAllCalc As System.Windows.Forms.ProgressBar

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblOverallProg = New System.Windows.Forms.Label
        Me.progbarOverall = New System.Windows.Forms.ProgressBar
        Me.lblCalcProg = New System.Windows.Forms.Label
        Me.progbarAllCalc = New System.Windows.Forms.ProgressBar
        Me.DsExtract = New RaldeRel.dsExtract
        Me.taPastTrans = New RaldeRel.dsExtractTableAdapters.tblTransactionsTableAdapter
        Me.DsProfile = New RaldeRel.dsProfile
        Me.taPProfile = New RaldeRel.dsProfileTableAdapters.tblProfileTableAdapter
        Me.TPDataSet = New RaldeRel.TPDataSet
        Me.taTransCompany = New RaldeRel.TPDataSetTableAdapters.tblCompanyTableAdapter
        Me.taTransHolidays = New RaldeRel.TPDataSetTableAdapters.tblHolidaysTableAdapter
        Me.taTransOvertime = New RaldeRel.TPDataSetTableAdapters.tblOvertimeTableAdapter
        Me.taTransPayType = New RaldeRel.TPDataSetTableAdapters.tblPayTypeTableAdapter
        Me.taTransProfile = New RaldeRel.TPDataSetTableAdapters.tblProfileTableAdapter
        Me.taTransShift = New RaldeRel.TPDataSetTableAdapters.tblShiftTableAdapter
        Me.taTransTrans = New RaldeRel.TPDataSetTableAdapters.tblTransactionsTableAdapter
        Me.taTotals = New RaldeRel.TPDataSetTableAdapters.tblTotalsTableAdapter
        CType(Me.DsExtract, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblOverallProg
        '
        Me.lblOverallProg.AutoSize = True
        Me.lblOverallProg.Location = New System.Drawing.Point(21, 76)
        Me.lblOverallProg.Name = "lblOverallProg"
        Me.lblOverallProg.Size = New System.Drawing.Size(74, 16)
        Me.lblOverallProg.TabIndex = 7
        Me.lblOverallProg.Text = "Processing..."
        '
        'progbarOverall
        '
        Me.progbarOverall.Location = New System.Drawing.Point(33, 95)
        Me.progbarOverall.Name = "progbarOverall"
        Me.progbarOverall.Size = New System.Drawing.Size(262, 10)
        Me.progbarOverall.TabIndex = 6
        '
        'lblCalcProg
        '
        Me.lblCalcProg.AutoSize = True
        Me.lblCalcProg.Location = New System.Drawing.Point(21, 30)
        Me.lblCalcProg.Name = "lblCalcProg"
        Me.lblCalcProg.Size = New System.Drawing.Size(74, 16)
        Me.lblCalcProg.TabIndex = 5
        Me.lblCalcProg.Text = "Processing..."
        '
        'progbarAllCalc
        '
        Me.progbarAllCalc.Location = New System.Drawing.Point(33, 49)
        Me.progbarAllCalc.MarqueeAnimationSpeed = 500
        Me.progbarAllCalc.Name = "progbarAllCalc"
        Me.progbarAllCalc.Size = New System.Drawing.Size(262, 10)
        Me.progbarAllCalc.TabIndex = 4
        '
        'DsExtract
        '
        Me.DsExtract.DataSetName = "dsExtract"
        Me.DsExtract.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taPastTrans
        '
        Me.taPastTrans.ClearBeforeFill = True
        '
        'DsProfile
        '
        Me.DsProfile.DataSetName = "dsProfile"
        Me.DsProfile.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taPProfile
        '
        Me.taPProfile.ClearBeforeFill = True
        '
        'TPDataSet
        '
        Me.TPDataSet.DataSetName = "TPDataSet"
        Me.TPDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taTransCompany
        '
        Me.taTransCompany.ClearBeforeFill = True
        '
        'taTransHolidays
        '
        Me.taTransHolidays.ClearBeforeFill = True
        '
        'taTransOvertime
        '
        Me.taTransOvertime.ClearBeforeFill = True
        '
        'taTransPayType
        '
        Me.taTransPayType.ClearBeforeFill = True
        '
        'taTransProfile
        '
        Me.taTransProfile.ClearBeforeFill = True
        '
        'taTransShift
        '
        Me.taTransShift.ClearBeforeFill = True
        '
        'taTransTrans
        '
        Me.taTransTrans.ClearBeforeFill = True
        '
        'taTotals
        '
        Me.taTotals.ClearBeforeFill = True
        '
        'FrmCalcTrans
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(329, 146)
        Me.Controls.Add(Me.lblOverallProg)
        Me.Controls.Add(Me.progbarOverall)
        Me.Controls.Add(Me.lblCalcProg)
        Me.Controls.Add(Me.progbarAllCalc)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FrmCalcTrans"
        Me.Text = "Calculate Transactions"
        CType(Me.DsExtract, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsProfile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TPDataSet As RaldeRel.TPDataSet
    Friend WithEvents taTransCompany As RaldeRel.TPDataSetTableAdapters.tblCompanyTableAdapter
    Friend WithEvents taTransHolidays As RaldeRel.TPDataSetTableAdapters.tblHolidaysTableAdapter
    Friend WithEvents taTransOvertime As RaldeRel.TPDataSetTableAdapters.tblOvertimeTableAdapter
    Friend WithEvents taTransPayType As RaldeRel.TPDataSetTableAdapters.tblPayTypeTableAdapter
    Friend WithEvents taTransProfile As RaldeRel.TPDataSetTableAdapters.tblProfileTableAdapter
    Friend WithEvents taTransShift As RaldeRel.TPDataSetTableAdapters.tblShiftTableAdapter
    Friend WithEvents taTransTrans As RaldeRel.TPDataSetTableAdapters.tblTransactionsTableAdapter
    Friend WithEvents DsProfile As RaldeRel.dsProfile
    Friend WithEvents taPProfile As RaldeRel.dsProfileTableAdapters.tblProfileTableAdapter
    Friend WithEvents DsExtract As RaldeRel.dsExtract
    Friend WithEvents taPastTrans As RaldeRel.dsExtractTableAdapters.tblTransactionsTableAdapter
    Friend WithEvents taTotals As RaldeRel.TPDataSetTableAdapters.tblTotalsTableAdapter
End Class
