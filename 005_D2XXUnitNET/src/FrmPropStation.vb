''' <summary>
''' Lets the user edit the station options held in tpStnOpt(0), first showing the stored values and
''' then replacing most of them with what the attached terminal reports. Load sends a request
''' through the shared USB driver and fills the controls from tpStnOpt(0). Shown or Activated then
''' waits and, once the driver holds a remote serial number, overwrites the labels and checkboxes a
''' single time, guarded by StationFilled. Save copies the controls back into tpStnOpt(0), writes
''' them into the tbl2800 row whose ComputerName matches tpComputerName, and closes the form.
''' </summary>
Public Class FrmPropStation

#Region " Data Declarations "
    ''' <summary>
    ''' Set only after the driver's reply has been copied into the controls, so it stays False while
    ''' no serial number has arrived and each later activation retries.
    ''' </summary>
    Private StationFilled As Boolean

#End Region


    ' ------------------------------------------------------------------------------------
    Private Sub BtnSave_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click

        ' The controls are copied into tpStnOpt(0) before the table is read, so the in-memory
        ' options change even when no row matches this computer.
        Dim TableName As System.Data.DataTable
        Dim RowIndex As Object

        '---------------------------------------------------------------------------------------------------------------------

        tpStnOpt(0).KeyPad = ChkEnableKeyPad.Checked
        tpStnOpt(0).OnSiteOffSite = ChkEnableOnSiteOffSite.Checked
        tpStnOpt(0).PIN = ChkEnablePIN.Checked
        tpStnOpt(0).Hours = ChkEnableDisplayHours.Checked
        tpStnOpt(0).InOut = ChkEnableInOutKeys.Checked
        tpStnOpt(0).Messaging = ChkEnableMessaging.Checked
        tpStnOpt(0).LogicalName = Trim(TxtLogicalName.Text)
        ' SelectedItem is Nothing when no language is selected, for example when Load found no
        ' matching item.
        tpStnOpt(0).Language = ComboLanguage.SelectedItem

        ' Refilling tbl2800 before the search means the row edited is the one currently stored.
        ta2800.Fill(DsNetwork.tbl2800)
        TableName = DsNetwork.Tables("tbl2800")
        ' find rows for tbl2800
        If TableName.Rows.Count > 0 Then
            For RowIndex = 0 To TableName.Rows.Count - 1
                ' Only the first row whose ComputerName equals tpComputerName is updated; if none
                ' matches, nothing is written but the form still closes.
                If TableName.Rows(RowIndex)("ComputerName") = tpComputerName Then

                    With TableName.Rows(RowIndex)
                        .Item("KeypadEnable") = tpStnOpt(0).KeyPad                        'keypad
                        .Item("OnSiteOffSiteEnable") = tpStnOpt(0).OnSiteOffSite          'onsite offsite keys
                        ' Both tracking flags are fixed: on-site/off-site tracking is always
                        ' stored False and in/out tracking True, whatever the checkboxes show.
                        .Item("OnSiteTracking") = False                                   'onsite offsite tracking
                        .Item("PinNoEnable") = tpStnOpt(0).PIN                            'pin
                        .Item("DisplayHoursEnable") = tpStnOpt(0).Hours                   'display hours
                        .Item("InOutEnable") = tpStnOpt(0).InOut                          'in out keys
                        .Item("InOutTracking") = True                                     'in out tracking
                        .Item("MessagingEnable") = tpStnOpt(0).Messaging                  'messaging
                        .Item("LogicalName") = tpStnOpt(0).LogicalName                    'the logical name for the current station being used
                        .Item("LanguageSelection") = tpStnOpt(0).Language                 'default language for logic screen
                    End With
                    ' Update writes the changed row back through the adapter, and Exit For then
                    ' ends the search.
                    ta2800.Update(DsNetwork)
                    Exit For
                End If
            Next

        End If

        Me.Close()

    End Sub


    ' ------------------------------------------------------------------------------------


    Private Sub FrmPropStation_Load(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Index As Object


        ' RemoteSerialNumber is emptied before the send, so Activated can tell that a reply has
        ' arrived when the field is filled again.
        With tpUSBDriverCommon.USBDriver
            .RemoteSerialNumber = ""
            .tpSendPacket(2800, 0, 32, "")
        End With
        Application.DoEvents()


        ' These "?" placeholders stay on screen if the terminal never answers.
        LblSerialNumber.Text = "?"
        LblVersionNumber.Text = "?"
        LblNoofKeys.Text = "?"
        ChkEnableKeyPad.Checked = tpStnOpt(0).KeyPad
        ChkEnableInOutKeys.Checked = tpStnOpt(0).InOut
        ChkEnableOnSiteOffSite.Checked = tpStnOpt(0).OnSiteOffSite
        ChkEnableMessaging.Checked = tpStnOpt(0).Messaging
        ChkEnablePIN.Checked = tpStnOpt(0).PIN
        ChkEnableDisplayHours.Checked = tpStnOpt(0).Hours

        ' Selects the first item equal to the stored language; if none matches, SelectedIndex is
        ' left as it was.
        With ComboLanguage
            For Index = 0 To .Items.Count - 1
                If .Items(Index) = tpStnOpt(0).Language Then
                    .SelectedIndex = Index
                    Exit For
                End If
            Next
        End With


        'logical name
        TxtLogicalName.Text = tpStnOpt(0).LogicalName

    End Sub


    ' ------------------------------------------------------------------------------------


    Private Sub FrmPropStation_Activated(ByVal Sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated, MyBase.Shown

        ' Shown fills the dialog when it opens (Mono raises no Activated for a modal dialog).
        ' Gives the terminal time to answer the request sent in Load. Activated runs each time the
        ' form regains focus, so once the controls have been filled from the driver they are left
        ' alone to keep any unsaved edits.
        If StationFilled Then
            Exit Sub
        End If
        ' Sleep blocks the UI thread for 500 ms while the reply is awaited.
        Sleep(500)

        ' Leaving here without setting StationFilled makes the next activation wait and check
        ' again.
        If tpUSBDriverCommon.USBDriver.RemoteSerialNumber = "" Then
            Exit Sub
        End If

        With tpUSBDriverCommon.USBDriver

            ' Joins product number and serial with a hyphen, so product "A" and serial "123" show
            ' as "A-123".
            LblSerialNumber.Text = .RemoteProductNumber & "-" & .RemoteSerialNumber
            LblVersionNumber.Text = .RemoteVersion
            LblNoofKeys.Text = .NoKeysForID
            ChkEnableKeyPad.Checked = .KeypadEnabled
            ChkEnableInOutKeys.Checked = .InOutEnabled
            ChkEnableOnSiteOffSite.Checked = .OnSiteOffSiteEnabled
            ChkEnableMessaging.Checked = .MessagingEnabled
            ChkEnablePIN.Checked = .PINEnabled
            ' Display hours and the logical name come from tpStnOpt(0), not from the driver, so
            ' they keep their stored values.
            ChkEnableDisplayHours.Checked = tpStnOpt(0).Hours


            'logical name
            TxtLogicalName.Text = tpStnOpt(0).LogicalName

        End With
        StationFilled = True

    End Sub


    ' ------------------------------------------------------------------------------------


    Private Sub BtnCancel_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        ' Closes without touching tpStnOpt or tbl2800, so any edits are dropped.
        Me.Close()
    End Sub

    Private Sub ComboLanguage_SelectedIndexChanged(ByVal Sender As Object, ByVal e As System.EventArgs) Handles ComboLanguage.SelectedIndexChanged

    End Sub
End Class
