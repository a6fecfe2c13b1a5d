<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDeletePast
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDeletePast))
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.lblPayPeriods = New System.Windows.Forms.Label
        Me.lstTimePeriods = New System.Windows.Forms.ListBox
        Me.lblCompanies = New System.Windows.Forms.Label
        Me.cboxCompanies = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDelete.Location = New System.Drawing.Point(31, 296)
        Me.btnDelete.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(305, 38)
        Me.btnDelete.TabIndex = 45
        Me.btnDelete.Text = "Delete selected Time Period"
        Me.btnDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(149, 364)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(73, 33)
        Me.btnClose.TabIndex = 42
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'lblPayPeriods
        '
        Me.lblPayPeriods.AutoSize = True
        Me.lblPayPeriods.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPayPeriods.Location = New System.Drawing.Point(17, 76)
        Me.lblPayPeriods.Name = "lblPayPeriods"
        Me.lblPayPeriods.Size = New System.Drawing.Size(221, 16)
        Me.lblPayPeriods.TabIndex = 49
        Me.lblPayPeriods.Text = "Select Extracted Time Period to delete:"
        '
        'lstTimePeriods
        '
        Me.lstTimePeriods.FormattingEnabled = True
        Me.lstTimePeriods.HorizontalScrollbar = True
        Me.lstTimePeriods.ItemHeight = 16
        Me.lstTimePeriods.Location = New System.Drawing.Point(20, 95)
        Me.lstTimePeriods.Name = "lstTimePeriods"
        Me.lstTimePeriods.Size = New System.Drawing.Size(331, 180)
        Me.lstTimePeriods.TabIndex = 48
        '
        'lblCompanies
        '
        Me.lblCompanies.AutoSize = True
        Me.lblCompanies.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompanies.Location = New System.Drawing.Point(17, 19)
        Me.lblCompanies.Name = "lblCompanies"
        Me.lblCompanies.Size = New System.Drawing.Size(62, 16)
        Me.lblCompanies.TabIndex = 47
        Me.lblCompanies.Text = "Company:"
        '
        'cboxCompanies
        '
        Me.cboxCompanies.FormattingEnabled = True
        Me.cboxCompanies.Location = New System.Drawing.Point(20, 38)
        Me.cboxCompanies.Name = "cboxCompanies"
        Me.cboxCompanies.Size = New System.Drawing.Size(331, 24)
        Me.cboxCompanies.TabIndex = 46
        '
        'FrmDeletePast
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(375, 414)
        Me.Controls.Add(Me.lblPayPeriods)
        Me.Controls.Add(Me.lstTimePeriods)
        Me.Controls.Add(Me.lblCompanies)
        Me.Controls.Add(Me.cboxCompanies)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnClose)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmDeletePast"
        Me.Text = "Delete Extracted Time Periods"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblPayPeriods As System.Windows.Forms.Label
    Friend WithEvents lstTimePeriods As System.Windows.Forms.ListBox
    Friend WithEvents lblCompanies As System.Windows.Forms.Label
    Friend WithEvents cboxCompanies As System.Windows.Forms.ComboBox
End Class
