''' <summary>
''' Phone activation: shows the number to call and the serial number to read out. OK when the
''' call has activated the software, Cancel to go back.
''' </summary>
Public Class DiaPhoneActivation

    Public Sub New()
        Me.New(RegMod.tpSerialNumber)
    End Sub

    Public Sub New(ByVal serialNumber As String)
        InitializeComponent()
        lblSerialNumber.Text = serialNumber
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
