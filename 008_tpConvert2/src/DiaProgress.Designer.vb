<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiaProgress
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
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.PG1 = New System.Windows.Forms.ProgressBar()
        Me.TmrConversion = New System.Windows.Forms.Timer(Me.components)
        Me.LblOverallProgress = New System.Windows.Forms.Label()
        Me.LblProgress = New System.Windows.Forms.Label()
        Me.PG2 = New System.Windows.Forms.ProgressBar()
        Me.DsTPDataSet = New tpConvert2.dsTPDataSet()
        Me.taDept = New tpConvert2.dsTPDataSetTableAdapters.tblDepartmentTableAdapter()
        Me.taHolidays = New tpConvert2.dsTPDataSetTableAdapters.tblHolidaysTableAdapter()
        Me.taShift = New tpConvert2.dsTPDataSetTableAdapters.tblShiftTableAdapter()
        Me.taPayType = New tpConvert2.dsTPDataSetTableAdapters.tblPayTypeTableAdapter()
        Me.taPerson = New tpConvert2.dsTPDataSetTableAdapters.tblPersonTableAdapter()
        Me.taProfile = New tpConvert2.dsTPDataSetTableAdapters.tblProfileTableAdapter()
        Me.taCompany = New tpConvert2.dsTPDataSetTableAdapters.tblCompanyTableAdapter()
        Me.taTransactions = New tpConvert2.dsTPDataSetTableAdapters.tblTransactionsTableAdapter()
        Me.taLocation = New tpConvert2.dsTPDataSetTableAdapters.tblLocationTableAdapter()
        Me.taOT = New tpConvert2.dsTPDataSetTableAdapters.tblOvertimeTableAdapter()
        Me.TableAdapterManager = New tpConvert2.dsTPDataSetTableAdapters.TableAdapterManager()
        Me.taSystem = New tpConvert2.dsTPDataSetTableAdapters.tblSystemTableAdapter()
        Me.DsCurrent = New tpConvert2.dsCurrent()
        Me.taCurCompany = New tpConvert2.dsCurrentTableAdapters.tblCompanyTableAdapter()
        Me.TableAdapterManager1 = New tpConvert2.dsCurrentTableAdapters.TableAdapterManager()
        Me.taCurDept = New tpConvert2.dsCurrentTableAdapters.tblDepartmentTableAdapter()
        Me.taCurHolidays = New tpConvert2.dsCurrentTableAdapters.tblHolidaysTableAdapter()
        Me.taCurOT = New tpConvert2.dsCurrentTableAdapters.tblOvertimeTableAdapter()
        Me.taCurPayType = New tpConvert2.dsCurrentTableAdapters.tblPayTypeTableAdapter()
        Me.taCurProfile = New tpConvert2.dsCurrentTableAdapters.tblProfileTableAdapter()
        Me.taCurShift = New tpConvert2.dsCurrentTableAdapters.tblShiftTableAdapter()
        CType(Me.DsTPDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(112, 111)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'PG1
        '
        Me.PG1.Location = New System.Drawing.Point(34, 34)
        Me.PG1.Name = "PG1"
        Me.PG1.Size = New System.Drawing.Size(212, 10)
        Me.PG1.TabIndex = 1
        '
        'TmrConversion
        '
        Me.TmrConversion.Interval = 1000
        '
        'LblOverallProgress
        '
        Me.LblOverallProgress.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblOverallProgress.Location = New System.Drawing.Point(31, 16)
        Me.LblOverallProgress.Name = "LblOverallProgress"
        Me.LblOverallProgress.Size = New System.Drawing.Size(215, 15)
        Me.LblOverallProgress.TabIndex = 3
        '
        'LblProgress
        '
        Me.LblProgress.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblProgress.Location = New System.Drawing.Point(31, 58)
        Me.LblProgress.Name = "LblProgress"
        Me.LblProgress.Size = New System.Drawing.Size(215, 15)
        Me.LblProgress.TabIndex = 5
        '
        'PG2
        '
        Me.PG2.Location = New System.Drawing.Point(34, 76)
        Me.PG2.Name = "PG2"
        Me.PG2.Size = New System.Drawing.Size(212, 10)
        Me.PG2.TabIndex = 4
        '
        'DsTPDataSet
        '
        Me.DsTPDataSet.DataSetName = "dsTPDataSet"
        Me.DsTPDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taDept
        '
        Me.taDept.ClearBeforeFill = True
        '
        'taHolidays
        '
        Me.taHolidays.ClearBeforeFill = True
        '
        'taShift
        '
        Me.taShift.ClearBeforeFill = True
        '
        'taPayType
        '
        Me.taPayType.ClearBeforeFill = True
        '
        'taPerson
        '
        Me.taPerson.ClearBeforeFill = True
        '
        'taProfile
        '
        Me.taProfile.ClearBeforeFill = True
        '
        'taCompany
        '
        Me.taCompany.ClearBeforeFill = True
        '
        'taTransactions
        '
        Me.taTransactions.ClearBeforeFill = True
        '
        'taLocation
        '
        Me.taLocation.ClearBeforeFill = True
        '
        'taOT
        '
        Me.taOT.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tblCompanyTableAdapter = Me.taCompany
        Me.TableAdapterManager.tblDepartmentTableAdapter = Me.taDept
        Me.TableAdapterManager.tblHolidaysTableAdapter = Me.taHolidays
        Me.TableAdapterManager.tblLocationTableAdapter = Me.taLocation
        Me.TableAdapterManager.tblOvertimeTableAdapter = Nothing
        Me.TableAdapterManager.tblPayTypeTableAdapter = Me.taPayType
        Me.TableAdapterManager.tblPersonTableAdapter = Me.taPerson
        Me.TableAdapterManager.tblProfileTableAdapter = Me.taProfile
        Me.TableAdapterManager.tblShiftTableAdapter = Me.taShift
        Me.TableAdapterManager.tblSystemTableAdapter = Nothing
        Me.TableAdapterManager.tblTransactionsTableAdapter = Me.taTransactions
        Me.TableAdapterManager.UpdateOrder = tpConvert2.dsTPDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'taSystem
        '
        Me.taSystem.ClearBeforeFill = True
        '
        'DsCurrent
        '
        Me.DsCurrent.DataSetName = "dsCurrent"
        Me.DsCurrent.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taCurCompany
        '
        Me.taCurCompany.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.tblCompanyTableAdapter = Me.taCurCompany
        Me.TableAdapterManager1.tblDepartmentTableAdapter = Me.taCurDept
        Me.TableAdapterManager1.tblHolidaysTableAdapter = Me.taCurHolidays
        Me.TableAdapterManager1.tblLocationTableAdapter = Nothing
        Me.TableAdapterManager1.tblOvertimeTableAdapter = Me.taCurOT
        Me.TableAdapterManager1.tblPayTypeTableAdapter = Me.taCurPayType
        Me.TableAdapterManager1.tblPersonTableAdapter = Nothing
        Me.TableAdapterManager1.tblProfileTableAdapter = Me.taCurProfile
        Me.TableAdapterManager1.tblShiftTableAdapter = Me.taCurShift
        Me.TableAdapterManager1.tblSystemTableAdapter = Nothing
        Me.TableAdapterManager1.tblTransactionsTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = tpConvert2.dsCurrentTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'taCurDept
        '
        Me.taCurDept.ClearBeforeFill = True
        '
        'taCurHolidays
        '
        Me.taCurHolidays.ClearBeforeFill = True
        '
        'taCurOT
        '
        Me.taCurOT.ClearBeforeFill = True
        '
        'taCurPayType
        '
        Me.taCurPayType.ClearBeforeFill = True
        '
        'taCurProfile
        '
        Me.taCurProfile.ClearBeforeFill = True
        '
        'taCurShift
        '
        Me.taCurShift.ClearBeforeFill = True
        '
        'DiaProgress
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 154)
        Me.Controls.Add(Me.LblProgress)
        Me.Controls.Add(Me.PG2)
        Me.Controls.Add(Me.LblOverallProgress)
        Me.Controls.Add(Me.PG1)
        Me.Controls.Add(Me.OK_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DiaProgress"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Conversion Progress"
        CType(Me.DsTPDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCurrent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents DsTPDataSet As tpConvert2.dsTPDataSet
    Friend WithEvents taDept As tpConvert2.dsTPDataSetTableAdapters.tblDepartmentTableAdapter
    Public WithEvents PG1 As System.Windows.Forms.ProgressBar
    Friend WithEvents taHolidays As tpConvert2.dsTPDataSetTableAdapters.tblHolidaysTableAdapter
    Friend WithEvents taShift As tpConvert2.dsTPDataSetTableAdapters.tblShiftTableAdapter
    Friend WithEvents taPayType As tpConvert2.dsTPDataSetTableAdapters.tblPayTypeTableAdapter
    Friend WithEvents taPerson As tpConvert2.dsTPDataSetTableAdapters.tblPersonTableAdapter
    Friend WithEvents taProfile As tpConvert2.dsTPDataSetTableAdapters.tblProfileTableAdapter
    Friend WithEvents taCompany As tpConvert2.dsTPDataSetTableAdapters.tblCompanyTableAdapter
    Friend WithEvents taTransactions As tpConvert2.dsTPDataSetTableAdapters.tblTransactionsTableAdapter
    Friend WithEvents TmrConversion As System.Windows.Forms.Timer
    Friend WithEvents LblOverallProgress As System.Windows.Forms.Label
    Friend WithEvents LblProgress As System.Windows.Forms.Label
    Public WithEvents PG2 As System.Windows.Forms.ProgressBar
    Friend WithEvents taLocation As tpConvert2.dsTPDataSetTableAdapters.tblLocationTableAdapter
    Friend WithEvents taOT As tpConvert2.dsTPDataSetTableAdapters.tblOvertimeTableAdapter
    Friend WithEvents TableAdapterManager As tpConvert2.dsTPDataSetTableAdapters.TableAdapterManager
    Friend WithEvents taSystem As tpConvert2.dsTPDataSetTableAdapters.tblSystemTableAdapter
    Friend WithEvents DsCurrent As tpConvert2.dsCurrent
    Friend WithEvents taCurCompany As tpConvert2.dsCurrentTableAdapters.tblCompanyTableAdapter
    Friend WithEvents TableAdapterManager1 As tpConvert2.dsCurrentTableAdapters.TableAdapterManager
    Friend WithEvents taCurDept As tpConvert2.dsCurrentTableAdapters.tblDepartmentTableAdapter
    Friend WithEvents taCurHolidays As tpConvert2.dsCurrentTableAdapters.tblHolidaysTableAdapter
    Friend WithEvents taCurOT As tpConvert2.dsCurrentTableAdapters.tblOvertimeTableAdapter
    Friend WithEvents taCurPayType As tpConvert2.dsCurrentTableAdapters.tblPayTypeTableAdapter
    Friend WithEvents taCurProfile As tpConvert2.dsCurrentTableAdapters.tblProfileTableAdapter
    Friend WithEvents taCurShift As tpConvert2.dsCurrentTableAdapters.tblShiftTableAdapter

End Class
