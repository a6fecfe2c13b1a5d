Public Class WiziButtons

    ''' <summary>
    ''' Saves the new station into tbl4520; the pages before it only collect its settings, so a
    ''' Cancel on any page leaves the database as it was.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Dim tbl4520 As New dsNetworkTableAdapters.tbl4520TableAdapter

        Try
            tbl4520.Insert(VetroNew.LogicalName, VetroNew.ModelNumber + "-" + VetroNew.SerialNumber, "", VetroNew.MfgDateTime, VetroNew.FirmwareVersion, "", VetroNew.IPAddress, VetroNew.SubNetMask, VetroNew.MACAddress, VetroNew.Password)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
