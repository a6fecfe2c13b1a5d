<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSplashScreen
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSplashScreen))
		Me.PictureProcess = New System.Windows.Forms.PictureBox()
		CType(Me.PictureProcess, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'PictureProcess
		'
		Me.PictureProcess.BackColor = System.Drawing.Color.Transparent
		Me.PictureProcess.Image = Global.FenlaLor.My.Resources.Resources.LoadingBarwhite
		Me.PictureProcess.Location = New System.Drawing.Point(25, 368)
		Me.PictureProcess.Name = "PictureProcess"
		Me.PictureProcess.Size = New System.Drawing.Size(164, 24)
		Me.PictureProcess.TabIndex = 18
		Me.PictureProcess.TabStop = False
		'
		'FrmSplashScreen
		'
		Me.BackColor = System.Drawing.Color.White
		Me.BackgroundImage = Global.FenlaLor.My.Resources.Resources.ImgSplash
		Me.ClientSize = New System.Drawing.Size(626, 456)
		Me.Controls.Add(Me.PictureProcess)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Name = "FrmSplashScreen"
		CType(Me.PictureProcess, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub

	Friend WithEvents PictureProcess As System.Windows.Forms.PictureBox

End Class
