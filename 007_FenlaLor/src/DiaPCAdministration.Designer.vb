<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiaPCAdministration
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DiaPCAdministration))
        Me.btnOK = New System.Windows.Forms.Button()
        Me.cboxEnablePassword = New System.Windows.Forms.CheckBox()
        Me.gboxPassword = New System.Windows.Forms.GroupBox()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.dgvLicence = New System.Windows.Forms.DataGridView()
        Me.colComputerName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colProductNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSerialNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDateNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colVersionNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colClientNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bs2700 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DstpNetwork = New FenlaLor.dstpNetwork()
        Me.lblNote = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnRemove = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ta2700 = New FenlaLor.dstpNetworkTableAdapters.tbl2700TableAdapter()
        Me.TableAdapterManager = New FenlaLor.dstpNetworkTableAdapters.TableAdapterManager()
        Me.gboxPassword.SuspendLayout()
        CType(Me.dgvLicence, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs2700, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DstpNetwork, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        resources.ApplyResources(Me.btnOK, "btnOK")
        Me.btnOK.Name = "btnOK"
        '
        'cboxEnablePassword
        '
        resources.ApplyResources(Me.cboxEnablePassword, "cboxEnablePassword")
        Me.cboxEnablePassword.Name = "cboxEnablePassword"
        Me.cboxEnablePassword.UseVisualStyleBackColor = True
        '
        'gboxPassword
        '
        Me.gboxPassword.Controls.Add(Me.txtPassword)
        resources.ApplyResources(Me.gboxPassword, "gboxPassword")
        Me.gboxPassword.Name = "gboxPassword"
        Me.gboxPassword.TabStop = False
        '
        'txtPassword
        '
        resources.ApplyResources(Me.txtPassword, "txtPassword")
        Me.txtPassword.Name = "txtPassword"
        '
        'dgvLicence
        '
        Me.dgvLicence.AllowUserToAddRows = False
        Me.dgvLicence.AllowUserToResizeColumns = False
        Me.dgvLicence.AllowUserToResizeRows = False
        Me.dgvLicence.AutoGenerateColumns = False
        Me.dgvLicence.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvLicence.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colComputerName, Me.colProductNumber, Me.colSerialNumber, Me.colDateNumber, Me.colVersionNumber, Me.colClientNumber})
        Me.dgvLicence.DataSource = Me.bs2700
        resources.ApplyResources(Me.dgvLicence, "dgvLicence")
        Me.dgvLicence.MultiSelect = False
        Me.dgvLicence.Name = "dgvLicence"
        Me.dgvLicence.RowHeadersVisible = False
        Me.dgvLicence.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'colComputerName
        '
        Me.colComputerName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colComputerName.DataPropertyName = "ComputerName"
        resources.ApplyResources(Me.colComputerName, "colComputerName")
        Me.colComputerName.Name = "colComputerName"
        '
        'colProductNumber
        '
        Me.colProductNumber.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colProductNumber.DataPropertyName = "ProductNumber"
        resources.ApplyResources(Me.colProductNumber, "colProductNumber")
        Me.colProductNumber.Name = "colProductNumber"
        '
        'colSerialNumber
        '
        Me.colSerialNumber.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colSerialNumber.DataPropertyName = "SerialNumber"
        resources.ApplyResources(Me.colSerialNumber, "colSerialNumber")
        Me.colSerialNumber.Name = "colSerialNumber"
        '
        'colDateNumber
        '
        Me.colDateNumber.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colDateNumber.DataPropertyName = "DateNumber"
        resources.ApplyResources(Me.colDateNumber, "colDateNumber")
        Me.colDateNumber.Name = "colDateNumber"
        '
        'colVersionNumber
        '
        Me.colVersionNumber.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colVersionNumber.DataPropertyName = "VersionNumber"
        resources.ApplyResources(Me.colVersionNumber, "colVersionNumber")
        Me.colVersionNumber.Name = "colVersionNumber"
        '
        'colClientNumber
        '
        Me.colClientNumber.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colClientNumber.DataPropertyName = "ClientNumber"
        resources.ApplyResources(Me.colClientNumber, "colClientNumber")
        Me.colClientNumber.Name = "colClientNumber"
        '
        'bs2700
        '
        Me.bs2700.DataMember = "tbl2700"
        Me.bs2700.DataSource = Me.DstpNetwork
        '
        'DstpNetwork
        '
        Me.DstpNetwork.DataSetName = "dstpNetwork"
        Me.DstpNetwork.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblNote
        '
        resources.ApplyResources(Me.lblNote, "lblNote")
        Me.lblNote.Name = "lblNote"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnRemove)
        Me.GroupBox1.Controls.Add(Me.lblNote)
        Me.GroupBox1.Controls.Add(Me.dgvLicence)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'btnRemove
        '
        resources.ApplyResources(Me.btnRemove, "btnRemove")
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.gboxPassword)
        Me.GroupBox2.Controls.Add(Me.cboxEnablePassword)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'ta2700
        '
        Me.ta2700.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tbl2700TableAdapter = Me.ta2700
        Me.TableAdapterManager.tbl2800TableAdapter = Nothing
        Me.TableAdapterManager.tbl2830TableAdapter = Nothing
        Me.TableAdapterManager.tbl4520TableAdapter = Nothing
        Me.TableAdapterManager.tblComputerTableAdapter = Nothing
        Me.TableAdapterManager.tblSysTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = FenlaLor.dstpNetworkTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DiaPCAdministration
        '
        Me.AcceptButton = Me.btnOK
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DiaPCAdministration"
        Me.ShowInTaskbar = False
        Me.gboxPassword.ResumeLayout(False)
        Me.gboxPassword.PerformLayout()
        CType(Me.dgvLicence, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs2700, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DstpNetwork, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents cboxEnablePassword As System.Windows.Forms.CheckBox
    Friend WithEvents gboxPassword As System.Windows.Forms.GroupBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents dgvLicence As System.Windows.Forms.DataGridView
    Friend WithEvents lblNote As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DstpNetwork As FenlaLor.dstpNetwork
    Friend WithEvents bs2700 As System.Windows.Forms.BindingSource
    Friend WithEvents ta2700 As FenlaLor.dstpNetworkTableAdapters.tbl2700TableAdapter
    Friend WithEvents TableAdapterManager As FenlaLor.dstpNetworkTableAdapters.TableAdapterManager
    Friend WithEvents colComputerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colProductNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSerialNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDateNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colVersionNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colClientNumber As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
