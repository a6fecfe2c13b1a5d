<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPropStation
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPropStation))
        Me.BtnSave = New System.Windows.Forms.Button
        Me.LblSerialNumber = New System.Windows.Forms.Label
        Me.LblVersionNumber = New System.Windows.Forms.Label
        Me.LblNoofKeys = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.ChkEnableKeyPad = New System.Windows.Forms.CheckBox
        Me.ChkEnableInOutKeys = New System.Windows.Forms.CheckBox
        Me.ChkEnableOnSiteOffSite = New System.Windows.Forms.CheckBox
        Me.ChkEnableMessaging = New System.Windows.Forms.CheckBox
        Me.ChkEnablePIN = New System.Windows.Forms.CheckBox
        Me.PicStation = New System.Windows.Forms.PictureBox
        Me.BtnCancel = New System.Windows.Forms.Button
        Me.ChkEnableDisplayHours = New System.Windows.Forms.CheckBox
        Me.LblLogicalName = New System.Windows.Forms.Label
        Me.TxtLogicalName = New System.Windows.Forms.TextBox
        Me.ComboLanguage = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.DsNetwork = New D2XXUnit_NET.dsNetwork
        Me.ta2800 = New D2XXUnit_NET.dsNetworkTableAdapters.tbl2800TableAdapter
        Me.TableAdapterManager = New D2XXUnit_NET.dsNetworkTableAdapters.TableAdapterManager
        CType(Me.PicStation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsNetwork, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnSave
        '
        Me.BtnSave.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.BtnSave.DialogResult = System.Windows.Forms.DialogResult.OK
        resources.ApplyResources(Me.BtnSave, "BtnSave")
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.UseVisualStyleBackColor = False
        '
        'LblSerialNumber
        '
        resources.ApplyResources(Me.LblSerialNumber, "LblSerialNumber")
        Me.LblSerialNumber.Name = "LblSerialNumber"
        '
        'LblVersionNumber
        '
        resources.ApplyResources(Me.LblVersionNumber, "LblVersionNumber")
        Me.LblVersionNumber.Name = "LblVersionNumber"
        '
        'LblNoofKeys
        '
        resources.ApplyResources(Me.LblNoofKeys, "LblNoofKeys")
        Me.LblNoofKeys.Name = "LblNoofKeys"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'ChkEnableKeyPad
        '
        resources.ApplyResources(Me.ChkEnableKeyPad, "ChkEnableKeyPad")
        Me.ChkEnableKeyPad.Name = "ChkEnableKeyPad"
        '
        'ChkEnableInOutKeys
        '
        resources.ApplyResources(Me.ChkEnableInOutKeys, "ChkEnableInOutKeys")
        Me.ChkEnableInOutKeys.Name = "ChkEnableInOutKeys"
        '
        'ChkEnableOnSiteOffSite
        '
        resources.ApplyResources(Me.ChkEnableOnSiteOffSite, "ChkEnableOnSiteOffSite")
        Me.ChkEnableOnSiteOffSite.Name = "ChkEnableOnSiteOffSite"
        '
        'ChkEnableMessaging
        '
        resources.ApplyResources(Me.ChkEnableMessaging, "ChkEnableMessaging")
        Me.ChkEnableMessaging.Name = "ChkEnableMessaging"
        '
        'ChkEnablePIN
        '
        resources.ApplyResources(Me.ChkEnablePIN, "ChkEnablePIN")
        Me.ChkEnablePIN.Name = "ChkEnablePIN"
        '
        'PicStation
        '
        resources.ApplyResources(Me.PicStation, "PicStation")
        Me.PicStation.Name = "PicStation"
        Me.PicStation.TabStop = False
        '
        'BtnCancel
        '
        Me.BtnCancel.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.BtnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.BtnCancel, "BtnCancel")
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.UseVisualStyleBackColor = False
        '
        'ChkEnableDisplayHours
        '
        resources.ApplyResources(Me.ChkEnableDisplayHours, "ChkEnableDisplayHours")
        Me.ChkEnableDisplayHours.Name = "ChkEnableDisplayHours"
        '
        'LblLogicalName
        '
        resources.ApplyResources(Me.LblLogicalName, "LblLogicalName")
        Me.LblLogicalName.Name = "LblLogicalName"
        '
        'TxtLogicalName
        '
        resources.ApplyResources(Me.TxtLogicalName, "TxtLogicalName")
        Me.TxtLogicalName.Name = "TxtLogicalName"
        '
        'ComboLanguage
        '
        Me.ComboLanguage.Items.AddRange(New Object() {resources.GetString("ComboLanguage.Items"), resources.GetString("ComboLanguage.Items1"), resources.GetString("ComboLanguage.Items2")})
        resources.ApplyResources(Me.ComboLanguage, "ComboLanguage")
        Me.ComboLanguage.Name = "ComboLanguage"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'DsNetwork
        '
        Me.DsNetwork.DataSetName = "dsNetwork"
        Me.DsNetwork.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ta2800
        '
        Me.ta2800.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tbl2800TableAdapter = Me.ta2800
        Me.TableAdapterManager.tblComputerTableAdapter = Nothing
        Me.TableAdapterManager.tblSysTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = D2XXUnit_NET.dsNetworkTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'FrmPropStation
        '
        resources.ApplyResources(Me, "$this")
        Me.BackColor = System.Drawing.Color.White
        Me.ControlBox = False
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ComboLanguage)
        Me.Controls.Add(Me.TxtLogicalName)
        Me.Controls.Add(Me.LblLogicalName)
        Me.Controls.Add(Me.ChkEnableDisplayHours)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.PicStation)
        Me.Controls.Add(Me.ChkEnablePIN)
        Me.Controls.Add(Me.ChkEnableMessaging)
        Me.Controls.Add(Me.ChkEnableOnSiteOffSite)
        Me.Controls.Add(Me.ChkEnableInOutKeys)
        Me.Controls.Add(Me.ChkEnableKeyPad)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblNoofKeys)
        Me.Controls.Add(Me.LblVersionNumber)
        Me.Controls.Add(Me.LblSerialNumber)
        Me.Controls.Add(Me.BtnSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FrmPropStation"
        CType(Me.PicStation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsNetwork, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BtnSave As System.Windows.Forms.Button
    Friend WithEvents LblSerialNumber As System.Windows.Forms.Label
    Friend WithEvents LblVersionNumber As System.Windows.Forms.Label
    Friend WithEvents LblNoofKeys As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ChkEnableKeyPad As System.Windows.Forms.CheckBox
    Friend WithEvents ChkEnableInOutKeys As System.Windows.Forms.CheckBox
    Friend WithEvents ChkEnableOnSiteOffSite As System.Windows.Forms.CheckBox
    Friend WithEvents ChkEnableMessaging As System.Windows.Forms.CheckBox
    Friend WithEvents ChkEnablePIN As System.Windows.Forms.CheckBox
    Friend WithEvents PicStation As System.Windows.Forms.PictureBox
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents ChkEnableDisplayHours As System.Windows.Forms.CheckBox
    Friend WithEvents LblLogicalName As System.Windows.Forms.Label
    Friend WithEvents TxtLogicalName As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DsNetwork As D2XXUnit_NET.dsNetwork
    Friend WithEvents ta2800 As D2XXUnit_NET.dsNetworkTableAdapters.tbl2800TableAdapter
    Friend WithEvents TableAdapterManager As D2XXUnit_NET.dsNetworkTableAdapters.TableAdapterManager
    Friend WithEvents ComboLanguage As System.Windows.Forms.ComboBox
End Class
