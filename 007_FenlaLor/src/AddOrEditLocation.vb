Public Class AddOrEditLocation
    'This class also handles the Delete Location function
    Private idx As Double
    Private Password As String
    Private dtLocation As DataTable

    Private taLocation As New DSSetupTableAdapters.tblLocationTableAdapter
    ''' <summary>
    ''' Set only when editing, and compared against later to detect a rename.
    ''' </summary>
    Private originalName As String

    Sub New(ByVal inIdx As Double)
        'If inIdx = 0 Then it's an Add New Location
        'If inIdx = 1 it's the DEFAULT Location
        'If inIdx > 1 it's Edit (changing the name of) a user-defined Location
        InitializeComponent()
        ' idx is held as Double and converted with CDec for every table adapter call.
        idx = inIdx
    End Sub

    Private Sub btnQuitCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitCancel.Click
        Me.Close()
    End Sub

    Private Sub AddOrEditLocation_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If idx <> 0 Then                                'Edit! Cannot add Locations in LAN version
            If idx = 1 Then Me.Text = "Editing the DEFAULT Location." Else Me.Text = "Edit Location"
            'Load current name
            dtLocation = taLocation.GetDataByIdx(CDec(idx))
            ' Rows(0) throws if no row exists for idx, so the caller must pass the idx of an
            ' existing Location.
            txtLocationName.Text = dtLocation.Rows(0).Item("NameLocation")
            lblLocationName.Text = "Edit Location Name"
            originalName = txtLocationName.Text
            'Set up the GroupBox with password, if Cloud version and get existing Password
            If TransMod.tpSysInfo.CloudConnection Then      'Enter Password GroupBox shown only for Cloud version
                gBoxCloudPassword.Visible = True            'It's only visible if Cloud Version
                Password = tpGetRemoteLocationPassword(txtLocationName.Text)
                ' Both markers mean no password. "####" comes back when the folder or DWP file is
                ' missing, and "!!!!" is written on save when the box is unticked.
                If Password = "####" Or Password = "!!!!" Then
                    ' Locatoin is not yet enabled for password-protection
                    txtPassword.Text = ""
                    chkEnablePassword.Checked = False
                    txtPassword.Enabled = False
                Else
                    ' Password exists but may be the default password
                    chkEnablePassword.Checked = True
                    txtPassword.Text = Password
                    txtPassword.Enabled = True
                End If
            Else
                gBoxCloudPassword.Visible = False
            End If
        Else                                            'Adding, possibly a new Location
            'Set up the GroupBox with password, if Cloud version
            If TransMod.tpSysInfo.CloudConnection Then                   'Enter Password GroupBox shown only for Cloud version
                gBoxCloudPassword.Visible = True        'It's only visible if Cloud Version
                txtPassword.Text = ""
                chkEnablePassword.Checked = False
                txtPassword.Enabled = False
            Else
                gBoxCloudPassword.Visible = False
            End If
        End If

        txtLocationName.Select()                        'Anyway, selects text and puts cursor there
    End Sub

    Public Function tpGetRemoteLocationPassword(ByVal L As String) As String
        'If file doesn's exist return 4 x #.
        'If L is valid to retrieve the password
        Dim D As String
        Dim dtDWP() As String

        ' This default is returned whenever any folder level or the DWP file is absent. Otherwise
        ' the first record of the file is returned.
        tpGetRemoteLocationPassword = "####"
        D = System.IO.Path.Combine(tpCloudWizardMod.tpCloudPath.Root, "SETUP")
        If System.IO.Directory.Exists(D) Then
            D = System.IO.Path.Combine(D, "LOCATIONS")
            If System.IO.Directory.Exists(D) Then
                D = System.IO.Path.Combine(D, L)
                If System.IO.Directory.Exists(D) Then
                    D = System.IO.Path.Combine(D, "DWP")
                    If System.IO.File.Exists(D) Then
                        'Read the record for the current Location
                        dtDWP = TPUtilityMod.tpReadSecureFile(D)
                        tpGetRemoteLocationPassword = dtDWP(0)
                    End If
                End If
            End If
        End If

    End Function

    Private Sub quitSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnQuitSave.Click
        'Validation checks
        If txtLocationName.Text = "" Then
            MessageBox.Show( _
                ml_string(986, "You must enter a name of a Location."), _
                ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtLocationName.Select()
            Exit Sub
        ElseIf txtLocationName.Text.Contains(Chr(34)) Or txtLocationName.Text.Contains("*") Then
            MessageBox.Show( _
                String.Concat(ml_string(987, "The name of a Location may not contain a"), _
                                    vbCr, ml_string(937, "double quote or a star")), _
                                    ml_string(938, "Illegal character"), _
                                    MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtLocationName.Select()
            Exit Sub
        ElseIf txtLocationName.Text.Trim.IndexOfAny(System.IO.Path.GetInvalidFileNameChars()) >= 0 _
                Or txtLocationName.Text.Trim.IndexOfAny("\/:".ToCharArray()) >= 0 _
                Or txtLocationName.Text.Trim = "." Or txtLocationName.Text.Trim = ".." Then
            MessageBox.Show( _
                "The name of a Location may not contain folder or drive characters.", _
                                    ml_string(938, "Illegal character"), _
                                    MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtLocationName.Select()
            Exit Sub
        End If
        'Check for duplicate name
        Dim count As Integer = taLocation.GetNameCount(txtLocationName.Text.Trim)
        ' On an add, any row with the trimmed name blocks the save.
        If idx = 0 And count > 0 Then   'New Location
            MessageBox.Show( _
                ml_string(988, "You must enter a unique Location name."), ml_string(940, "Please try again"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' The field is cleared so the user must type a different name.
            txtLocationName.Text = ""
            txtLocationName.Select()
            Exit Sub
        ElseIf originalName <> txtLocationName.Text And count > 0 Then  'Edit to Location name
            MessageBox.Show( _
                ml_string(988, "You must enter a unique Location name."), ml_string(940, "Please try again"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtLocationName.Text = ""
            txtLocationName.Select()
            Exit Sub
        End If
        'INSERT required for the very first Location only
        Dim D As String
        Dim P As String


        If idx = 0 Then
            ' Only the very first Location gets Idx 1, which the constructor treats as the DEFAULT
            ' Location.
            If taLocation.GetLocationCount = 0 Then
                'Insert first default Location with Idx=1
                'username/password set is set to usercomputername with no password
                taLocation.Insert(1, txtLocationName.Text.Trim, 1, False)

                'Insert data for the first Location can only be obtained from the DEFAULT Location in the standard way
            Else
                'Insert a new user-added Location into table
                taLocation.Insert(TPUtilityMod.TPGENPRIMARYKEY, txtLocationName.Text, 2, False)
                'Password is set dto 4 x # in the Insert above
            End If
        Else                                            'Existing Location, which exists in the DB so simply UPDATE
            'If password has been modified, and the cloud version, send to cloud
            'Location Add/Edit cannot be performed in the LAN version
            taLocation.UpdateLocation(txtLocationName.Text.Trim, CDec(idx))
        End If
        'Update the password, if Cloud version
        If TransMod.tpSysInfo.CloudConnection Then
            'Update the password, ****only if Cloud version
            If chkEnablePassword.Checked Then
                P = txtPassword.Text.Trim
            Else
                ' "!!!!" marks a Location with protection switched off, as opposed to "####",
                ' which means no file exists.
                P = "!!!!"
            End If
            'Check first if the directories exist ( - just in case there is no LOCATIONS dir yet.
            D = System.IO.Path.Combine(tpCloudWizardMod.tpCloudPath.Root, "SETUP")
            If Not System.IO.Directory.Exists(D) Then System.IO.Directory.CreateDirectory(D)

            D = System.IO.Path.Combine(D, "LOCATIONS")
            If Not System.IO.Directory.Exists(D) Then System.IO.Directory.CreateDirectory(D)

            D = System.IO.Path.Combine(D, txtLocationName.Text.Trim)
            If Not System.IO.Directory.Exists(D) Then System.IO.Directory.CreateDirectory(D)

            D = System.IO.Path.Combine(D, "DWP")
            ' Rewritten on every cloud save, whether or not the password changed.
            tpWriteSecureFile(D, P)
            'If EDIT, Change the Location name
            If txtLocationName.Text.Trim <> originalName Then
                ' On an add, originalName is Nothing and the test above passes for any name. This
                ' guard stops the add path from deleting a folder.
                If idx <> 0 Then
                    'New Directory was created so delete the original Directory
                    D = System.IO.Path.Combine(tpCloudWizardMod.tpCloudPath.Root, "SETUP\LOCATIONS\" & originalName)
                    ' Runs only after the new DWP file has been written, so the password survives
                    ' a rename. The recursive delete removes the old folder together with its DWP
                    ' file.
                    If System.IO.Directory.Exists(D) Then System.IO.Directory.Delete(D, True)
                End If
            End If
        End If

        Me.Close()
    End Sub

    Private Sub txtLocationName_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLocationName.Leave
        txtLocationName.Text = txtLocationName.Text.Trim        'Tidy it up
    End Sub

    Private Sub chkEnablePassword_CheckedChanged(ByVal sender As Object, _
                ByVal e As System.EventArgs) Handles chkEnablePassword.CheckedChanged
        ' Setting Checked during Load raises this handler too, so the Enabled state set there is
        ' applied again here.
        If chkEnablePassword.Checked Then               'Enable password, ticket checked
            txtPassword.Enabled = True
        Else
            txtPassword.Enabled = False
        End If
    End Sub
End Class
