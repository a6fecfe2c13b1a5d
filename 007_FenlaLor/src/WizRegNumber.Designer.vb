<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WizRegNumber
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WizRegNumber))
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.lblEvaluation = New System.Windows.Forms.Label()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.txtSN4 = New System.Windows.Forms.TextBox()
        Me.txtSN3 = New System.Windows.Forms.TextBox()
        Me.txtSN2 = New System.Windows.Forms.TextBox()
        Me.txtSN1 = New System.Windows.Forms.TextBox()
        Me.btnEvaluation = New System.Windows.Forms.Button()
        Me.DSTransaction = New FenlaLor.DSTransaction()
        Me.taSystem = New FenlaLor.DSTransactionTableAdapters.tblSystemTableAdapter()
        Me.lblShortcut = New System.Windows.Forms.Label()
        Me.lblInValid = New System.Windows.Forms.Label()
        Me.lblValid = New System.Windows.Forms.Label()
        CType(Me.DSTransaction, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOK
        '
        resources.ApplyResources(Me.btnOK, "btnOK")
        Me.btnOK.Name = "btnOK"
        '
        'btnCancel
        '
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Name = "btnCancel"
        '
        'lblEvaluation
        '
        resources.ApplyResources(Me.lblEvaluation, "lblEvaluation")
        Me.lblEvaluation.ForeColor = System.Drawing.Color.DarkRed
        Me.lblEvaluation.Name = "lblEvaluation"
        '
        'lblMessage
        '
        resources.ApplyResources(Me.lblMessage, "lblMessage")
        Me.lblMessage.ForeColor = System.Drawing.Color.Black
        Me.lblMessage.Name = "lblMessage"
        '
        'txtSN4
        '
        Me.txtSN4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.txtSN4, "txtSN4")
        Me.txtSN4.Name = "txtSN4"
        '
        'txtSN3
        '
        Me.txtSN3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.txtSN3, "txtSN3")
        Me.txtSN3.Name = "txtSN3"
        '
        'txtSN2
        '
        Me.txtSN2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.txtSN2, "txtSN2")
        Me.txtSN2.Name = "txtSN2"
        '
        'txtSN1
        '
        Me.txtSN1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.txtSN1, "txtSN1")
        Me.txtSN1.Name = "txtSN1"
        '
        'btnEvaluation
        '
        Me.btnEvaluation.DialogResult = System.Windows.Forms.DialogResult.Retry
        resources.ApplyResources(Me.btnEvaluation, "btnEvaluation")
        Me.btnEvaluation.Name = "btnEvaluation"
        Me.btnEvaluation.UseVisualStyleBackColor = True
        '
        'DSTransaction
        '
        Me.DSTransaction.DataSetName = "DSTransaction"
        Me.DSTransaction.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taSystem
        '
        Me.taSystem.ClearBeforeFill = True
        '
        'lblShortcut
        '
        resources.ApplyResources(Me.lblShortcut, "lblShortcut")
        Me.lblShortcut.Name = "lblShortcut"
        '
        'lblInValid
        '
        resources.ApplyResources(Me.lblInValid, "lblInValid")
        Me.lblInValid.ForeColor = System.Drawing.Color.DarkRed
        Me.lblInValid.Name = "lblInValid"
        '
        'lblValid
        '
        resources.ApplyResources(Me.lblValid, "lblValid")
        Me.lblValid.ForeColor = System.Drawing.Color.Green
        Me.lblValid.Name = "lblValid"
        '
        'WizRegNumber
        '
        Me.AcceptButton = Me.btnOK
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnCancel
        Me.Controls.Add(Me.lblInValid)
        Me.Controls.Add(Me.lblValid)
        Me.Controls.Add(Me.lblShortcut)
        Me.Controls.Add(Me.btnEvaluation)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblEvaluation)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.txtSN4)
        Me.Controls.Add(Me.txtSN3)
        Me.Controls.Add(Me.txtSN2)
        Me.Controls.Add(Me.txtSN1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "WizRegNumber"
        Me.ShowInTaskbar = False
        CType(Me.DSTransaction, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lblEvaluation As System.Windows.Forms.Label
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents txtSN4 As System.Windows.Forms.TextBox
    Friend WithEvents txtSN3 As System.Windows.Forms.TextBox
    Friend WithEvents txtSN2 As System.Windows.Forms.TextBox
    Friend WithEvents txtSN1 As System.Windows.Forms.TextBox
    Friend WithEvents btnEvaluation As System.Windows.Forms.Button
    Friend WithEvents DSTransaction As FenlaLor.DSTransaction
    Friend WithEvents taSystem As FenlaLor.DSTransactionTableAdapters.tblSystemTableAdapter
    Friend WithEvents lblShortcut As System.Windows.Forms.Label
    Friend WithEvents lblInValid As System.Windows.Forms.Label
    Friend WithEvents lblValid As System.Windows.Forms.Label

End Class
