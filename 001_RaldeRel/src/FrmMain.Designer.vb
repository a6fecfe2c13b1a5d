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
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuImport = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuTransfer = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuEmail = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuViewTransactions = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuStation = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuAddStation = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuDateTime = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuRename = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuNote = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuProperties = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuTestDaylight = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.LvwStations = New System.Windows.Forms.ListView()
        Me.ColName = New System.Windows.Forms.ColumnHeader()
        Me.ColSerial = New System.Windows.Forms.ColumnHeader()
        Me.ColCompany = New System.Windows.Forms.ColumnHeader()
        Me.ColHeadTail = New System.Windows.Forms.ColumnHeader()
        Me.LblFiles = New System.Windows.Forms.Label()
        Me.BtnProcess = New System.Windows.Forms.Button()
        Me.TmrRefresh = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuFile, Me.MnuStation, Me.MnuHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(584, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'MnuFile
        '
        Me.MnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuImport, Me.MnuTransfer, Me.MnuEmail, Me.MnuSettings, Me.MnuViewTransactions, Me.MnuExit})
        Me.MnuFile.Name = "MnuFile"
        Me.MnuFile.Text = "&File"
        '
        'MnuImport
        '
        Me.MnuImport.Name = "MnuImport"
        Me.MnuImport.Text = "&Import Data..."
        '
        'MnuTransfer
        '
        Me.MnuTransfer.Name = "MnuTransfer"
        Me.MnuTransfer.Text = "&Transfer Data..."
        '
        'MnuEmail
        '
        Me.MnuEmail.Name = "MnuEmail"
        Me.MnuEmail.Text = "&Email Data..."
        '
        'MnuSettings
        '
        Me.MnuSettings.Name = "MnuSettings"
        Me.MnuSettings.Text = "&Settings..."
        '
        'MnuViewTransactions
        '
        Me.MnuViewTransactions.Name = "MnuViewTransactions"
        Me.MnuViewTransactions.Text = "&View Transactions"
        '
        'MnuExit
        '
        Me.MnuExit.Name = "MnuExit"
        Me.MnuExit.Text = "E&xit"
        '
        'MnuStation
        '
        Me.MnuStation.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuAddStation, Me.MnuDateTime, Me.MnuRename, Me.MnuNote, Me.MnuProperties})
        Me.MnuStation.Name = "MnuStation"
        Me.MnuStation.Text = "&Station"
        '
        'MnuAddStation
        '
        Me.MnuAddStation.Name = "MnuAddStation"
        Me.MnuAddStation.Text = "&Add Station..."
        '
        'MnuDateTime
        '
        Me.MnuDateTime.Name = "MnuDateTime"
        Me.MnuDateTime.Text = "Set &Date and Time..."
        '
        'MnuRename
        '
        Me.MnuRename.Name = "MnuRename"
        Me.MnuRename.Text = "&Rename..."
        '
        'MnuNote
        '
        Me.MnuNote.Name = "MnuNote"
        Me.MnuNote.Text = "&Note..."
        '
        'MnuProperties
        '
        Me.MnuProperties.Name = "MnuProperties"
        Me.MnuProperties.Text = "&Properties..."
        '
        'MnuHelp
        '
        Me.MnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuTestDaylight, Me.MnuAbout})
        Me.MnuHelp.Name = "MnuHelp"
        Me.MnuHelp.Text = "&Help"
        '
        'MnuTestDaylight
        '
        Me.MnuTestDaylight.Name = "MnuTestDaylight"
        Me.MnuTestDaylight.Text = "&Test Daylight Saving..."
        '
        'MnuAbout
        '
        Me.MnuAbout.Name = "MnuAbout"
        Me.MnuAbout.Text = "&About..."
        '
        'LvwStations
        '
        Me.LvwStations.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LvwStations.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColName, Me.ColSerial, Me.ColCompany, Me.ColHeadTail})
        Me.LvwStations.FullRowSelect = True
        Me.LvwStations.HideSelection = False
        Me.LvwStations.Location = New System.Drawing.Point(12, 36)
        Me.LvwStations.MultiSelect = False
        Me.LvwStations.Name = "LvwStations"
        Me.LvwStations.Size = New System.Drawing.Size(560, 280)
        Me.LvwStations.TabIndex = 1
        Me.LvwStations.UseCompatibleStateImageBehavior = False
        Me.LvwStations.View = System.Windows.Forms.View.Details
        '
        'ColName
        '
        Me.ColName.Text = "Station"
        Me.ColName.Width = 150
        '
        'ColSerial
        '
        Me.ColSerial.Text = "Serial Number"
        Me.ColSerial.Width = 100
        '
        'ColCompany
        '
        Me.ColCompany.Text = "Company"
        Me.ColCompany.Width = 150
        '
        'ColHeadTail
        '
        Me.ColHeadTail.Text = "Head/Tail"
        Me.ColHeadTail.Width = 120
        '
        'LblFiles
        '
        Me.LblFiles.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LblFiles.Location = New System.Drawing.Point(12, 328)
        Me.LblFiles.Name = "LblFiles"
        Me.LblFiles.Size = New System.Drawing.Size(420, 23)
        Me.LblFiles.TabIndex = 2
        Me.LblFiles.Text = "Data files: 0"
        '
        'BtnProcess
        '
        Me.BtnProcess.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnProcess.Location = New System.Drawing.Point(452, 324)
        Me.BtnProcess.Name = "BtnProcess"
        Me.BtnProcess.Size = New System.Drawing.Size(120, 27)
        Me.BtnProcess.TabIndex = 3
        Me.BtnProcess.Text = "Process Data..."
        '
        'TmrRefresh
        '
        Me.TmrRefresh.Interval = 500
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 362)
        Me.Controls.Add(Me.BtnProcess)
        Me.Controls.Add(Me.LblFiles)
        Me.Controls.Add(Me.LvwStations)
        Me.Controls.Add(Me.MenuStrip1)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FrmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZalvaRex Extreme Data Manager"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuImport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuTransfer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuEmail As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuViewTransactions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuStation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuAddStation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuDateTime As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuRename As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuNote As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuProperties As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuTestDaylight As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LvwStations As System.Windows.Forms.ListView
    Friend WithEvents ColName As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColSerial As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColCompany As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColHeadTail As System.Windows.Forms.ColumnHeader
    Friend WithEvents LblFiles As System.Windows.Forms.Label
    Friend WithEvents BtnProcess As System.Windows.Forms.Button
    Friend WithEvents TmrRefresh As System.Windows.Forms.Timer

End Class
