Partial Class FrmDriverMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BtnClear As System.Windows.Forms.Button
    Friend WithEvents TimerUSBStart As System.Windows.Forms.Timer
    Friend WithEvents BoxDebug As System.Windows.Forms.GroupBox
    Friend WithEvents TxtDescription As System.Windows.Forms.TextBox
    Friend WithEvents TxtSerialNo As System.Windows.Forms.TextBox
    Friend WithEvents TxtNoOfDevices As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtPacketCount As System.Windows.Forms.TextBox
    Friend WithEvents LblPacketCount As System.Windows.Forms.Label
    Friend WithEvents LblConnection As System.Windows.Forms.Label
    Friend WithEvents LblTimedOutCount As System.Windows.Forms.Label
    Friend WithEvents TxtWaitTimedOut As System.Windows.Forms.TextBox
    Friend WithEvents TimerConnectionStatus As System.Windows.Forms.Timer
    Friend WithEvents PicConnected As System.Windows.Forms.PictureBox
    Friend WithEvents PicUSBError As System.Windows.Forms.PictureBox
    Friend WithEvents PicStationError As System.Windows.Forms.PictureBox
    Friend WithEvents TxtDebug As System.Windows.Forms.TextBox
    Friend WithEvents TimerTimeOut As System.Windows.Forms.Timer
    Friend WithEvents MenuExit As System.Windows.Forms.MenuItem
    Friend WithEvents MenuDebug As System.Windows.Forms.MenuItem
    Friend WithEvents MenuDebugOn As System.Windows.Forms.MenuItem
    Friend WithEvents MenuFile As System.Windows.Forms.MenuItem
    Friend WithEvents Menu2 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuStartUSB As System.Windows.Forms.MenuItem
    Friend WithEvents MenuStopUSB As System.Windows.Forms.MenuItem
    Friend WithEvents MenuGetStationID As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents ContextStationProperties As System.Windows.Forms.ContextMenu
    Friend WithEvents ConMnuStationProp As System.Windows.Forms.MenuItem
    Friend WithEvents ConMnuUSBProp As System.Windows.Forms.MenuItem
    Friend WithEvents ConMnuPCProp As System.Windows.Forms.MenuItem
    Friend WithEvents MenuMainHelp As System.Windows.Forms.MenuItem
    Friend WithEvents MenuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents MenuAbout As System.Windows.Forms.MenuItem
    Friend WithEvents TimerStartup As System.Windows.Forms.Timer
    Friend WithEvents NI As System.Windows.Forms.NotifyIcon
    Friend WithEvents MenuReturnSysTray As System.Windows.Forms.MenuItem
    Friend WithEvents ContextSysTray As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuOpen As System.Windows.Forms.MenuItem
    Friend WithEvents MenuClose As System.Windows.Forms.MenuItem
    Friend WithEvents MenuStop As System.Windows.Forms.MenuItem
    Friend WithEvents MenuStart2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuChangeDataLocation As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuStartup As System.Windows.Forms.MenuItem
    Friend WithEvents BtnMinimize As System.Windows.Forms.Button
    Friend WithEvents BtnTimeTx As System.Windows.Forms.Button
    Friend WithEvents CmbResetPipeCount As System.Windows.Forms.ComboBox
    Friend WithEvents LblResetPipeCount As System.Windows.Forms.Label
    Friend WithEvents MnuSetup As System.Windows.Forms.MenuItem
    Friend WithEvents MnuResetPipeCount As System.Windows.Forms.MenuItem
    Friend WithEvents Mnu100 As System.Windows.Forms.MenuItem
    Friend WithEvents Mnu150 As System.Windows.Forms.MenuItem
    Friend WithEvents Mnu200 As System.Windows.Forms.MenuItem
    Friend WithEvents Mnu500 As System.Windows.Forms.MenuItem
    Friend WithEvents Mnu1000 As System.Windows.Forms.MenuItem
    Friend WithEvents DstpData As D2XXUnit_NET.dstpData
    Friend WithEvents taProfile As D2XXUnit_NET.dstpDataTableAdapters.tblProfileTableAdapter
    Friend WithEvents DsNetwork As D2XXUnit_NET.dsNetwork
    Friend WithEvents ta2800 As D2XXUnit_NET.dsNetworkTableAdapters.tbl2800TableAdapter
    Friend WithEvents TableAdapterManager As D2XXUnit_NET.dsNetworkTableAdapters.TableAdapterManager
    Friend WithEvents taSystem As D2XXUnit_NET.dstpDataTableAdapters.tblSystemTableAdapter
    Friend WithEvents taSys As D2XXUnit_NET.dsNetworkTableAdapters.tblSysTableAdapter
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDriverMain))
        Me.BtnClear = New System.Windows.Forms.Button
        Me.TimerUSBStart = New System.Windows.Forms.Timer(Me.components)
        Me.BoxDebug = New System.Windows.Forms.GroupBox
        Me.TxtWaitTimedOut = New System.Windows.Forms.TextBox
        Me.LblTimedOutCount = New System.Windows.Forms.Label
        Me.TxtPacketCount = New System.Windows.Forms.TextBox
        Me.LblPacketCount = New System.Windows.Forms.Label
        Me.TxtDescription = New System.Windows.Forms.TextBox
        Me.TxtSerialNo = New System.Windows.Forms.TextBox
        Me.TxtNoOfDevices = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.LblConnection = New System.Windows.Forms.Label
        Me.TimerConnectionStatus = New System.Windows.Forms.Timer(Me.components)
        Me.PicConnected = New System.Windows.Forms.PictureBox
        Me.ContextStationProperties = New System.Windows.Forms.ContextMenu
        Me.ConMnuPCProp = New System.Windows.Forms.MenuItem
        Me.ConMnuUSBProp = New System.Windows.Forms.MenuItem
        Me.ConMnuStationProp = New System.Windows.Forms.MenuItem
        Me.PicUSBError = New System.Windows.Forms.PictureBox
        Me.PicStationError = New System.Windows.Forms.PictureBox
        Me.TxtDebug = New System.Windows.Forms.TextBox
        Me.TimerTimeOut = New System.Windows.Forms.Timer(Me.components)
        Me.Menu2 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuFile = New System.Windows.Forms.MenuItem
        Me.MenuStartUSB = New System.Windows.Forms.MenuItem
        Me.MenuStopUSB = New System.Windows.Forms.MenuItem
        Me.MenuGetStationID = New System.Windows.Forms.MenuItem
        Me.MenuStartup = New System.Windows.Forms.MenuItem
        Me.MenuChangeDataLocation = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuReturnSysTray = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuExit = New System.Windows.Forms.MenuItem
        Me.MnuSetup = New System.Windows.Forms.MenuItem
        Me.MnuResetPipeCount = New System.Windows.Forms.MenuItem
        Me.Mnu100 = New System.Windows.Forms.MenuItem
        Me.Mnu150 = New System.Windows.Forms.MenuItem
        Me.Mnu200 = New System.Windows.Forms.MenuItem
        Me.Mnu500 = New System.Windows.Forms.MenuItem
        Me.Mnu1000 = New System.Windows.Forms.MenuItem
        Me.MenuDebug = New System.Windows.Forms.MenuItem
        Me.MenuDebugOn = New System.Windows.Forms.MenuItem
        Me.MenuMainHelp = New System.Windows.Forms.MenuItem
        Me.MenuHelp = New System.Windows.Forms.MenuItem
        Me.MenuAbout = New System.Windows.Forms.MenuItem
        Me.NI = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextSysTray = New System.Windows.Forms.ContextMenu
        Me.MenuStart2 = New System.Windows.Forms.MenuItem
        Me.MenuStop = New System.Windows.Forms.MenuItem
        Me.MenuOpen = New System.Windows.Forms.MenuItem
        Me.MenuClose = New System.Windows.Forms.MenuItem
        Me.TimerStartup = New System.Windows.Forms.Timer(Me.components)
        Me.BtnMinimize = New System.Windows.Forms.Button
        Me.BtnTimeTx = New System.Windows.Forms.Button
        Me.CmbResetPipeCount = New System.Windows.Forms.ComboBox
        Me.LblResetPipeCount = New System.Windows.Forms.Label
        Me.DstpData = New D2XXUnit_NET.dstpData
        Me.taProfile = New D2XXUnit_NET.dstpDataTableAdapters.tblProfileTableAdapter
        Me.DsNetwork = New D2XXUnit_NET.dsNetwork
        Me.ta2800 = New D2XXUnit_NET.dsNetworkTableAdapters.tbl2800TableAdapter
        Me.TableAdapterManager = New D2XXUnit_NET.dsNetworkTableAdapters.TableAdapterManager
        Me.taSys = New D2XXUnit_NET.dsNetworkTableAdapters.tblSysTableAdapter
        Me.taSystem = New D2XXUnit_NET.dstpDataTableAdapters.tblSystemTableAdapter
        Me.BoxDebug.SuspendLayout()
        CType(Me.PicConnected, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicUSBError, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicStationError, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DstpData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsNetwork, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnClear
        '
        Me.BtnClear.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.BtnClear, "BtnClear")
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.UseVisualStyleBackColor = False
        '
        'TimerUSBStart
        '
        Me.TimerUSBStart.Interval = 250
        '
        'BoxDebug
        '
        Me.BoxDebug.Controls.Add(Me.TxtWaitTimedOut)
        Me.BoxDebug.Controls.Add(Me.LblTimedOutCount)
        Me.BoxDebug.Controls.Add(Me.TxtPacketCount)
        Me.BoxDebug.Controls.Add(Me.LblPacketCount)
        Me.BoxDebug.Controls.Add(Me.TxtDescription)
        Me.BoxDebug.Controls.Add(Me.TxtSerialNo)
        Me.BoxDebug.Controls.Add(Me.TxtNoOfDevices)
        Me.BoxDebug.Controls.Add(Me.Label3)
        Me.BoxDebug.Controls.Add(Me.Label2)
        Me.BoxDebug.Controls.Add(Me.Label1)
        resources.ApplyResources(Me.BoxDebug, "BoxDebug")
        Me.BoxDebug.Name = "BoxDebug"
        Me.BoxDebug.TabStop = False
        '
        'TxtWaitTimedOut
        '
        Me.TxtWaitTimedOut.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        resources.ApplyResources(Me.TxtWaitTimedOut, "TxtWaitTimedOut")
        Me.TxtWaitTimedOut.Name = "TxtWaitTimedOut"
        '
        'LblTimedOutCount
        '
        Me.LblTimedOutCount.ForeColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.LblTimedOutCount, "LblTimedOutCount")
        Me.LblTimedOutCount.Name = "LblTimedOutCount"
        '
        'TxtPacketCount
        '
        Me.TxtPacketCount.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        resources.ApplyResources(Me.TxtPacketCount, "TxtPacketCount")
        Me.TxtPacketCount.Name = "TxtPacketCount"
        '
        'LblPacketCount
        '
        Me.LblPacketCount.ForeColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.LblPacketCount, "LblPacketCount")
        Me.LblPacketCount.Name = "LblPacketCount"
        '
        'TxtDescription
        '
        Me.TxtDescription.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        resources.ApplyResources(Me.TxtDescription, "TxtDescription")
        Me.TxtDescription.Name = "TxtDescription"
        '
        'TxtSerialNo
        '
        Me.TxtSerialNo.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        resources.ApplyResources(Me.TxtSerialNo, "TxtSerialNo")
        Me.TxtSerialNo.Name = "TxtSerialNo"
        '
        'TxtNoOfDevices
        '
        Me.TxtNoOfDevices.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        resources.ApplyResources(Me.TxtNoOfDevices, "TxtNoOfDevices")
        Me.TxtNoOfDevices.Name = "TxtNoOfDevices"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'LblConnection
        '
        resources.ApplyResources(Me.LblConnection, "LblConnection")
        Me.LblConnection.ForeColor = System.Drawing.Color.LawnGreen
        Me.LblConnection.Name = "LblConnection"
        '
        'TimerConnectionStatus
        '
        Me.TimerConnectionStatus.Interval = 5000
        '
        'PicConnected
        '
        Me.PicConnected.ContextMenu = Me.ContextStationProperties
        resources.ApplyResources(Me.PicConnected, "PicConnected")
        Me.PicConnected.Name = "PicConnected"
        Me.PicConnected.TabStop = False
        '
        'ContextStationProperties
        '
        Me.ContextStationProperties.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.ConMnuPCProp, Me.ConMnuUSBProp, Me.ConMnuStationProp})
        '
        'ConMnuPCProp
        '
        Me.ConMnuPCProp.Index = 0
        resources.ApplyResources(Me.ConMnuPCProp, "ConMnuPCProp")
        '
        'ConMnuUSBProp
        '
        Me.ConMnuUSBProp.Index = 1
        resources.ApplyResources(Me.ConMnuUSBProp, "ConMnuUSBProp")
        '
        'ConMnuStationProp
        '
        Me.ConMnuStationProp.Index = 2
        resources.ApplyResources(Me.ConMnuStationProp, "ConMnuStationProp")
        '
        'PicUSBError
        '
        Me.PicUSBError.ContextMenu = Me.ContextStationProperties
        resources.ApplyResources(Me.PicUSBError, "PicUSBError")
        Me.PicUSBError.Name = "PicUSBError"
        Me.PicUSBError.TabStop = False
        '
        'PicStationError
        '
        Me.PicStationError.ContextMenu = Me.ContextStationProperties
        resources.ApplyResources(Me.PicStationError, "PicStationError")
        Me.PicStationError.Name = "PicStationError"
        Me.PicStationError.TabStop = False
        '
        'TxtDebug
        '
        resources.ApplyResources(Me.TxtDebug, "TxtDebug")
        Me.TxtDebug.Name = "TxtDebug"
        '
        'TimerTimeOut
        '
        Me.TimerTimeOut.Interval = 5000
        '
        'Menu2
        '
        Me.Menu2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuFile, Me.MnuSetup, Me.MenuDebug, Me.MenuMainHelp})
        '
        'MenuFile
        '
        Me.MenuFile.Index = 0
        Me.MenuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuStartUSB, Me.MenuStopUSB, Me.MenuGetStationID, Me.MenuStartup, Me.MenuChangeDataLocation, Me.MenuItem3, Me.MenuReturnSysTray, Me.MenuItem1, Me.MenuExit})
        resources.ApplyResources(Me.MenuFile, "MenuFile")
        '
        'MenuStartUSB
        '
        Me.MenuStartUSB.Index = 0
        resources.ApplyResources(Me.MenuStartUSB, "MenuStartUSB")
        '
        'MenuStopUSB
        '
        Me.MenuStopUSB.Index = 1
        resources.ApplyResources(Me.MenuStopUSB, "MenuStopUSB")
        '
        'MenuGetStationID
        '
        Me.MenuGetStationID.Index = 2
        resources.ApplyResources(Me.MenuGetStationID, "MenuGetStationID")
        '
        'MenuStartup
        '
        Me.MenuStartup.Index = 3
        resources.ApplyResources(Me.MenuStartup, "MenuStartup")
        '
        'MenuChangeDataLocation
        '
        Me.MenuChangeDataLocation.Index = 4
        resources.ApplyResources(Me.MenuChangeDataLocation, "MenuChangeDataLocation")
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 5
        resources.ApplyResources(Me.MenuItem3, "MenuItem3")
        '
        'MenuReturnSysTray
        '
        Me.MenuReturnSysTray.Index = 6
        resources.ApplyResources(Me.MenuReturnSysTray, "MenuReturnSysTray")
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 7
        resources.ApplyResources(Me.MenuItem1, "MenuItem1")
        '
        'MenuExit
        '
        Me.MenuExit.Index = 8
        resources.ApplyResources(Me.MenuExit, "MenuExit")
        '
        'MnuSetup
        '
        Me.MnuSetup.Index = 1
        Me.MnuSetup.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MnuResetPipeCount})
        resources.ApplyResources(Me.MnuSetup, "MnuSetup")
        '
        'MnuResetPipeCount
        '
        Me.MnuResetPipeCount.Index = 0
        Me.MnuResetPipeCount.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Mnu100, Me.Mnu150, Me.Mnu200, Me.Mnu500, Me.Mnu1000})
        resources.ApplyResources(Me.MnuResetPipeCount, "MnuResetPipeCount")
        '
        'Mnu100
        '
        Me.Mnu100.Index = 0
        Me.Mnu100.RadioCheck = True
        resources.ApplyResources(Me.Mnu100, "Mnu100")
        '
        'Mnu150
        '
        Me.Mnu150.Index = 1
        Me.Mnu150.RadioCheck = True
        resources.ApplyResources(Me.Mnu150, "Mnu150")
        '
        'Mnu200
        '
        Me.Mnu200.Index = 2
        Me.Mnu200.RadioCheck = True
        resources.ApplyResources(Me.Mnu200, "Mnu200")
        '
        'Mnu500
        '
        Me.Mnu500.Index = 3
        Me.Mnu500.RadioCheck = True
        resources.ApplyResources(Me.Mnu500, "Mnu500")
        '
        'Mnu1000
        '
        Me.Mnu1000.Index = 4
        Me.Mnu1000.RadioCheck = True
        resources.ApplyResources(Me.Mnu1000, "Mnu1000")
        '
        'MenuDebug
        '
        Me.MenuDebug.Index = 2
        Me.MenuDebug.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuDebugOn})
        resources.ApplyResources(Me.MenuDebug, "MenuDebug")
        '
        'MenuDebugOn
        '
        Me.MenuDebugOn.Checked = True
        Me.MenuDebugOn.Index = 0
        resources.ApplyResources(Me.MenuDebugOn, "MenuDebugOn")
        '
        'MenuMainHelp
        '
        Me.MenuMainHelp.Index = 3
        Me.MenuMainHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuHelp, Me.MenuAbout})
        resources.ApplyResources(Me.MenuMainHelp, "MenuMainHelp")
        '
        'MenuHelp
        '
        Me.MenuHelp.Index = 0
        resources.ApplyResources(Me.MenuHelp, "MenuHelp")
        '
        'MenuAbout
        '
        Me.MenuAbout.Index = 1
        resources.ApplyResources(Me.MenuAbout, "MenuAbout")
        '
        'NI
        '
        Me.NI.ContextMenu = Me.ContextSysTray
        resources.ApplyResources(Me.NI, "NI")
        '
        'ContextSysTray
        '
        Me.ContextSysTray.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuStart2, Me.MenuStop, Me.MenuOpen, Me.MenuClose})
        '
        'MenuStart2
        '
        Me.MenuStart2.Index = 0
        resources.ApplyResources(Me.MenuStart2, "MenuStart2")
        '
        'MenuStop
        '
        Me.MenuStop.Index = 1
        resources.ApplyResources(Me.MenuStop, "MenuStop")
        '
        'MenuOpen
        '
        Me.MenuOpen.Index = 2
        resources.ApplyResources(Me.MenuOpen, "MenuOpen")
        '
        'MenuClose
        '
        Me.MenuClose.Index = 3
        resources.ApplyResources(Me.MenuClose, "MenuClose")
        '
        'TimerStartup
        '
        Me.TimerStartup.Interval = 5000
        '
        'BtnMinimize
        '
        resources.ApplyResources(Me.BtnMinimize, "BtnMinimize")
        Me.BtnMinimize.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BtnMinimize.FlatAppearance.BorderSize = 2
        Me.BtnMinimize.Name = "BtnMinimize"
        Me.BtnMinimize.UseVisualStyleBackColor = False
        '
        'BtnTimeTx
        '
        resources.ApplyResources(Me.BtnTimeTx, "BtnTimeTx")
        Me.BtnTimeTx.Name = "BtnTimeTx"
        Me.BtnTimeTx.UseVisualStyleBackColor = True
        '
        'CmbResetPipeCount
        '
        Me.CmbResetPipeCount.FormattingEnabled = True
        Me.CmbResetPipeCount.Items.AddRange(New Object() {resources.GetString("CmbResetPipeCount.Items"), resources.GetString("CmbResetPipeCount.Items1"), resources.GetString("CmbResetPipeCount.Items2"), resources.GetString("CmbResetPipeCount.Items3"), resources.GetString("CmbResetPipeCount.Items4"), resources.GetString("CmbResetPipeCount.Items5"), resources.GetString("CmbResetPipeCount.Items6"), resources.GetString("CmbResetPipeCount.Items7"), resources.GetString("CmbResetPipeCount.Items8"), resources.GetString("CmbResetPipeCount.Items9"), resources.GetString("CmbResetPipeCount.Items10"), resources.GetString("CmbResetPipeCount.Items11"), resources.GetString("CmbResetPipeCount.Items12"), resources.GetString("CmbResetPipeCount.Items13")})
        resources.ApplyResources(Me.CmbResetPipeCount, "CmbResetPipeCount")
        Me.CmbResetPipeCount.Name = "CmbResetPipeCount"
        '
        'LblResetPipeCount
        '
        resources.ApplyResources(Me.LblResetPipeCount, "LblResetPipeCount")
        Me.LblResetPipeCount.Name = "LblResetPipeCount"
        '
        'DstpData
        '
        Me.DstpData.DataSetName = "dstpData"
        Me.DstpData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taProfile
        '
        Me.taProfile.ClearBeforeFill = True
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
        Me.TableAdapterManager.tblSysTableAdapter = Me.taSys
        Me.TableAdapterManager.UpdateOrder = D2XXUnit_NET.dsNetworkTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'taSys
        '
        Me.taSys.ClearBeforeFill = True
        '
        'taSystem
        '
        Me.taSystem.ClearBeforeFill = True
        '
        'FrmDriverMain
        '
        resources.ApplyResources(Me, "$this")
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.ControlBox = False
        Me.Controls.Add(Me.LblResetPipeCount)
        Me.Controls.Add(Me.CmbResetPipeCount)
        Me.Controls.Add(Me.BtnTimeTx)
        Me.Controls.Add(Me.BtnMinimize)
        Me.Controls.Add(Me.TxtDebug)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.LblConnection)
        Me.Controls.Add(Me.BoxDebug)
        Me.Controls.Add(Me.PicConnected)
        Me.Controls.Add(Me.PicStationError)
        Me.Controls.Add(Me.PicUSBError)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Menu = Me.Menu2
        Me.Name = "FrmDriverMain"
        Me.ShowInTaskbar = False
        Me.BoxDebug.ResumeLayout(False)
        Me.BoxDebug.PerformLayout()
        CType(Me.PicConnected, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicUSBError, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicStationError, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DstpData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsNetwork, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
