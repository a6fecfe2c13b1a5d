<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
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
        Dim NameLocationLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.BtnConvert = New System.Windows.Forms.Button
        Me.BtnBrowseNew = New System.Windows.Forms.Button
        Me.TxtNewDB = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.BtnBrowseOld = New System.Windows.Forms.Button
        Me.TxtOldDB = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.FBDOld = New System.Windows.Forms.FolderBrowserDialog
        Me.FBDNew = New System.Windows.Forms.FolderBrowserDialog
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TxtLocation = New System.Windows.Forms.TextBox
        Me.btnClose = New System.Windows.Forms.Button
        Me.lblNote = New System.Windows.Forms.Label
        Me.gboxNote = New System.Windows.Forms.GroupBox
        Me.ZalvaRexDataSet = New tpConvert2.ZalvaRexDataSet
        Me.taCompany = New tpConvert2.ZalvaRexDataSetTableAdapters.CompanyTableAdapter
        Me.DsTPDataSet = New tpConvert2.dsTPDataSet
        Me.DstpNetwork = New tpConvert2.dstpNetwork
        Me.ta2700 = New tpConvert2.dstpNetworkTableAdapters.tbl2700TableAdapter
        Me.ta2634 = New tpConvert2.dstpNetworkTableAdapters.tbl2634TableAdapter
        Me.TableAdapterManager = New tpConvert2.dstpNetworkTableAdapters.TableAdapterManager
        Me.ta2800 = New tpConvert2.dstpNetworkTableAdapters.tbl2800TableAdapter
        Me.ta2830 = New tpConvert2.dstpNetworkTableAdapters.tbl2830TableAdapter
        Me.taComputer = New tpConvert2.dstpNetworkTableAdapters.tblComputerTableAdapter
        NameLocationLabel = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.gboxNote.SuspendLayout()
        CType(Me.ZalvaRexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTPDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DstpNetwork, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NameLocationLabel
        '
        NameLocationLabel.AutoSize = True
        NameLocationLabel.Location = New System.Drawing.Point(21, 107)
        NameLocationLabel.Name = "NameLocationLabel"
        NameLocationLabel.Size = New System.Drawing.Size(91, 16)
        NameLocationLabel.TabIndex = 13
        NameLocationLabel.Text = "Location Name:"
        NameLocationLabel.Visible = False
        '
        'BtnConvert
        '
        Me.BtnConvert.Location = New System.Drawing.Point(580, 265)
        Me.BtnConvert.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnConvert.Name = "BtnConvert"
        Me.BtnConvert.Size = New System.Drawing.Size(147, 27)
        Me.BtnConvert.TabIndex = 13
        Me.BtnConvert.Text = "Begin Data Conversion >>"
        Me.BtnConvert.UseVisualStyleBackColor = True
        '
        'BtnBrowseNew
        '
        Me.BtnBrowseNew.Location = New System.Drawing.Point(642, 57)
        Me.BtnBrowseNew.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnBrowseNew.Name = "BtnBrowseNew"
        Me.BtnBrowseNew.Size = New System.Drawing.Size(72, 23)
        Me.BtnBrowseNew.TabIndex = 12
        Me.BtnBrowseNew.Text = "Browse..."
        Me.BtnBrowseNew.UseVisualStyleBackColor = True
        '
        'TxtNewDB
        '
        Me.TxtNewDB.Location = New System.Drawing.Point(386, 57)
        Me.TxtNewDB.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtNewDB.Name = "TxtNewDB"
        Me.TxtNewDB.Size = New System.Drawing.Size(250, 20)
        Me.TxtNewDB.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(378, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(151, 16)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Location of new database:"
        '
        'BtnBrowseOld
        '
        Me.BtnBrowseOld.Location = New System.Drawing.Point(284, 57)
        Me.BtnBrowseOld.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnBrowseOld.Name = "BtnBrowseOld"
        Me.BtnBrowseOld.Size = New System.Drawing.Size(72, 23)
        Me.BtnBrowseOld.TabIndex = 9
        Me.BtnBrowseOld.Text = "Browse..."
        Me.BtnBrowseOld.UseVisualStyleBackColor = True
        '
        'TxtOldDB
        '
        Me.TxtOldDB.Location = New System.Drawing.Point(29, 60)
        Me.TxtOldDB.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtOldDB.Name = "TxtOldDB"
        Me.TxtOldDB.Size = New System.Drawing.Size(249, 20)
        Me.TxtOldDB.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(258, 16)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Location of original database to be converted:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.BtnBrowseNew)
        Me.GroupBox1.Controls.Add(Me.TxtNewDB)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TxtOldDB)
        Me.GroupBox1.Controls.Add(Me.BtnBrowseOld)
        Me.GroupBox1.Controls.Add(Me.TxtLocation)
        Me.GroupBox1.Controls.Add(NameLocationLabel)
        Me.GroupBox1.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(13, 135)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(738, 113)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Database Conversion"
        '
        'TxtLocation
        '
        Me.TxtLocation.Location = New System.Drawing.Point(109, 105)
        Me.TxtLocation.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtLocation.Name = "TxtLocation"
        Me.TxtLocation.Size = New System.Drawing.Size(160, 20)
        Me.TxtLocation.TabIndex = 14
        Me.TxtLocation.Text = "Main"
        Me.TxtLocation.Visible = False
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(42, 270)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(80, 27)
        Me.btnClose.TabIndex = 15
        Me.btnClose.Text = "Cancel"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'lblNote
        '
        Me.lblNote.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNote.Location = New System.Drawing.Point(20, 21)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(695, 57)
        Me.lblNote.TabIndex = 16
        Me.lblNote.Text = resources.GetString("lblNote.Text")
        '
        'gboxNote
        '
        Me.gboxNote.Controls.Add(Me.lblNote)
        Me.gboxNote.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxNote.Location = New System.Drawing.Point(13, 7)
        Me.gboxNote.Name = "gboxNote"
        Me.gboxNote.Size = New System.Drawing.Size(738, 95)
        Me.gboxNote.TabIndex = 17
        Me.gboxNote.TabStop = False
        Me.gboxNote.Text = "Note:"
        '
        'ZalvaRexDataSet
        '
        Me.ZalvaRexDataSet.DataSetName = "ZalvaRexDataSet"
        Me.ZalvaRexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taCompany
        '
        Me.taCompany.ClearBeforeFill = True
        '
        'DsTPDataSet
        '
        Me.DsTPDataSet.DataSetName = "dsTPDataSet"
        Me.DsTPDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DstpNetwork
        '
        Me.DstpNetwork.DataSetName = "dstpNetwork"
        Me.DstpNetwork.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ta2700
        '
        Me.ta2700.ClearBeforeFill = True
        '
        'ta2634
        '
        Me.ta2634.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tbl2634TableAdapter = Me.ta2634
        Me.TableAdapterManager.tbl2700TableAdapter = Me.ta2700
        Me.TableAdapterManager.tbl2800TableAdapter = Me.ta2800
        Me.TableAdapterManager.tbl2830TableAdapter = Me.ta2830
        Me.TableAdapterManager.tblBioTableAdapter = Nothing
        Me.TableAdapterManager.tblComputerTableAdapter = Me.taComputer
        Me.TableAdapterManager.tblSysTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = tpConvert2.dstpNetworkTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ta2800
        '
        Me.ta2800.ClearBeforeFill = True
        '
        'ta2830
        '
        Me.ta2830.ClearBeforeFill = True
        '
        'taComputer
        '
        Me.taComputer.ClearBeforeFill = True
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(856, 327)
        Me.Controls.Add(Me.gboxNote)
        Me.Controls.Add(Me.BtnConvert)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZalvaRex Database Conversion Utility"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.gboxNote.ResumeLayout(False)
        CType(Me.ZalvaRexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTPDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DstpNetwork, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnConvert As System.Windows.Forms.Button
    Friend WithEvents BtnBrowseNew As System.Windows.Forms.Button
    Friend WithEvents TxtNewDB As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BtnBrowseOld As System.Windows.Forms.Button
    Friend WithEvents TxtOldDB As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FBDOld As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents FBDNew As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ZalvaRexDataSet As tpConvert2.ZalvaRexDataSet
    Friend WithEvents taCompany As tpConvert2.ZalvaRexDataSetTableAdapters.CompanyTableAdapter
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DsTPDataSet As tpConvert2.dsTPDataSet
    Friend WithEvents TxtLocation As System.Windows.Forms.TextBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblNote As System.Windows.Forms.Label
    Friend WithEvents gboxNote As System.Windows.Forms.GroupBox
    Friend WithEvents DstpNetwork As tpConvert2.dstpNetwork
    Friend WithEvents ta2700 As tpConvert2.dstpNetworkTableAdapters.tbl2700TableAdapter
    Friend WithEvents ta2634 As tpConvert2.dstpNetworkTableAdapters.tbl2634TableAdapter
    Friend WithEvents TableAdapterManager As tpConvert2.dstpNetworkTableAdapters.TableAdapterManager
    Friend WithEvents ta2800 As tpConvert2.dstpNetworkTableAdapters.tbl2800TableAdapter
    Friend WithEvents ta2830 As tpConvert2.dstpNetworkTableAdapters.tbl2830TableAdapter
    Friend WithEvents taComputer As tpConvert2.dstpNetworkTableAdapters.tblComputerTableAdapter
End Class
