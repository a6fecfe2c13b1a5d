Partial Class FrmLogin
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents BtnLogin As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents TxtPassword As System.Windows.Forms.TextBox
    Friend WithEvents C As System.Windows.Forms.Label
    Friend WithEvents TxtUserName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmLogin))
        Me.BtnLogin = New System.Windows.Forms.Button()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.TxtPassword = New System.Windows.Forms.TextBox()
        Me.C = New System.Windows.Forms.Label()
        Me.TxtUserName = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'BtnLogin
        '
        Me.BtnLogin.AccessibleDescription = Nothing
        Me.BtnLogin.AccessibleName = Nothing
        resources.ApplyResources(Me.BtnLogin, "BtnLogin")
        Me.BtnLogin.BackgroundImage = Nothing
        Me.BtnLogin.Font = Nothing
        Me.BtnLogin.Name = "BtnLogin"
        '
        'BtnCancel
        '
        Me.BtnCancel.AccessibleDescription = Nothing
        Me.BtnCancel.AccessibleName = Nothing
        resources.ApplyResources(Me.BtnCancel, "BtnCancel")
        Me.BtnCancel.BackgroundImage = Nothing
        Me.BtnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCancel.Font = Nothing
        Me.BtnCancel.Name = "BtnCancel"
        '
        'TxtPassword
        '
        Me.TxtPassword.AccessibleDescription = Nothing
        Me.TxtPassword.AccessibleName = Nothing
        resources.ApplyResources(Me.TxtPassword, "TxtPassword")
        Me.TxtPassword.BackgroundImage = Nothing
        Me.TxtPassword.Font = Nothing
        Me.TxtPassword.Name = "TxtPassword"
        '
        'C
        '
        Me.C.AccessibleDescription = Nothing
        Me.C.AccessibleName = Nothing
        resources.ApplyResources(Me.C, "C")
        Me.C.Font = Nothing
        Me.C.Name = "C"
        '
        'TxtUserName
        '
        Me.TxtUserName.AccessibleDescription = Nothing
        Me.TxtUserName.AccessibleName = Nothing
        resources.ApplyResources(Me.TxtUserName, "TxtUserName")
        Me.TxtUserName.BackgroundImage = Nothing
        Me.TxtUserName.Font = Nothing
        Me.TxtUserName.Name = "TxtUserName"
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Font = Nothing
        Me.Label1.Name = "Label1"
        '
        'FrmLogin
        '
        Me.AcceptButton = Me.BtnLogin
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.BackgroundImage = Nothing
        Me.CancelButton = Me.BtnCancel
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtUserName)
        Me.Controls.Add(Me.C)
        Me.Controls.Add(Me.TxtPassword)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnLogin)
        Me.Font = Nothing
        Me.Icon = Nothing
        Me.Name = "FrmLogin"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
