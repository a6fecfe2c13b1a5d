<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddOrEditLocation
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddOrEditLocation))
        Me.btnQuitSave = New System.Windows.Forms.Button
        Me.btnQuitCancel = New System.Windows.Forms.Button
        Me.lblLocationName = New System.Windows.Forms.Label
        Me.txtLocationName = New System.Windows.Forms.TextBox
        Me.chkEnablePassword = New System.Windows.Forms.CheckBox
        Me.gBoxCloudPassword = New System.Windows.Forms.GroupBox
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.gBoxCloudPassword.SuspendLayout()
        Me.SuspendLayout()
        'btnQuitSave
        resources.ApplyResources(Me.btnQuitSave, "btnQuitSave")
        Me.btnQuitSave.Name = "btnQuitSave"
        Me.btnQuitSave.UseVisualStyleBackColor = True
        'btnQuitCancel
        Me.btnQuitCancel.CausesValidation = False
        resources.ApplyResources(Me.btnQuitCancel, "btnQuitCancel")
        Me.btnQuitCancel.Name = "btnQuitCancel"
        Me.btnQuitCancel.UseVisualStyleBackColor = True
        'lblLocationName
        resources.ApplyResources(Me.lblLocationName, "lblLocationName")
        Me.lblLocationName.Name = "lblLocationName"
        'txtLocationName
        resources.ApplyResources(Me.txtLocationName, "txtLocationName")
        Me.txtLocationName.Name = "txtLocationName"
        'chkEnablePassword
        resources.ApplyResources(Me.chkEnablePassword, "chkEnablePassword")
        Me.chkEnablePassword.Name = "chkEnablePassword"
        Me.chkEnablePassword.UseVisualStyleBackColor = True
        'gBoxCloudPassword
        Me.gBoxCloudPassword.Controls.Add(Me.txtPassword)
        Me.gBoxCloudPassword.Controls.Add(Me.chkEnablePassword)
        resources.ApplyResources(Me.gBoxCloudPassword, "gBoxCloudPassword")
        Me.gBoxCloudPassword.Name = "gBoxCloudPassword"
        Me.gBoxCloudPassword.TabStop = False
        'txtPassword
        resources.ApplyResources(Me.txtPassword, "txtPassword")
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.UseSystemPasswordChar = True
        'AddOrEditLocation
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.gBoxCloudPassword)
        Me.Controls.Add(Me.txtLocationName)
        Me.Controls.Add(Me.lblLocationName)
        Me.Controls.Add(Me.btnQuitCancel)
        Me.Controls.Add(Me.btnQuitSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "AddOrEditLocation"
        Me.gBoxCloudPassword.ResumeLayout(False)
        Me.gBoxCloudPassword.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnQuitSave As System.Windows.Forms.Button
    Friend WithEvents btnQuitCancel As System.Windows.Forms.Button
    Friend WithEvents txtLocationName As System.Windows.Forms.TextBox
    Friend WithEvents lblLocationName As System.Windows.Forms.Label
    Friend WithEvents chkEnablePassword As System.Windows.Forms.CheckBox
    Friend WithEvents gBoxCloudPassword As System.Windows.Forms.GroupBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
End Class
