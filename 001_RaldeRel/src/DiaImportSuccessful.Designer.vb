<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiaImportSuccessful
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
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblNewCount = New System.Windows.Forms.Label
        Me.LblTitle = New System.Windows.Forms.Label
        Me.lblNumofRecs = New System.Windows.Forms.Label
        Me.lblDuplicates = New System.Windows.Forms.Label
        Me.lblDupCount = New System.Windows.Forms.Label
        Me.lblTotalCount = New System.Windows.Forms.Label
        Me.lblOrphanCount = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(208, 362)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(35, 168)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(394, 14)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Transactions were successfully imported into the ZalvaRex database."
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(94, 216)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(205, 14)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Number of Transactions Imported:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNewCount
        '
        Me.lblNewCount.BackColor = System.Drawing.Color.Transparent
        Me.lblNewCount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewCount.Location = New System.Drawing.Point(317, 216)
        Me.lblNewCount.Name = "lblNewCount"
        Me.lblNewCount.Size = New System.Drawing.Size(35, 14)
        Me.lblNewCount.TabIndex = 4
        Me.lblNewCount.Text = "000"
        Me.lblNewCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTitle
        '
        Me.LblTitle.AutoSize = True
        Me.LblTitle.BackColor = System.Drawing.Color.Transparent
        Me.LblTitle.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.ForeColor = System.Drawing.Color.White
        Me.LblTitle.Location = New System.Drawing.Point(287, 27)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(117, 22)
        Me.LblTitle.TabIndex = 8
        Me.LblTitle.Text = "Data Import"
        '
        'lblNumofRecs
        '
        Me.lblNumofRecs.BackColor = System.Drawing.Color.Transparent
        Me.lblNumofRecs.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumofRecs.Location = New System.Drawing.Point(94, 305)
        Me.lblNumofRecs.Name = "lblNumofRecs"
        Me.lblNumofRecs.Size = New System.Drawing.Size(205, 14)
        Me.lblNumofRecs.TabIndex = 9
        Me.lblNumofRecs.Text = "Total Number of Transactions:"
        Me.lblNumofRecs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDuplicates
        '
        Me.lblDuplicates.BackColor = System.Drawing.Color.Transparent
        Me.lblDuplicates.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDuplicates.Location = New System.Drawing.Point(94, 243)
        Me.lblDuplicates.Name = "lblDuplicates"
        Me.lblDuplicates.Size = New System.Drawing.Size(205, 14)
        Me.lblDuplicates.TabIndex = 10
        Me.lblDuplicates.Text = "Number of Duplicate Transactions:"
        Me.lblDuplicates.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDupCount
        '
        Me.lblDupCount.BackColor = System.Drawing.Color.Transparent
        Me.lblDupCount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDupCount.Location = New System.Drawing.Point(317, 243)
        Me.lblDupCount.Name = "lblDupCount"
        Me.lblDupCount.Size = New System.Drawing.Size(35, 14)
        Me.lblDupCount.TabIndex = 11
        Me.lblDupCount.Text = "000"
        Me.lblDupCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotalCount
        '
        Me.lblTotalCount.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalCount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalCount.Location = New System.Drawing.Point(317, 305)
        Me.lblTotalCount.Name = "lblTotalCount"
        Me.lblTotalCount.Size = New System.Drawing.Size(35, 14)
        Me.lblTotalCount.TabIndex = 12
        Me.lblTotalCount.Text = "000"
        Me.lblTotalCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOrphanCount
        '
        Me.lblOrphanCount.BackColor = System.Drawing.Color.Transparent
        Me.lblOrphanCount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrphanCount.Location = New System.Drawing.Point(317, 268)
        Me.lblOrphanCount.Name = "lblOrphanCount"
        Me.lblOrphanCount.Size = New System.Drawing.Size(35, 14)
        Me.lblOrphanCount.TabIndex = 15
        Me.lblOrphanCount.Text = "000"
        Me.lblOrphanCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(94, 268)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(205, 14)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Number of Orphan Transactions:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DiaImportSuccessful
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.watermark3
        Me.ClientSize = New System.Drawing.Size(599, 423)
        Me.Controls.Add(Me.lblOrphanCount)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblTotalCount)
        Me.Controls.Add(Me.lblDupCount)
        Me.Controls.Add(Me.lblDuplicates)
        Me.Controls.Add(Me.lblNumofRecs)
        Me.Controls.Add(Me.LblTitle)
        Me.Controls.Add(Me.lblNewCount)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.OK_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DiaImportSuccessful"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblNewCount As System.Windows.Forms.Label
    Friend WithEvents LblTitle As System.Windows.Forms.Label
    Friend WithEvents lblNumofRecs As System.Windows.Forms.Label
    Friend WithEvents lblDuplicates As System.Windows.Forms.Label
    Friend WithEvents lblDupCount As System.Windows.Forms.Label
    Friend WithEvents lblTotalCount As System.Windows.Forms.Label
    Friend WithEvents lblOrphanCount As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label

End Class
