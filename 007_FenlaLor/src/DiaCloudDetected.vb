Public Class DiaCloudDetected

    Private DP As String

    Private Sub DiaCloudServiceQuestion_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        txtDropBoxLocation.Text = DP
    End Sub

    Public Sub New(ByVal DataPath As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        DP = DataPath

    End Sub


    ''' <summary>
    ''' Saves the path passed to the constructor. The Retry button closes without saving.
    ''' </summary>
    Private Sub btnContinue_Click(sender As System.Object, e As System.EventArgs) Handles btnContinue.Click
        'Save the Path
        tpCloudWizardMod.tpCloudPath.Root = txtDropBoxLocation.Text
        tpCloudWizardMod.tpSetZalvaRexCloudPath(tpCloudWizardMod.tpCloudPath.Root)


    End Sub

End Class
