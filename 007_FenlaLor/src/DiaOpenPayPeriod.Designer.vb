<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiaOpenPayPeriod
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
        Dim lblNameCompany As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DiaOpenPayPeriod))
        Me.tlpOK_CancelButtons = New System.Windows.Forms.TableLayoutPanel()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.dsExtract = New FenlaLor.DSExtract()
        Me.bsCompany = New System.Windows.Forms.BindingSource(Me.components)
        Me.taCompany = New FenlaLor.DSExtractTableAdapters.tblCompanyTableAdapter()
        Me.cboxNameCompany = New System.Windows.Forms.ComboBox()
        Me.cboxDates = New System.Windows.Forms.ComboBox()
        lblNameCompany = New System.Windows.Forms.Label()
        Me.tlpOK_CancelButtons.SuspendLayout()
        CType(Me.dsExtract, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblNameCompany
        '
        resources.ApplyResources(lblNameCompany, "lblNameCompany")
        lblNameCompany.Name = "lblNameCompany"
        '
        'tlpOK_CancelButtons
        '
        resources.ApplyResources(Me.tlpOK_CancelButtons, "tlpOK_CancelButtons")
        Me.tlpOK_CancelButtons.Controls.Add(Me.btnOK, 0, 0)
        Me.tlpOK_CancelButtons.Controls.Add(Me.btnCancel, 1, 0)
        Me.tlpOK_CancelButtons.Name = "tlpOK_CancelButtons"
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
        'dsExtract
        '
        Me.dsExtract.DataSetName = "dsExtract"
        Me.dsExtract.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsCompany
        '
        Me.bsCompany.DataMember = "tblCompany"
        Me.bsCompany.DataSource = Me.dsExtract
        '
        'taCompany
        '
        Me.taCompany.ClearBeforeFill = True
        '
        'cboxNameCompany
        '
        Me.cboxNameCompany.DataSource = Me.bsCompany
        Me.cboxNameCompany.DisplayMember = "NameCompany"
        Me.cboxNameCompany.FormattingEnabled = True
        resources.ApplyResources(Me.cboxNameCompany, "cboxNameCompany")
        Me.cboxNameCompany.Name = "cboxNameCompany"
        '
        'cboxDates
        '
        Me.cboxDates.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboxDates, "cboxDates")
        Me.cboxDates.FormattingEnabled = True
        Me.cboxDates.Name = "cboxDates"
        '
        'DiaOpenPayPeriod
        '
        Me.AcceptButton = Me.btnOK
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.Controls.Add(Me.cboxDates)
        Me.Controls.Add(lblNameCompany)
        Me.Controls.Add(Me.cboxNameCompany)
        Me.Controls.Add(Me.tlpOK_CancelButtons)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DiaOpenPayPeriod"
        Me.ShowInTaskbar = False
        Me.tlpOK_CancelButtons.ResumeLayout(False)
        CType(Me.dsExtract, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCompany, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tlpOK_CancelButtons As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents dsExtract As FenlaLor.DSExtract
    Friend WithEvents bsCompany As System.Windows.Forms.BindingSource
    Friend WithEvents taCompany As FenlaLor.DSExtractTableAdapters.tblCompanyTableAdapter
    Friend WithEvents cboxNameCompany As System.Windows.Forms.ComboBox
    Friend WithEvents cboxDates As System.Windows.Forms.ComboBox
End Class
