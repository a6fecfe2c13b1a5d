''' <summary>
''' Administrative > Auto Lunch: the minutes worked before an automatic lunch is taken
''' (tblSystem.TimeBeforeAutoLunch) and whether several automatic lunches may be taken in one day
''' (AllowMultipleAutoLunch). The profiles say whether they take an automatic lunch and how long.
''' </summary>
Public Class SetupAutoLunch

    Private taTblSystem As New DSSetupTableAdapters.tblSystemTableAdapter
    Private dtSystem As New DSSetup.tblSystemDataTable

    Private Sub SetupAutoLunch_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        taTblSystem.Fill(dtSystem)
        If dtSystem.Rows.Count > 0 Then
            If Not IsDBNull(dtSystem.Rows(0)("TimeBeforeAutoLunch")) Then nudTimeBeforeAutoLunch.Value = CDec(dtSystem.Rows(0)("TimeBeforeAutoLunch")) / 60
            If Not IsDBNull(dtSystem.Rows(0)("AllowMultipleAutoLunch")) Then chkAllowMultiple.Checked = dtSystem.Rows(0)("AllowMultipleAutoLunch")
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If dtSystem.Rows.Count > 0 Then
            dtSystem.Rows(0)("TimeBeforeAutoLunch") = CInt(nudTimeBeforeAutoLunch.Value * 60)
            dtSystem.Rows(0)("AllowMultipleAutoLunch") = chkAllowMultiple.Checked
            taTblSystem.Update(dtSystem)
            TPUtilityMod.TPTimeBeforeAutoLunch = CInt(nudTimeBeforeAutoLunch.Value * 60)
            TPUtilityMod.TPAllowMultiAutoLunch = chkAllowMultiple.Checked
        End If
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
