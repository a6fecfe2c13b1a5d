<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiaExportTransactions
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
        Me.lblFileName = New System.Windows.Forms.Label
        Me.lblFileLocation = New System.Windows.Forms.Label
        Me.btnBrowse = New System.Windows.Forms.Button
        Me.btnExport = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.lblExportFileName = New System.Windows.Forms.Label
        Me.lblFileDirectory = New System.Windows.Forms.Label
        Me.fbdFileLocation = New System.Windows.Forms.FolderBrowserDialog
        Me.SuspendLayout()
        '
        'lblFileName
        '
        Me.lblFileName.AutoSize = True
        Me.lblFileName.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFileName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblFileName.Location = New System.Drawing.Point(35, 97)
        Me.lblFileName.Name = "lblFileName"
        Me.lblFileName.Size = New System.Drawing.Size(63, 16)
        Me.lblFileName.TabIndex = 16
        Me.lblFileName.Text = "File Name:"
        '
        'lblFileLocation
        '
        Me.lblFileLocation.AutoSize = True
        Me.lblFileLocation.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFileLocation.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblFileLocation.Location = New System.Drawing.Point(35, 34)
        Me.lblFileLocation.Name = "lblFileLocation"
        Me.lblFileLocation.Size = New System.Drawing.Size(98, 16)
        Me.lblFileLocation.TabIndex = 14
        Me.lblFileLocation.Text = "Export Location:"
        '
        'btnBrowse
        '
        Me.btnBrowse.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnBrowse.Font = New System.Drawing.Font("Trebuchet MS", 6.75!)
        Me.btnBrowse.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnBrowse.Location = New System.Drawing.Point(323, 58)
        Me.btnBrowse.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(51, 26)
        Me.btnBrowse.TabIndex = 13
        Me.btnBrowse.Text = "Browse"
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'btnExport
        '
        Me.btnExport.Location = New System.Drawing.Point(296, 188)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(78, 27)
        Me.btnExport.TabIndex = 21
        Me.btnExport.Text = "Export >>"
        Me.btnExport.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(45, 188)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(78, 27)
        Me.btnCancel.TabIndex = 22
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'lblExportFileName
        '
        Me.lblExportFileName.AutoSize = True
        Me.lblExportFileName.Location = New System.Drawing.Point(45, 124)
        Me.lblExportFileName.Name = "lblExportFileName"
        Me.lblExportFileName.Size = New System.Drawing.Size(64, 16)
        Me.lblExportFileName.TabIndex = 23
        Me.lblExportFileName.Text = "XTrans.tpx"
        '
        'lblFileDirectory
        '
        Me.lblFileDirectory.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFileDirectory.Location = New System.Drawing.Point(48, 58)
        Me.lblFileDirectory.Name = "lblFileDirectory"
        Me.lblFileDirectory.Size = New System.Drawing.Size(269, 26)
        Me.lblFileDirectory.TabIndex = 24
        Me.lblFileDirectory.Text = "C:\tpData\Export\"
        Me.lblFileDirectory.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DiaExportTransactions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(397, 246)
        Me.Controls.Add(Me.lblFileDirectory)
        Me.Controls.Add(Me.lblExportFileName)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.lblFileName)
        Me.Controls.Add(Me.lblFileLocation)
        Me.Controls.Add(Me.btnBrowse)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "DiaExportTransactions"
        Me.Text = "Export Transactions"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblFileName As System.Windows.Forms.Label
    Friend WithEvents lblFileLocation As System.Windows.Forms.Label
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents btnExport As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lblExportFileName As System.Windows.Forms.Label
    Friend WithEvents lblFileDirectory As System.Windows.Forms.Label
    Friend WithEvents fbdFileLocation As System.Windows.Forms.FolderBrowserDialog
End Class
