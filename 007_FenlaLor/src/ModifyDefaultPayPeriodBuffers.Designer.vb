<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ModifyDefaultPayPeriodBuffers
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ModifyDefaultPayPeriodBuffers))
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.numUDInBuffer = New System.Windows.Forms.NumericUpDown
        Me.numUDOutBuffer = New System.Windows.Forms.NumericUpDown
        Me.InBuffer = New System.Windows.Forms.Label
        Me.OutBuffer = New System.Windows.Forms.Label
        Me.dsTransaction = New FenlaLor.DSTransaction
        Me.taTblSystem = New FenlaLor.DSTransactionTableAdapters.tblSystemTableAdapter
        CType(Me.numUDInBuffer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUDOutBuffer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsTransaction, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.btnOK.Name = "btnOK"
        '
        'numUDInBuffer
        '
        resources.ApplyResources(Me.numUDInBuffer, "numUDInBuffer")
        Me.numUDInBuffer.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.numUDInBuffer.Name = "numUDInBuffer"
        '
        'numUDOutBuffer
        '
        resources.ApplyResources(Me.numUDOutBuffer, "numUDOutBuffer")
        Me.numUDOutBuffer.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.numUDOutBuffer.Name = "numUDOutBuffer"
        '
        'InBuffer
        '
        resources.ApplyResources(Me.InBuffer, "InBuffer")
        Me.InBuffer.Name = "InBuffer"
        '
        'OutBuffer
        '
        resources.ApplyResources(Me.OutBuffer, "OutBuffer")
        Me.OutBuffer.Name = "OutBuffer"
        '
        'dsTransaction
        '
        Me.dsTransaction.DataSetName = "DSTransaction"
        Me.dsTransaction.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taTblSystem
        '
        Me.taTblSystem.ClearBeforeFill = True
        '
        'ModifyDefaultPayPeriodBuffers
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.OutBuffer)
        Me.Controls.Add(Me.InBuffer)
        Me.Controls.Add(Me.numUDOutBuffer)
        Me.Controls.Add(Me.numUDInBuffer)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "ModifyDefaultPayPeriodBuffers"
        CType(Me.numUDInBuffer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUDOutBuffer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsTransaction, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents numUDInBuffer As System.Windows.Forms.NumericUpDown
    Friend WithEvents numUDOutBuffer As System.Windows.Forms.NumericUpDown
    Friend WithEvents InBuffer As System.Windows.Forms.Label
    Friend WithEvents OutBuffer As System.Windows.Forms.Label
    Friend WithEvents dsTransaction As FenlaLor.DSTransaction
    Friend WithEvents taTblSystem As FenlaLor.DSTransactionTableAdapters.tblSystemTableAdapter
End Class
