<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiaAdvanced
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
        Me.BtnSubtractFromTail = New System.Windows.Forms.Button()
        Me.NUDSubtractFromTail = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NUDTail = New System.Windows.Forms.NumericUpDown()
        Me.BtnSetAddressLocations = New System.Windows.Forms.Button()
        Me.NUDHead = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.NUDAddtoHead = New System.Windows.Forms.NumericUpDown()
        Me.BtnAddtoHead = New System.Windows.Forms.Button()
        Me.BtnResetMemory = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.NUDSubtractFromTail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDTail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDHead, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDAddtoHead, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnSubtractFromTail
        '
        Me.BtnSubtractFromTail.Location = New System.Drawing.Point(44, 57)
        Me.BtnSubtractFromTail.Name = "BtnSubtractFromTail"
        Me.BtnSubtractFromTail.Size = New System.Drawing.Size(118, 23)
        Me.BtnSubtractFromTail.TabIndex = 2
        Me.BtnSubtractFromTail.Text = "Get Transactions"
        Me.BtnSubtractFromTail.UseVisualStyleBackColor = True
        '
        'NUDSubtractFromTail
        '
        Me.NUDSubtractFromTail.Location = New System.Drawing.Point(224, 60)
        Me.NUDSubtractFromTail.Maximum = New Decimal(New Integer() {110000, 0, 0, 0})
        Me.NUDSubtractFromTail.Name = "NUDSubtractFromTail"
        Me.NUDSubtractFromTail.Size = New System.Drawing.Size(68, 20)
        Me.NUDSubtractFromTail.TabIndex = 4
        Me.NUDSubtractFromTail.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(385, 38)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Set the number of transactions you wish to retrieve from the station by setting t" & _
            "he memory pointer back."
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(171, 123)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 264)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(257, 14)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Set the beginng and ending memory location."
        Me.Label3.Visible = False
        '
        'NUDTail
        '
        Me.NUDTail.Location = New System.Drawing.Point(221, 284)
        Me.NUDTail.Maximum = New Decimal(New Integer() {110000, 0, 0, 0})
        Me.NUDTail.Name = "NUDTail"
        Me.NUDTail.Size = New System.Drawing.Size(68, 20)
        Me.NUDTail.TabIndex = 8
        Me.NUDTail.Visible = False
        '
        'BtnSetAddressLocations
        '
        Me.BtnSetAddressLocations.Location = New System.Drawing.Point(41, 281)
        Me.BtnSetAddressLocations.Name = "BtnSetAddressLocations"
        Me.BtnSetAddressLocations.Size = New System.Drawing.Size(118, 23)
        Me.BtnSetAddressLocations.TabIndex = 7
        Me.BtnSetAddressLocations.Text = "Set Memory"
        Me.BtnSetAddressLocations.UseVisualStyleBackColor = True
        Me.BtnSetAddressLocations.Visible = False
        '
        'NUDHead
        '
        Me.NUDHead.Location = New System.Drawing.Point(341, 284)
        Me.NUDHead.Maximum = New Decimal(New Integer() {110000, 0, 0, 0})
        Me.NUDHead.Name = "NUDHead"
        Me.NUDHead.Size = New System.Drawing.Size(68, 20)
        Me.NUDHead.TabIndex = 10
        Me.NUDHead.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NUDHead.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(174, 286)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 14)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Begin:"
        Me.Label4.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(305, 288)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 14)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "End:"
        Me.Label5.Visible = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 169)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(388, 36)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Set the number of transactions you wish to retrieve from the station by setting t" & _
            "he memory pointer ahead."
        Me.Label6.Visible = False
        '
        'NUDAddtoHead
        '
        Me.NUDAddtoHead.Location = New System.Drawing.Point(221, 211)
        Me.NUDAddtoHead.Maximum = New Decimal(New Integer() {110000, 0, 0, 0})
        Me.NUDAddtoHead.Name = "NUDAddtoHead"
        Me.NUDAddtoHead.Size = New System.Drawing.Size(68, 20)
        Me.NUDAddtoHead.TabIndex = 14
        Me.NUDAddtoHead.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NUDAddtoHead.Visible = False
        '
        'BtnAddtoHead
        '
        Me.BtnAddtoHead.Location = New System.Drawing.Point(41, 208)
        Me.BtnAddtoHead.Name = "BtnAddtoHead"
        Me.BtnAddtoHead.Size = New System.Drawing.Size(118, 23)
        Me.BtnAddtoHead.TabIndex = 13
        Me.BtnAddtoHead.Text = "Get Transactions"
        Me.BtnAddtoHead.UseVisualStyleBackColor = True
        Me.BtnAddtoHead.Visible = False
        '
        'BtnResetMemory
        '
        Me.BtnResetMemory.Location = New System.Drawing.Point(81, 370)
        Me.BtnResetMemory.Name = "BtnResetMemory"
        Me.BtnResetMemory.Size = New System.Drawing.Size(118, 23)
        Me.BtnResetMemory.TabIndex = 1
        Me.BtnResetMemory.Text = "Reset Station Memory"
        Me.BtnResetMemory.UseVisualStyleBackColor = True
        Me.BtnResetMemory.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(52, 353)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(203, 14)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Reset the stations memory to zero."
        Me.Label2.Visible = False
        '
        'DiaAdvanced
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(435, 167)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.NUDAddtoHead)
        Me.Controls.Add(Me.BtnAddtoHead)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.NUDHead)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.NUDTail)
        Me.Controls.Add(Me.BtnSetAddressLocations)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NUDSubtractFromTail)
        Me.Controls.Add(Me.BtnSubtractFromTail)
        Me.Controls.Add(Me.BtnResetMemory)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DiaAdvanced"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Advanced Station Functions"
        CType(Me.NUDSubtractFromTail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDTail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDHead, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDAddtoHead, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnSubtractFromTail As System.Windows.Forms.Button
    Friend WithEvents NUDSubtractFromTail As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NUDTail As System.Windows.Forms.NumericUpDown
    Friend WithEvents BtnSetAddressLocations As System.Windows.Forms.Button
    Friend WithEvents NUDHead As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents NUDAddtoHead As System.Windows.Forms.NumericUpDown
    Friend WithEvents BtnAddtoHead As System.Windows.Forms.Button
    Friend WithEvents BtnResetMemory As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
