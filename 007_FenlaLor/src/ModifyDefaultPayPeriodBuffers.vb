''' <summary>
''' A dialog for the default in and out pay-period buffers. Load reads them from taTblSystem, and OK
''' saves them there and to tpSysInfo so the running session uses them at once.
''' </summary>
Public Class ModifyDefaultPayPeriodBuffers

   
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        'Change/save default value (tblSystem) 
        taTblSystem.SetInBuffer(System.Convert.ToInt16(numUDInBuffer.Value))
        ' Convert.ToInt16 rounds the decimal value and throws if it falls outside the Int16 range.
        taTblSystem.SetOutBuffer(System.Convert.ToInt16(numUDOutBuffer.Value))
        'Change runtime value 
        tpSysInfo.InBuffer = numUDInBuffer.Value
        tpSysInfo.OutBuffer = numUDOutBuffer.Value

        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub

    Private Sub ModifyDefaultPayPeriodBuffers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        numUDInBuffer.Value = taTblSystem.GetInBuffer
        numUDOutBuffer.Value = taTblSystem.GetOutBuffer
    End Sub


End Class
