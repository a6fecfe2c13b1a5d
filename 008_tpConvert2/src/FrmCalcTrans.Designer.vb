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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblOverallProg = New System.Windows.Forms.Label()
        Me.progbarOverall = New System.Windows.Forms.ProgressBar()
        Me.lblCalcProg = New System.Windows.Forms.Label()
        Me.progbarAllCalc = New System.Windows.Forms.ProgressBar()
        Me.tmrProgress = New System.Windows.Forms.Timer(Me.components)
        Me.DsTransTotals = New tpConvert2.dsTransTotals()
        Me.taTransProfile = New tpConvert2.dsTransTotalsTableAdapters.tblProfileTableAdapter()
        Me.taTransTrans = New tpConvert2.dsTransTotalsTableAdapters.tblTransactionsTableAdapter()
        Me.taTransOvertime = New tpConvert2.dsTransTotalsTableAdapters.tblOvertimeTableAdapter()
        Me.taTransShift = New tpConvert2.dsTransTotalsTableAdapters.tblShiftTableAdapter()
        Me.taTransPayType = New tpConvert2.dsTransTotalsTableAdapters.tblPayTypeTableAdapter()
        Me.taTransCompany = New tpConvert2.dsTransTotalsTableAdapters.tblCompanyTableAdapter()
        Me.taTransHolidays = New tpConvert2.dsTransTotalsTableAdapters.tblHolidaysTableAdapter()
        Me.DsExtract = New tpConvert2.dsExtract()
        Me.taPastTrans = New tpConvert2.dsExtractTableAdapters.tblTransactionsTableAdapter()
        Me.taTotals = New tpConvert2.dsTransTotalsTableAdapters.tblTotalsTableAdapter()
        Me.DsProfile = New tpConvert2.dsProfile()
        Me.taPProfile = New tpConvert2.dsProfileTableAdapters.tblProfileTableAdapter()
        CType(Me.DsTransTotals, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsExtract, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblOverallProg
        '
        Me.lblOverallProg.AutoSize = True
        Me.lblOverallProg.Location = New System.Drawing.Point(36, 78)
        Me.lblOverallProg.Name = "lblOverallProg"
        Me.lblOverallProg.Size = New System.Drawing.Size(74, 16)
        Me.lblOverallProg.TabIndex = 7
        Me.lblOverallProg.Text = "Processing..."
        '
        'progbarOverall
        '
        Me.progbarOverall.Location = New System.Drawing.Point(40, 95)
        Me.progbarOverall.Name = "progbarOverall"
        Me.progbarOverall.Size = New System.Drawing.Size(262, 10)
        Me.progbarOverall.TabIndex = 6
        '
        'lblCalcProg
        '
        Me.lblCalcProg.AutoSize = True
        Me.lblCalcProg.Location = New System.Drawing.Point(36, 32)
        Me.lblCalcProg.Name = "lblCalcProg"
        Me.lblCalcProg.Size = New System.Drawing.Size(74, 16)
        Me.lblCalcProg.TabIndex = 5
        Me.lblCalcProg.Text = "Processing..."
        '
        'progbarAllCalc
        '
        Me.progbarAllCalc.Location = New System.Drawing.Point(40, 49)
        Me.progbarAllCalc.MarqueeAnimationSpeed = 500
        Me.progbarAllCalc.Name = "progbarAllCalc"
        Me.progbarAllCalc.Size = New System.Drawing.Size(262, 10)
        Me.progbarAllCalc.TabIndex = 4
        '
        'DsTransTotals
        '
        Me.DsTransTotals.DataSetName = "dsTransTotals"
        Me.DsTransTotals.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taTransProfile
        '
        Me.taTransProfile.ClearBeforeFill = True
        '
        'taTransTrans
        '
        Me.taTransTrans.ClearBeforeFill = True
        '
        'taTransOvertime
        '
        Me.taTransOvertime.ClearBeforeFill = True
        '
        'taTransShift
        '
        Me.taTransShift.ClearBeforeFill = True
        '
        'taTransPayType
        '
        Me.taTransPayType.ClearBeforeFill = True
        '
        'taTransCompany
        '
        Me.taTransCompany.ClearBeforeFill = True
        '
        'taTransHolidays
        '
        Me.taTransHolidays.ClearBeforeFill = True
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
        'taTotals
        '
        Me.taTotals.ClearBeforeFill = True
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
        'FrmCalcTrans
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(361, 151)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblOverallProg)
        Me.Controls.Add(Me.progbarOverall)
        Me.Controls.Add(Me.lblCalcProg)
        Me.Controls.Add(Me.progbarAllCalc)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FrmCalcTrans"
        Me.Text = "Calculate Transactions"
        CType(Me.DsTransTotals, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsExtract, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsProfile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblOverallProg As System.Windows.Forms.Label
    Friend WithEvents progbarOverall As System.Windows.Forms.ProgressBar
    Friend WithEvents lblCalcProg As System.Windows.Forms.Label
    Friend WithEvents progbarAllCalc As System.Windows.Forms.ProgressBar
    Friend WithEvents tmrProgress As System.Windows.Forms.Timer
    Friend WithEvents DsTransTotals As tpConvert2.dsTransTotals
    Friend WithEvents taTransProfile As tpConvert2.dsTransTotalsTableAdapters.tblProfileTableAdapter
    Friend WithEvents taTransTrans As tpConvert2.dsTransTotalsTableAdapters.tblTransactionsTableAdapter
    Friend WithEvents taTransOvertime As tpConvert2.dsTransTotalsTableAdapters.tblOvertimeTableAdapter
    Friend WithEvents taTransShift As tpConvert2.dsTransTotalsTableAdapters.tblShiftTableAdapter
    Friend WithEvents taTransPayType As tpConvert2.dsTransTotalsTableAdapters.tblPayTypeTableAdapter
    Friend WithEvents taTransCompany As tpConvert2.dsTransTotalsTableAdapters.tblCompanyTableAdapter
    Friend WithEvents taTransHolidays As tpConvert2.dsTransTotalsTableAdapters.tblHolidaysTableAdapter
    Friend WithEvents DsExtract As tpConvert2.dsExtract
    Friend WithEvents taPastTrans As tpConvert2.dsExtractTableAdapters.tblTransactionsTableAdapter
    Friend WithEvents taTotals As tpConvert2.dsTransTotalsTableAdapters.tblTotalsTableAdapter
    Friend WithEvents DsProfile As tpConvert2.dsProfile
    Friend WithEvents taPProfile As tpConvert2.dsProfileTableAdapters.tblProfileTableAdapter
End Class
