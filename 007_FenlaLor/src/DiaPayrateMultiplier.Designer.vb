<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiaPayrateMultiplier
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
        Me.btnOK = New System.Windows.Forms.Button()
        Me.rbMulitplier = New System.Windows.Forms.RadioButton()
        Me.rbPayAmounts = New System.Windows.Forms.RadioButton()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(185, 114)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(92, 29)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'rbMulitplier
        '
        Me.rbMulitplier.AutoSize = True
        Me.rbMulitplier.Checked = True
        Me.rbMulitplier.Location = New System.Drawing.Point(55, 23)
        Me.rbMulitplier.Name = "rbMulitplier"
        Me.rbMulitplier.Size = New System.Drawing.Size(337, 20)
        Me.rbMulitplier.TabIndex = 1
        Me.rbMulitplier.TabStop = True
        Me.rbMulitplier.Text = "Use Overtime Policy Payrate Multiplier to calculate pay totals."
        Me.rbMulitplier.UseVisualStyleBackColor = True
        '
        'rbPayAmounts
        '
        Me.rbPayAmounts.AutoSize = True
        Me.rbPayAmounts.Location = New System.Drawing.Point(55, 64)
        Me.rbPayAmounts.Name = "rbPayAmounts"
        Me.rbPayAmounts.Size = New System.Drawing.Size(367, 20)
        Me.rbPayAmounts.TabIndex = 2
        Me.rbPayAmounts.Text = "Use Pay Rate values in each Employee Profile to calculate pay totals."
        Me.rbPayAmounts.UseVisualStyleBackColor = True
        '
        'DiaPayrateMultiplier
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(462, 165)
        Me.Controls.Add(Me.rbPayAmounts)
        Me.Controls.Add(Me.rbMulitplier)
        Me.Controls.Add(Me.btnOK)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "DiaPayrateMultiplier"
        Me.Text = "Pay Rate or Multiplier Setup"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents rbMulitplier As System.Windows.Forms.RadioButton
    Friend WithEvents rbPayAmounts As System.Windows.Forms.RadioButton
End Class
