<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiaVersionSelection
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
        Me.btnContinue = New System.Windows.Forms.Button()
        Me.rbRetail = New System.Windows.Forms.RadioButton()
        Me.rbProfessional = New System.Windows.Forms.RadioButton()
        Me.rbEnterprise = New System.Windows.Forms.RadioButton()
        Me.lblHeaderText = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnContinue
        '
        Me.btnContinue.Location = New System.Drawing.Point(149, 196)
        Me.btnContinue.Name = "btnContinue"
        Me.btnContinue.Size = New System.Drawing.Size(75, 23)
        Me.btnContinue.TabIndex = 0
        Me.btnContinue.Text = "OK"
        Me.btnContinue.UseVisualStyleBackColor = True
        '
        'rbRetail
        '
        Me.rbRetail.AutoSize = True
        Me.rbRetail.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbRetail.Location = New System.Drawing.Point(69, 61)
        Me.rbRetail.Name = "rbRetail"
        Me.rbRetail.Size = New System.Drawing.Size(54, 20)
        Me.rbRetail.TabIndex = 1
        Me.rbRetail.Text = "Retail"
        Me.rbRetail.UseVisualStyleBackColor = True
        '
        'rbProfessional
        '
        Me.rbProfessional.AutoSize = True
        Me.rbProfessional.Checked = True
        Me.rbProfessional.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbProfessional.Location = New System.Drawing.Point(69, 106)
        Me.rbProfessional.Name = "rbProfessional"
        Me.rbProfessional.Size = New System.Drawing.Size(86, 20)
        Me.rbProfessional.TabIndex = 2
        Me.rbProfessional.TabStop = True
        Me.rbProfessional.Text = "Professional"
        Me.rbProfessional.UseVisualStyleBackColor = True
        '
        'rbEnterprise
        '
        Me.rbEnterprise.AutoSize = True
        Me.rbEnterprise.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbEnterprise.Location = New System.Drawing.Point(69, 149)
        Me.rbEnterprise.Name = "rbEnterprise"
        Me.rbEnterprise.Size = New System.Drawing.Size(79, 20)
        Me.rbEnterprise.TabIndex = 3
        Me.rbEnterprise.Text = "Enterprise"
        Me.rbEnterprise.UseVisualStyleBackColor = True
        '
        'lblHeaderText
        '
        Me.lblHeaderText.AutoSize = True
        Me.lblHeaderText.Font = New System.Drawing.Font("Trebuchet MS", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeaderText.Location = New System.Drawing.Point(34, 20)
        Me.lblHeaderText.Name = "lblHeaderText"
        Me.lblHeaderText.Size = New System.Drawing.Size(274, 18)
        Me.lblHeaderText.TabIndex = 4
        Me.lblHeaderText.Text = "Select the version you want to evaluate. "
        '
        'DiaVersionSelection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(381, 241)
        Me.Controls.Add(Me.lblHeaderText)
        Me.Controls.Add(Me.rbEnterprise)
        Me.Controls.Add(Me.rbProfessional)
        Me.Controls.Add(Me.rbRetail)
        Me.Controls.Add(Me.btnContinue)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "DiaVersionSelection"
        Me.Text = "Version Selection"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnContinue As System.Windows.Forms.Button
    Friend WithEvents rbRetail As System.Windows.Forms.RadioButton
    Friend WithEvents rbProfessional As System.Windows.Forms.RadioButton
    Friend WithEvents rbEnterprise As System.Windows.Forms.RadioButton
    Friend WithEvents lblHeaderText As System.Windows.Forms.Label
End Class
