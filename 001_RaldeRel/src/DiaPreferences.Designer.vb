<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiaPreferences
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DiaPreferences))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.FBDImportPath = New System.Windows.Forms.FolderBrowserDialog
        Me.FBDFileStore = New System.Windows.Forms.FolderBrowserDialog
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabData = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TxtFileStorePath = New System.Windows.Forms.TextBox
        Me.BtnBrowseStore = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.BtnFindUSB = New System.Windows.Forms.Button
        Me.TxtUSB = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.LblDataFolderNote2 = New System.Windows.Forms.Label
        Me.LblUSBNote2 = New System.Windows.Forms.Label
        Me.LblNoteDataFolder = New System.Windows.Forms.Label
        Me.LblNote1 = New System.Windows.Forms.Label
        Me.LblNoteUSB = New System.Windows.Forms.Label
        Me.BtnBrowse = New System.Windows.Forms.Button
        Me.TxtSourceDataPath = New System.Windows.Forms.TextBox
        Me.RBDataFolder = New System.Windows.Forms.RadioButton
        Me.RBUSB = New System.Windows.Forms.RadioButton
        Me.gbDataTransferOptions = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.RBTransfer = New System.Windows.Forms.RadioButton
        Me.RBEmail = New System.Windows.Forms.RadioButton
        Me.RBImport = New System.Windows.Forms.RadioButton
        Me.TabOptions = New System.Windows.Forms.TabPage
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.BtnExplainDaylight = New System.Windows.Forms.Button
        Me.LblManualNoteLabel = New System.Windows.Forms.Label
        Me.LblManualNote = New System.Windows.Forms.Label
        Me.ChkDayLightManualSet = New System.Windows.Forms.CheckBox
        Me.DTPDayLightEnds = New System.Windows.Forms.DateTimePicker
        Me.DTPDayLightStart = New System.Windows.Forms.DateTimePicker
        Me.LblDaylightSavingEnd = New System.Windows.Forms.Label
        Me.LblDaylightSavingStart = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.ChkAdjustforDayLightSavingTime = New System.Windows.Forms.CheckBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TxtBatteryWarningDays = New System.Windows.Forms.TextBox
        Me.LblLowBatteryWarning = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.ChkArchiveDataFiles = New System.Windows.Forms.CheckBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.ChkDiscardInvalidiButtons = New System.Windows.Forms.CheckBox
        Me.TabEmail = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TxtPort = New System.Windows.Forms.TextBox
        Me.ChkSSL = New System.Windows.Forms.CheckBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TxtPassword = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TxtUsername = New System.Windows.Forms.TextBox
        Me.LblSubject = New System.Windows.Forms.Label
        Me.TxtSubject = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.LblSMTP = New System.Windows.Forms.Label
        Me.TxtSMTP = New System.Windows.Forms.TextBox
        Me.BtnSend = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.LblFrom = New System.Windows.Forms.Label
        Me.LblTo = New System.Windows.Forms.Label
        Me.TxtFrom = New System.Windows.Forms.TextBox
        Me.TxtTo = New System.Windows.Forms.TextBox
        Me.TxtBody = New System.Windows.Forms.TextBox
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabData.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.gbDataTransferOptions.SuspendLayout()
        Me.TabOptions.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabEmail.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(480, 557)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'FBDFileStore
        '
        Me.FBDFileStore.SelectedPath = "C:\ZalvaRex\TA\Import"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabData)
        Me.TabControl1.Controls.Add(Me.TabOptions)
        Me.TabControl1.Controls.Add(Me.TabEmail)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(617, 539)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 20
        '
        'TabData
        '
        Me.TabData.Controls.Add(Me.GroupBox4)
        Me.TabData.Controls.Add(Me.GroupBox3)
        Me.TabData.Controls.Add(Me.gbDataTransferOptions)
        Me.TabData.Location = New System.Drawing.Point(4, 22)
        Me.TabData.Name = "TabData"
        Me.TabData.Padding = New System.Windows.Forms.Padding(3)
        Me.TabData.Size = New System.Drawing.Size(609, 513)
        Me.TabData.TabIndex = 0
        Me.TabData.Text = "Data"
        Me.TabData.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.TxtFileStorePath)
        Me.GroupBox4.Controls.Add(Me.BtnBrowseStore)
        Me.GroupBox4.Location = New System.Drawing.Point(16, 387)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(577, 114)
        Me.GroupBox4.TabIndex = 25
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Collected Data Destination"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(312, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(241, 56)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "To transfer the data to a folder on your hard drive or server for later processin" & _
            "g, instead of importing the data into a ZalvaRex database, enter the location o" & _
            "f the folder here."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(306, 27)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 13)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "Note:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(83, 13)
        Me.Label3.TabIndex = 27
        Me.Label3.Text = "Folder Location:"
        '
        'TxtFileStorePath
        '
        Me.TxtFileStorePath.Location = New System.Drawing.Point(40, 41)
        Me.TxtFileStorePath.Name = "TxtFileStorePath"
        Me.TxtFileStorePath.Size = New System.Drawing.Size(177, 20)
        Me.TxtFileStorePath.TabIndex = 26
        Me.TxtFileStorePath.Text = "C:\"
        '
        'BtnBrowseStore
        '
        Me.BtnBrowseStore.Image = My.Resources.Resources.CLOSED
        Me.BtnBrowseStore.Location = New System.Drawing.Point(217, 41)
        Me.BtnBrowseStore.Name = "BtnBrowseStore"
        Me.BtnBrowseStore.Size = New System.Drawing.Size(22, 20)
        Me.BtnBrowseStore.TabIndex = 25
        Me.BtnBrowseStore.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnBrowseStore.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.BtnFindUSB)
        Me.GroupBox3.Controls.Add(Me.TxtUSB)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.LblDataFolderNote2)
        Me.GroupBox3.Controls.Add(Me.LblUSBNote2)
        Me.GroupBox3.Controls.Add(Me.LblNoteDataFolder)
        Me.GroupBox3.Controls.Add(Me.LblNote1)
        Me.GroupBox3.Controls.Add(Me.LblNoteUSB)
        Me.GroupBox3.Controls.Add(Me.BtnBrowse)
        Me.GroupBox3.Controls.Add(Me.TxtSourceDataPath)
        Me.GroupBox3.Controls.Add(Me.RBDataFolder)
        Me.GroupBox3.Controls.Add(Me.RBUSB)
        Me.GroupBox3.Location = New System.Drawing.Point(16, 159)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(577, 221)
        Me.GroupBox3.TabIndex = 20
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Collected Data Source"
        '
        'BtnFindUSB
        '
        Me.BtnFindUSB.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFindUSB.Location = New System.Drawing.Point(107, 175)
        Me.BtnFindUSB.Name = "BtnFindUSB"
        Me.BtnFindUSB.Size = New System.Drawing.Size(85, 18)
        Me.BtnFindUSB.TabIndex = 19
        Me.BtnFindUSB.Text = "Find USB Drive"
        Me.BtnFindUSB.UseVisualStyleBackColor = True
        '
        'TxtUSB
        '
        Me.TxtUSB.Location = New System.Drawing.Point(40, 174)
        Me.TxtUSB.Name = "TxtUSB"
        Me.TxtUSB.Size = New System.Drawing.Size(64, 20)
        Me.TxtUSB.TabIndex = 18
        Me.TxtUSB.Text = "C:\"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(32, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Note:"
        '
        'LblDataFolderNote2
        '
        Me.LblDataFolderNote2.Location = New System.Drawing.Point(315, 128)
        Me.LblDataFolderNote2.Name = "LblDataFolderNote2"
        Me.LblDataFolderNote2.Size = New System.Drawing.Size(178, 44)
        Me.LblDataFolderNote2.TabIndex = 16
        Me.LblDataFolderNote2.Text = "Enter the data path of the folder that will contain the collected data."
        '
        'LblUSBNote2
        '
        Me.LblUSBNote2.Location = New System.Drawing.Point(37, 128)
        Me.LblUSBNote2.Name = "LblUSBNote2"
        Me.LblUSBNote2.Size = New System.Drawing.Size(235, 44)
        Me.LblUSBNote2.TabIndex = 15
        Me.LblUSBNote2.Text = "Select the drive letter that is created when a USB drive is inserted into a USB p" & _
            "ort on this PC."
        '
        'LblNoteDataFolder
        '
        Me.LblNoteDataFolder.Location = New System.Drawing.Point(315, 69)
        Me.LblNoteDataFolder.Name = "LblNoteDataFolder"
        Me.LblNoteDataFolder.Size = New System.Drawing.Size(214, 58)
        Me.LblNoteDataFolder.TabIndex = 14
        Me.LblNoteDataFolder.Text = "Use this option when data has been collected from the Extreme stations and placed" & _
            " in a folder to be imported into the ZalvaRex database with this PC."
        '
        'LblNote1
        '
        Me.LblNote1.AutoSize = True
        Me.LblNote1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNote1.Location = New System.Drawing.Point(308, 51)
        Me.LblNote1.Name = "LblNote1"
        Me.LblNote1.Size = New System.Drawing.Size(38, 13)
        Me.LblNote1.TabIndex = 12
        Me.LblNote1.Text = "Note:"
        '
        'LblNoteUSB
        '
        Me.LblNoteUSB.Location = New System.Drawing.Point(37, 69)
        Me.LblNoteUSB.Name = "LblNoteUSB"
        Me.LblNoteUSB.Size = New System.Drawing.Size(215, 70)
        Me.LblNoteUSB.TabIndex = 11
        Me.LblNoteUSB.Text = "Use this option when a USB drive containing the data collected from one or more E" & _
            "xtreme stations is inserted into a USB port on this PC.   "
        '
        'BtnBrowse
        '
        Me.BtnBrowse.Image = My.Resources.Resources.CLOSED
        Me.BtnBrowse.Location = New System.Drawing.Point(531, 175)
        Me.BtnBrowse.Name = "BtnBrowse"
        Me.BtnBrowse.Size = New System.Drawing.Size(22, 20)
        Me.BtnBrowse.TabIndex = 10
        Me.BtnBrowse.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnBrowse.UseVisualStyleBackColor = True
        '
        'TxtSourceDataPath
        '
        Me.TxtSourceDataPath.Location = New System.Drawing.Point(318, 175)
        Me.TxtSourceDataPath.Name = "TxtSourceDataPath"
        Me.TxtSourceDataPath.Size = New System.Drawing.Size(211, 20)
        Me.TxtSourceDataPath.TabIndex = 9
        Me.TxtSourceDataPath.Text = "C:\"
        '
        'RBDataFolder
        '
        Me.RBDataFolder.AutoSize = True
        Me.RBDataFolder.Location = New System.Drawing.Point(293, 23)
        Me.RBDataFolder.Name = "RBDataFolder"
        Me.RBDataFolder.Size = New System.Drawing.Size(80, 17)
        Me.RBDataFolder.TabIndex = 1
        Me.RBDataFolder.Text = "Data Folder"
        Me.RBDataFolder.UseVisualStyleBackColor = True
        '
        'RBUSB
        '
        Me.RBUSB.AutoSize = True
        Me.RBUSB.Checked = True
        Me.RBUSB.Location = New System.Drawing.Point(14, 23)
        Me.RBUSB.Name = "RBUSB"
        Me.RBUSB.Size = New System.Drawing.Size(75, 17)
        Me.RBUSB.TabIndex = 0
        Me.RBUSB.TabStop = True
        Me.RBUSB.Text = "USB Drive"
        Me.RBUSB.UseVisualStyleBackColor = True
        '
        'gbDataTransferOptions
        '
        Me.gbDataTransferOptions.Controls.Add(Me.Label12)
        Me.gbDataTransferOptions.Controls.Add(Me.RBTransfer)
        Me.gbDataTransferOptions.Controls.Add(Me.RBEmail)
        Me.gbDataTransferOptions.Controls.Add(Me.RBImport)
        Me.gbDataTransferOptions.Location = New System.Drawing.Point(16, 18)
        Me.gbDataTransferOptions.Name = "gbDataTransferOptions"
        Me.gbDataTransferOptions.Size = New System.Drawing.Size(577, 133)
        Me.gbDataTransferOptions.TabIndex = 10
        Me.gbDataTransferOptions.TabStop = False
        Me.gbDataTransferOptions.Text = "Default Data Processing Method"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(88, 99)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(274, 13)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "(Set the default Email setting on the ""Email Settings"" tab)"
        '
        'RBTransfer
        '
        Me.RBTransfer.AutoSize = True
        Me.RBTransfer.Location = New System.Drawing.Point(30, 52)
        Me.RBTransfer.Name = "RBTransfer"
        Me.RBTransfer.Size = New System.Drawing.Size(284, 17)
        Me.RBTransfer.TabIndex = 2
        Me.RBTransfer.Text = "Transfer the data to a folder on this computer or server."
        Me.RBTransfer.UseVisualStyleBackColor = True
        '
        'RBEmail
        '
        Me.RBEmail.AutoSize = True
        Me.RBEmail.Location = New System.Drawing.Point(30, 80)
        Me.RBEmail.Name = "RBEmail"
        Me.RBEmail.Size = New System.Drawing.Size(353, 17)
        Me.RBEmail.TabIndex = 1
        Me.RBEmail.Text = "Email the data to another computer for processing at another location."
        Me.RBEmail.UseVisualStyleBackColor = True
        '
        'RBImport
        '
        Me.RBImport.AutoSize = True
        Me.RBImport.Checked = True
        Me.RBImport.Location = New System.Drawing.Point(30, 25)
        Me.RBImport.Name = "RBImport"
        Me.RBImport.Size = New System.Drawing.Size(364, 17)
        Me.RBImport.TabIndex = 0
        Me.RBImport.TabStop = True
        Me.RBImport.Text = "Import the data into the ZalvaRex database on this computer or a server."
        Me.RBImport.UseVisualStyleBackColor = True
        '
        'TabOptions
        '
        Me.TabOptions.Controls.Add(Me.GroupBox8)
        Me.TabOptions.Controls.Add(Me.GroupBox7)
        Me.TabOptions.Controls.Add(Me.GroupBox6)
        Me.TabOptions.Controls.Add(Me.GroupBox5)
        Me.TabOptions.Location = New System.Drawing.Point(4, 22)
        Me.TabOptions.Name = "TabOptions"
        Me.TabOptions.Padding = New System.Windows.Forms.Padding(3)
        Me.TabOptions.Size = New System.Drawing.Size(609, 513)
        Me.TabOptions.TabIndex = 1
        Me.TabOptions.Text = "Options"
        Me.TabOptions.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.BtnExplainDaylight)
        Me.GroupBox8.Controls.Add(Me.LblManualNoteLabel)
        Me.GroupBox8.Controls.Add(Me.LblManualNote)
        Me.GroupBox8.Controls.Add(Me.ChkDayLightManualSet)
        Me.GroupBox8.Controls.Add(Me.DTPDayLightEnds)
        Me.GroupBox8.Controls.Add(Me.DTPDayLightStart)
        Me.GroupBox8.Controls.Add(Me.LblDaylightSavingEnd)
        Me.GroupBox8.Controls.Add(Me.LblDaylightSavingStart)
        Me.GroupBox8.Controls.Add(Me.Label10)
        Me.GroupBox8.Controls.Add(Me.Label11)
        Me.GroupBox8.Controls.Add(Me.ChkAdjustforDayLightSavingTime)
        Me.GroupBox8.Location = New System.Drawing.Point(10, 378)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(569, 116)
        Me.GroupBox8.TabIndex = 32
        Me.GroupBox8.TabStop = False
        '
        'BtnExplainDaylight
        '
        Me.BtnExplainDaylight.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExplainDaylight.Location = New System.Drawing.Point(470, 14)
        Me.BtnExplainDaylight.Name = "BtnExplainDaylight"
        Me.BtnExplainDaylight.Size = New System.Drawing.Size(80, 20)
        Me.BtnExplainDaylight.TabIndex = 39
        Me.BtnExplainDaylight.Text = "Explain..."
        Me.BtnExplainDaylight.UseVisualStyleBackColor = True
        '
        'LblManualNoteLabel
        '
        Me.LblManualNoteLabel.AutoSize = True
        Me.LblManualNoteLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblManualNoteLabel.Location = New System.Drawing.Point(271, 60)
        Me.LblManualNoteLabel.Name = "LblManualNoteLabel"
        Me.LblManualNoteLabel.Size = New System.Drawing.Size(38, 13)
        Me.LblManualNoteLabel.TabIndex = 38
        Me.LblManualNoteLabel.Text = "Note:"
        '
        'LblManualNote
        '
        Me.LblManualNote.Location = New System.Drawing.Point(308, 60)
        Me.LblManualNote.Name = "LblManualNote"
        Me.LblManualNote.Size = New System.Drawing.Size(255, 42)
        Me.LblManualNote.TabIndex = 37
        Me.LblManualNote.Text = "It is recommended that this feature remain unchecked and let your operating syste" & _
            "m determine when daylight saving time starts and end."
        '
        'ChkDayLightManualSet
        '
        Me.ChkDayLightManualSet.AutoSize = True
        Me.ChkDayLightManualSet.Location = New System.Drawing.Point(250, 40)
        Me.ChkDayLightManualSet.Name = "ChkDayLightManualSet"
        Me.ChkDayLightManualSet.Size = New System.Drawing.Size(253, 17)
        Me.ChkDayLightManualSet.TabIndex = 36
        Me.ChkDayLightManualSet.Text = "Manually set the dates for Daylight Saving Time."
        Me.ChkDayLightManualSet.UseVisualStyleBackColor = True
        '
        'DTPDayLightEnds
        '
        Me.DTPDayLightEnds.CustomFormat = "MMMM d, yyyy"
        Me.DTPDayLightEnds.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPDayLightEnds.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTPDayLightEnds.Location = New System.Drawing.Point(98, 73)
        Me.DTPDayLightEnds.Name = "DTPDayLightEnds"
        Me.DTPDayLightEnds.Size = New System.Drawing.Size(129, 20)
        Me.DTPDayLightEnds.TabIndex = 35
        '
        'DTPDayLightStart
        '
        Me.DTPDayLightStart.CustomFormat = "MMMM d, yyyy"
        Me.DTPDayLightStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPDayLightStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTPDayLightStart.Location = New System.Drawing.Point(98, 40)
        Me.DTPDayLightStart.Name = "DTPDayLightStart"
        Me.DTPDayLightStart.Size = New System.Drawing.Size(129, 20)
        Me.DTPDayLightStart.TabIndex = 34
        '
        'LblDaylightSavingEnd
        '
        Me.LblDaylightSavingEnd.AutoSize = True
        Me.LblDaylightSavingEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDaylightSavingEnd.Location = New System.Drawing.Point(48, 77)
        Me.LblDaylightSavingEnd.Name = "LblDaylightSavingEnd"
        Me.LblDaylightSavingEnd.Size = New System.Drawing.Size(39, 13)
        Me.LblDaylightSavingEnd.TabIndex = 33
        Me.LblDaylightSavingEnd.Text = "Ends:"
        '
        'LblDaylightSavingStart
        '
        Me.LblDaylightSavingStart.AutoSize = True
        Me.LblDaylightSavingStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDaylightSavingStart.Location = New System.Drawing.Point(43, 45)
        Me.LblDaylightSavingStart.Name = "LblDaylightSavingStart"
        Me.LblDaylightSavingStart.Size = New System.Drawing.Size(44, 13)
        Me.LblDaylightSavingStart.TabIndex = 32
        Me.LblDaylightSavingStart.Text = "Starts:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(134, -99)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(81, 13)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "Ends:   October"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(131, -121)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(79, 13)
        Me.Label11.TabIndex = 29
        Me.Label11.Text = "Starts:   August"
        '
        'ChkAdjustforDayLightSavingTime
        '
        Me.ChkAdjustforDayLightSavingTime.AutoSize = True
        Me.ChkAdjustforDayLightSavingTime.Location = New System.Drawing.Point(18, 17)
        Me.ChkAdjustforDayLightSavingTime.Name = "ChkAdjustforDayLightSavingTime"
        Me.ChkAdjustforDayLightSavingTime.Size = New System.Drawing.Size(240, 17)
        Me.ChkAdjustforDayLightSavingTime.TabIndex = 31
        Me.ChkAdjustforDayLightSavingTime.Text = "Automatically adjust for Daylight Saving Time."
        Me.ChkAdjustforDayLightSavingTime.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label13)
        Me.GroupBox7.Controls.Add(Me.Label4)
        Me.GroupBox7.Controls.Add(Me.TxtBatteryWarningDays)
        Me.GroupBox7.Controls.Add(Me.LblLowBatteryWarning)
        Me.GroupBox7.Location = New System.Drawing.Point(10, 242)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(569, 130)
        Me.GroupBox7.TabIndex = 31
        Me.GroupBox7.TabStop = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(50, 70)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(38, 13)
        Me.Label13.TabIndex = 34
        Me.Label13.Text = "Note:"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(81, 83)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(454, 44)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = resources.GetString("Label4.Text")
        '
        'TxtBatteryWarningDays
        '
        Me.TxtBatteryWarningDays.Location = New System.Drawing.Point(15, 25)
        Me.TxtBatteryWarningDays.Name = "TxtBatteryWarningDays"
        Me.TxtBatteryWarningDays.Size = New System.Drawing.Size(34, 20)
        Me.TxtBatteryWarningDays.TabIndex = 25
        Me.TxtBatteryWarningDays.Text = "0"
        Me.TxtBatteryWarningDays.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblLowBatteryWarning
        '
        Me.LblLowBatteryWarning.Location = New System.Drawing.Point(55, 28)
        Me.LblLowBatteryWarning.Name = "LblLowBatteryWarning"
        Me.LblLowBatteryWarning.Size = New System.Drawing.Size(492, 32)
        Me.LblLowBatteryWarning.TabIndex = 24
        Me.LblLowBatteryWarning.Text = "Enter the number of days' warning you'd like to receive before the batteries in " & _
            "your Extreme time clock are in jeopardy of running out of power."
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label8)
        Me.GroupBox6.Controls.Add(Me.Label9)
        Me.GroupBox6.Controls.Add(Me.ChkArchiveDataFiles)
        Me.GroupBox6.Location = New System.Drawing.Point(10, 125)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(569, 108)
        Me.GroupBox6.TabIndex = 30
        Me.GroupBox6.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(47, 43)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 13)
        Me.Label8.TabIndex = 33
        Me.Label8.Text = "Note:"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(55, 57)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(492, 32)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = resources.GetString("Label9.Text")
        '
        'ChkArchiveDataFiles
        '
        Me.ChkArchiveDataFiles.AutoSize = True
        Me.ChkArchiveDataFiles.Location = New System.Drawing.Point(18, 19)
        Me.ChkArchiveDataFiles.Name = "ChkArchiveDataFiles"
        Me.ChkArchiveDataFiles.Size = New System.Drawing.Size(428, 17)
        Me.ChkArchiveDataFiles.TabIndex = 21
        Me.ChkArchiveDataFiles.Text = "Archive transaction files after importing.  If unchecked transaction files will b" & _
            "e deleted."
        Me.ChkArchiveDataFiles.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.ChkDiscardInvalidiButtons)
        Me.GroupBox5.Location = New System.Drawing.Point(10, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(569, 113)
        Me.GroupBox5.TabIndex = 29
        Me.GroupBox5.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(50, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 13)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "Note:"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(58, 54)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(492, 43)
        Me.Label7.TabIndex = 30
        Me.Label7.Text = resources.GetString("Label7.Text")
        '
        'ChkDiscardInvalidiButtons
        '
        Me.ChkDiscardInvalidiButtons.AutoSize = True
        Me.ChkDiscardInvalidiButtons.Checked = True
        Me.ChkDiscardInvalidiButtons.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkDiscardInvalidiButtons.Location = New System.Drawing.Point(21, 19)
        Me.ChkDiscardInvalidiButtons.Name = "ChkDiscardInvalidiButtons"
        Me.ChkDiscardInvalidiButtons.Size = New System.Drawing.Size(230, 17)
        Me.ChkDiscardInvalidiButtons.TabIndex = 29
        Me.ChkDiscardInvalidiButtons.Text = "Automatically discard unregistered iButtons."
        Me.ChkDiscardInvalidiButtons.UseVisualStyleBackColor = True
        '
        'TabEmail
        '
        Me.TabEmail.Controls.Add(Me.GroupBox2)
        Me.TabEmail.Controls.Add(Me.LblSubject)
        Me.TabEmail.Controls.Add(Me.TxtSubject)
        Me.TabEmail.Controls.Add(Me.Label15)
        Me.TabEmail.Controls.Add(Me.LblSMTP)
        Me.TabEmail.Controls.Add(Me.TxtSMTP)
        Me.TabEmail.Controls.Add(Me.BtnSend)
        Me.TabEmail.Controls.Add(Me.Label14)
        Me.TabEmail.Controls.Add(Me.LblFrom)
        Me.TabEmail.Controls.Add(Me.LblTo)
        Me.TabEmail.Controls.Add(Me.TxtFrom)
        Me.TabEmail.Controls.Add(Me.TxtTo)
        Me.TabEmail.Controls.Add(Me.TxtBody)
        Me.TabEmail.Location = New System.Drawing.Point(4, 22)
        Me.TabEmail.Name = "TabEmail"
        Me.TabEmail.Size = New System.Drawing.Size(609, 513)
        Me.TabEmail.TabIndex = 3
        Me.TabEmail.Text = "Email Settings"
        Me.TabEmail.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.TxtPort)
        Me.GroupBox2.Controls.Add(Me.ChkSSL)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.TxtPassword)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.TxtUsername)
        Me.GroupBox2.Location = New System.Drawing.Point(360, 62)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(212, 203)
        Me.GroupBox2.TabIndex = 25
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Security"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(17, 165)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(33, 14)
        Me.Label16.TabIndex = 34
        Me.Label16.Text = "Port:"
        '
        'TxtPort
        '
        Me.TxtPort.Location = New System.Drawing.Point(56, 162)
        Me.TxtPort.Name = "TxtPort"
        Me.TxtPort.Size = New System.Drawing.Size(50, 20)
        Me.TxtPort.TabIndex = 33
        Me.TxtPort.Text = "25"
        '
        'ChkSSL
        '
        Me.ChkSSL.AutoSize = True
        Me.ChkSSL.Location = New System.Drawing.Point(20, 118)
        Me.ChkSSL.Name = "ChkSSL"
        Me.ChkSSL.Size = New System.Drawing.Size(88, 17)
        Me.ChkSSL.TabIndex = 32
        Me.ChkSSL.Text = "SSL Enabled"
        Me.ChkSSL.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(14, 61)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(66, 14)
        Me.Label18.TabIndex = 31
        Me.Label18.Text = "Password:"
        '
        'TxtPassword
        '
        Me.TxtPassword.Location = New System.Drawing.Point(17, 78)
        Me.TxtPassword.Name = "TxtPassword"
        Me.TxtPassword.Size = New System.Drawing.Size(175, 20)
        Me.TxtPassword.TabIndex = 30
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(14, 21)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(67, 14)
        Me.Label17.TabIndex = 29
        Me.Label17.Text = "Username:"
        '
        'TxtUsername
        '
        Me.TxtUsername.Location = New System.Drawing.Point(17, 38)
        Me.TxtUsername.Name = "TxtUsername"
        Me.TxtUsername.Size = New System.Drawing.Size(175, 20)
        Me.TxtUsername.TabIndex = 28
        '
        'LblSubject
        '
        Me.LblSubject.AutoSize = True
        Me.LblSubject.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSubject.Location = New System.Drawing.Point(39, 210)
        Me.LblSubject.Name = "LblSubject"
        Me.LblSubject.Size = New System.Drawing.Size(51, 14)
        Me.LblSubject.TabIndex = 24
        Me.LblSubject.Text = "Subject:"
        '
        'TxtSubject
        '
        Me.TxtSubject.Location = New System.Drawing.Point(39, 227)
        Me.TxtSubject.Name = "TxtSubject"
        Me.TxtSubject.Size = New System.Drawing.Size(277, 20)
        Me.TxtSubject.TabIndex = 3
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(31, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(509, 29)
        Me.Label15.TabIndex = 22
        Me.Label15.Text = "The following settings will be used as the defaults when sending email from withi" & _
            "n the Extreme Data Manager.   "
        '
        'LblSMTP
        '
        Me.LblSMTP.AutoSize = True
        Me.LblSMTP.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSMTP.Location = New System.Drawing.Point(38, 68)
        Me.LblSMTP.Name = "LblSMTP"
        Me.LblSMTP.Size = New System.Drawing.Size(69, 14)
        Me.LblSMTP.TabIndex = 21
        Me.LblSMTP.Text = "SMTP Host:"
        '
        'TxtSMTP
        '
        Me.TxtSMTP.Location = New System.Drawing.Point(40, 85)
        Me.TxtSMTP.Name = "TxtSMTP"
        Me.TxtSMTP.Size = New System.Drawing.Size(277, 20)
        Me.TxtSMTP.TabIndex = 0
        '
        'BtnSend
        '
        Me.BtnSend.Location = New System.Drawing.Point(41, 466)
        Me.BtnSend.Name = "BtnSend"
        Me.BtnSend.Size = New System.Drawing.Size(102, 25)
        Me.BtnSend.TabIndex = 19
        Me.BtnSend.Text = "Send Test"
        Me.BtnSend.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(39, 264)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(61, 14)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "Message:"
        '
        'LblFrom
        '
        Me.LblFrom.AutoSize = True
        Me.LblFrom.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFrom.Location = New System.Drawing.Point(39, 157)
        Me.LblFrom.Name = "LblFrom"
        Me.LblFrom.Size = New System.Drawing.Size(39, 14)
        Me.LblFrom.TabIndex = 14
        Me.LblFrom.Text = "From:"
        '
        'LblTo
        '
        Me.LblTo.AutoSize = True
        Me.LblTo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTo.Location = New System.Drawing.Point(36, 112)
        Me.LblTo.Name = "LblTo"
        Me.LblTo.Size = New System.Drawing.Size(23, 14)
        Me.LblTo.TabIndex = 13
        Me.LblTo.Text = "To:"
        '
        'TxtFrom
        '
        Me.TxtFrom.Location = New System.Drawing.Point(39, 174)
        Me.TxtFrom.Name = "TxtFrom"
        Me.TxtFrom.Size = New System.Drawing.Size(277, 20)
        Me.TxtFrom.TabIndex = 2
        '
        'TxtTo
        '
        Me.TxtTo.Location = New System.Drawing.Point(39, 129)
        Me.TxtTo.Name = "TxtTo"
        Me.TxtTo.Size = New System.Drawing.Size(277, 20)
        Me.TxtTo.TabIndex = 1
        '
        'TxtBody
        '
        Me.TxtBody.Location = New System.Drawing.Point(39, 281)
        Me.TxtBody.Multiline = True
        Me.TxtBody.Name = "TxtBody"
        Me.TxtBody.Size = New System.Drawing.Size(533, 169)
        Me.TxtBody.TabIndex = 4
        '
        'DiaPreferences
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(644, 606)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DiaPreferences"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "System Settings"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabData.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.gbDataTransferOptions.ResumeLayout(False)
        Me.gbDataTransferOptions.PerformLayout()
        Me.TabOptions.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabEmail.ResumeLayout(False)
        Me.TabEmail.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents FBDImportPath As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents FBDFileStore As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabData As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnBrowse As System.Windows.Forms.Button
    Friend WithEvents TxtSourceDataPath As System.Windows.Forms.TextBox
    Friend WithEvents RBDataFolder As System.Windows.Forms.RadioButton
    Friend WithEvents RBUSB As System.Windows.Forms.RadioButton
    Friend WithEvents gbDataTransferOptions As System.Windows.Forms.GroupBox
    Friend WithEvents RBTransfer As System.Windows.Forms.RadioButton
    Friend WithEvents RBEmail As System.Windows.Forms.RadioButton
    Friend WithEvents RBImport As System.Windows.Forms.RadioButton
    Friend WithEvents TabOptions As System.Windows.Forms.TabPage
    Friend WithEvents TabEmail As System.Windows.Forms.TabPage
    Friend WithEvents LblNote1 As System.Windows.Forms.Label
    Friend WithEvents LblNoteUSB As System.Windows.Forms.Label
    Friend WithEvents LblNoteDataFolder As System.Windows.Forms.Label
    Friend WithEvents LblDataFolderNote2 As System.Windows.Forms.Label
    Friend WithEvents LblUSBNote2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtFileStorePath As System.Windows.Forms.TextBox
    Friend WithEvents BtnBrowseStore As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ChkDiscardInvalidiButtons As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ChkArchiveDataFiles As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtBatteryWarningDays As System.Windows.Forms.TextBox
    Friend WithEvents LblLowBatteryWarning As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ChkAdjustforDayLightSavingTime As System.Windows.Forms.CheckBox
    Friend WithEvents LblDaylightSavingEnd As System.Windows.Forms.Label
    Friend WithEvents LblDaylightSavingStart As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents LblFrom As System.Windows.Forms.Label
    Friend WithEvents LblTo As System.Windows.Forms.Label
    Friend WithEvents TxtFrom As System.Windows.Forms.TextBox
    Friend WithEvents TxtTo As System.Windows.Forms.TextBox
    Friend WithEvents TxtBody As System.Windows.Forms.TextBox
    Friend WithEvents BtnSend As System.Windows.Forms.Button
    Friend WithEvents LblSMTP As System.Windows.Forms.Label
    Friend WithEvents TxtSMTP As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents LblSubject As System.Windows.Forms.Label
    Friend WithEvents TxtSubject As System.Windows.Forms.TextBox
    Friend WithEvents BtnFindUSB As System.Windows.Forms.Button
    Friend WithEvents TxtUSB As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents DTPDayLightEnds As System.Windows.Forms.DateTimePicker
    Friend WithEvents DTPDayLightStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents ChkDayLightManualSet As System.Windows.Forms.CheckBox
    Friend WithEvents LblManualNoteLabel As System.Windows.Forms.Label
    Friend WithEvents LblManualNote As System.Windows.Forms.Label
    Friend WithEvents BtnExplainDaylight As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TxtPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TxtUsername As System.Windows.Forms.TextBox
    Friend WithEvents ChkSSL As System.Windows.Forms.CheckBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TxtPort As System.Windows.Forms.TextBox

End Class
