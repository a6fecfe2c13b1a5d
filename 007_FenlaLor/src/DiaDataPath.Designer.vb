<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiaDataPath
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DiaDataPath))
        Me.tlpOQ_QuitButtons = New System.Windows.Forms.TableLayoutPanel()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.lblDataPathMessage = New System.Windows.Forms.Label()
        Me.lblDefaultDataPath = New System.Windows.Forms.Label()
        Me.fbdDataPath = New System.Windows.Forms.FolderBrowserDialog()
        Me.tlpOQ_QuitButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlpOQ_QuitButtons
        '
        resources.ApplyResources(Me.tlpOQ_QuitButtons, "tlpOQ_QuitButtons")
        Me.tlpOQ_QuitButtons.Controls.Add(Me.btnOK, 0, 0)
        Me.tlpOQ_QuitButtons.Controls.Add(Me.btnCancel, 1, 0)
        Me.tlpOQ_QuitButtons.Name = "tlpOQ_QuitButtons"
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
        'btnBrowse
        '
        resources.ApplyResources(Me.btnBrowse, "btnBrowse")
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'lblDataPathMessage
        '
        resources.ApplyResources(Me.lblDataPathMessage, "lblDataPathMessage")
        Me.lblDataPathMessage.Name = "lblDataPathMessage"
        '
        'lblDefaultDataPath
        '
        Me.lblDefaultDataPath.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblDefaultDataPath.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lblDefaultDataPath, "lblDefaultDataPath")
        Me.lblDefaultDataPath.Name = "lblDefaultDataPath"
        '
        'DiaDataPath
        '
        Me.AcceptButton = Me.btnOK
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.btnCancel
        Me.Controls.Add(Me.lblDefaultDataPath)
        Me.Controls.Add(Me.lblDataPathMessage)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.tlpOQ_QuitButtons)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DiaDataPath"
        Me.ShowInTaskbar = False
        Me.tlpOQ_QuitButtons.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tlpOQ_QuitButtons As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents lblDataPathMessage As System.Windows.Forms.Label
    Friend WithEvents lblDefaultDataPath As System.Windows.Forms.Label
    Friend WithEvents fbdDataPath As System.Windows.Forms.FolderBrowserDialog
End Class
