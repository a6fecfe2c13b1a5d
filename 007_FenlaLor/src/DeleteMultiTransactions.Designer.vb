<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DeleteMultiTransactions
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DeleteMultiTransactions))
        Me.btnNoToAll = New System.Windows.Forms.Button
        Me.btnNo = New System.Windows.Forms.Button
        Me.lblHeading = New System.Windows.Forms.Label
        Me.lblTransInQuestion = New System.Windows.Forms.Label
        Me.btnYesToAll = New System.Windows.Forms.Button
        Me.btnYes = New System.Windows.Forms.Button
        Me.lblOverallProg = New System.Windows.Forms.Label
        Me.progbarOverall = New System.Windows.Forms.ProgressBar
        Me.lblStatus = New System.Windows.Forms.Label
        Me.dsTransaction = New FenlaLor.DSTransaction
        Me.taTblTransactions = New FenlaLor.DSTransactionTableAdapters.tblTransactions1TableAdapter
        Me.taTblProfile = New FenlaLor.DSTransactionTableAdapters.tblProfileTableAdapter
        Me.taTransactions1 = New FenlaLor.DSTransactionTableAdapters.tblTransactions1TableAdapter
        Me.lblTimePay = New System.Windows.Forms.Label
        CType(Me.dsTransaction, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnNoToAll
        '
        Me.btnNoToAll.CausesValidation = False
        resources.ApplyResources(Me.btnNoToAll, "btnNoToAll")
        Me.btnNoToAll.Name = "btnNoToAll"
        Me.btnNoToAll.UseVisualStyleBackColor = True
        '
        'btnNo
        '
        resources.ApplyResources(Me.btnNo, "btnNo")
        Me.btnNo.Name = "btnNo"
        Me.btnNo.UseVisualStyleBackColor = True
        '
        'lblHeading
        '
        resources.ApplyResources(Me.lblHeading, "lblHeading")
        Me.lblHeading.Name = "lblHeading"
        '
        'lblTransInQuestion
        '
        resources.ApplyResources(Me.lblTransInQuestion, "lblTransInQuestion")
        Me.lblTransInQuestion.Name = "lblTransInQuestion"
        '
        'btnYesToAll
        '
        Me.btnYesToAll.CausesValidation = False
        resources.ApplyResources(Me.btnYesToAll, "btnYesToAll")
        Me.btnYesToAll.Name = "btnYesToAll"
        Me.btnYesToAll.UseVisualStyleBackColor = True
        '
        'btnYes
        '
        resources.ApplyResources(Me.btnYes, "btnYes")
        Me.btnYes.Name = "btnYes"
        Me.btnYes.UseVisualStyleBackColor = True
        '
        'lblOverallProg
        '
        resources.ApplyResources(Me.lblOverallProg, "lblOverallProg")
        Me.lblOverallProg.Name = "lblOverallProg"
        '
        'progbarOverall
        '
        resources.ApplyResources(Me.progbarOverall, "progbarOverall")
        Me.progbarOverall.Name = "progbarOverall"
        '
        'lblStatus
        '
        resources.ApplyResources(Me.lblStatus, "lblStatus")
        Me.lblStatus.ForeColor = System.Drawing.Color.DarkRed
        Me.lblStatus.Name = "lblStatus"
        '
        'dsTransaction
        '
        Me.dsTransaction.DataSetName = "DSTransaction"
        Me.dsTransaction.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taTblTransactions
        '
        Me.taTblTransactions.ClearBeforeFill = True
        '
        'taTblProfile
        '
        Me.taTblProfile.ClearBeforeFill = True
        '
        'taTransactions1
        '
        Me.taTransactions1.ClearBeforeFill = True
        '
        'lblTimePay
        '
        resources.ApplyResources(Me.lblTimePay, "lblTimePay")
        Me.lblTimePay.ForeColor = System.Drawing.Color.Black
        Me.lblTimePay.Name = "lblTimePay"
        '
        'DeleteMultiTransactions
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblTimePay)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.lblOverallProg)
        Me.Controls.Add(Me.progbarOverall)
        Me.Controls.Add(Me.btnYes)
        Me.Controls.Add(Me.btnYesToAll)
        Me.Controls.Add(Me.lblTransInQuestion)
        Me.Controls.Add(Me.btnNo)
        Me.Controls.Add(Me.lblHeading)
        Me.Controls.Add(Me.btnNoToAll)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "DeleteMultiTransactions"
        CType(Me.dsTransaction, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNoToAll As System.Windows.Forms.Button
    Friend WithEvents btnNo As System.Windows.Forms.Button
    Friend WithEvents dsTransaction As FenlaLor.DSTransaction
    Friend WithEvents taTblTransactions As FenlaLor.DSTransactionTableAdapters.tblTransactions1TableAdapter
    Friend WithEvents lblHeading As System.Windows.Forms.Label
    Friend WithEvents lblTransInQuestion As System.Windows.Forms.Label
    Friend WithEvents btnYesToAll As System.Windows.Forms.Button
    Friend WithEvents btnYes As System.Windows.Forms.Button
    Friend WithEvents taTblProfile As FenlaLor.DSTransactionTableAdapters.tblProfileTableAdapter
    Friend WithEvents lblOverallProg As System.Windows.Forms.Label
    Friend WithEvents progbarOverall As System.Windows.Forms.ProgressBar
    Friend WithEvents taTransactions1 As FenlaLor.DSTransactionTableAdapters.tblTransactions1TableAdapter
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents lblTimePay As System.Windows.Forms.Label
End Class
