Imports System.IO

Public Class DataLocationOptions

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'Close the dialog, return OK
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        'Close the dialog, Return Cancel
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DataLocationOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'Enumerate Data Paths, add to ListBox
        If Not TPRegistryMod.TPDataPath.Root = "" Then
            lboxDataSets.Items.Add(TPRegistryMod.TPDataPath.Root & "\tpData.mdb")
        End If
        If Not TPRegistryMod.TPDataPath.Root1 = "" Then
            lboxDataSets.Items.Add(TPRegistryMod.TPDataPath.Root1 & "\tpData.mdb")
        End If
        If Not TPRegistryMod.TPDataPath.Root2 = "" Then
            lboxDataSets.Items.Add(TPRegistryMod.TPDataPath.Root2 & "\tpData.mdb")
        End If
        If Not TPRegistryMod.TPDataPath.Root3 = "" Then
            lboxDataSets.Items.Add(TPRegistryMod.TPDataPath.Root3 & "\tpData.mdb")
        End If
        If Not TPRegistryMod.TPDataPath.Root4 = "" Then
            lboxDataSets.Items.Add(TPRegistryMod.TPDataPath.Root4 & "\tpData.mdb")
        End If
        If Not TPRegistryMod.TPDataPath.Root5 = "" Then
            lboxDataSets.Items.Add(TPRegistryMod.TPDataPath.Root5 & "\tpData.mdb")
        End If
        If Not TPRegistryMod.TPDataPath.Root6 = "" Then
            lboxDataSets.Items.Add(TPRegistryMod.TPDataPath.Root6 & "\tpData.mdb")
        End If
        If Not TPRegistryMod.TPDataPath.Root7 = "" Then
            lboxDataSets.Items.Add(TPRegistryMod.TPDataPath.Root7 & "\tpData.mdb")
        End If
        If Not TPRegistryMod.TPDataPath.Root8 = "" Then
            lboxDataSets.Items.Add(TPRegistryMod.TPDataPath.Root8 & "\tpData.mdb")
        End If
        If Not TPRegistryMod.TPDataPath.Root9 = "" Then
            lboxDataSets.Items.Add(TPRegistryMod.TPDataPath.Root9 & "\tpData.mdb")
        End If
    End Sub

    Private Sub btnCreateNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateNew.Click
        Dim newChange As New FenlaLor.DiaDataPath
        newChange.ShowDialog()

        'close old wizard, its starting up a new one

        If newChange.DialogResult = Windows.Forms.DialogResult.OK Then
            ' Wizard_F is set only when a new database is created; opening an existing one leaves
            ' it unchanged.
            Wizard_F = True
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If

    End Sub

    Private Sub btnFindDataset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFindDataset.Click
        ' This loop repeats until the user picks a file that passes both checks or cancels the
        ' file dialog.
        Do
            If ofdFindDatabase.ShowDialog() = Windows.Forms.DialogResult.OK Then
                'Check if they selected the APPLICATION path.. this makes it seem they will not lose their database
                'both are next to each other which further confuses users
                If Path.GetDirectoryName(ofdFindDatabase.FileName).Contains("ZalvaRex Applications") Then
                    MsgBox("The database can not be located in the application path of the program!" & vbNewLine & vbNewLine & _
                                "This would cause the database to be deleted everytime an update was performed on this application.", MsgBoxStyle.Exclamation)
                Else
                    'check if its a tpextracted paypriteriod database
                    'cant open a PP in a different form bc OK clicks and changes buttons on the original form
                    'the only time we should be able to open up an extracted pay period is in its original spot
                    'so check to make sure they're not opening up the PP bc some users will try to do this and get confused

                    'open connection to selected database
                    Dim taSystem As New FenlaLor.DSTransactionTableAdapters.tblSystemTableAdapter
                    ' The chosen file is saved into the connection string before the pay-period
                    ' check, so the table adapter queries that file rather than the previous
                    ' database.
                    My.Settings.Item("ZalvaRexConnectionString") = TPChangeDatabaseDataSource(My.Settings.Item("ZalvaRexConnectionString"), ofdFindDatabase.FileName)
                    My.Settings.Save()
                    taSystem.Connection.ConnectionString = My.Settings.Item("ZalvaRexConnectionString")

                    Dim table As New DataTable
                    ' An extracted pay-period copy is refused here and the file dialog reopens, so
                    ' the user can choose again.
                    If CBool(taSystem.GetExtractPayPeriod) Then
                        MsgBox("The database you selected is an extracted pay period of an existing dataset and can not be opened as the main database!" & vbNewLine & vbNewLine & _
                               "Typically this is located in a subfolder of the original database.", MsgBoxStyle.Exclamation)
                    Else
                        Exit Do
                    End If

                End If
            Else
                ' Cancelling the file dialog leaves this dialog open with no result set.
                Exit Sub
            End If
        Loop

        ' Only the folder is stored; the list rebuilds the full path by adding "\tpData.mdb" to
        ' it.
        TPInsertTPDataPath(Path.GetDirectoryName(ofdFindDatabase.FileName))

        'user doesn't have regs for data folders, have them insert new path, store their answer
        TPUpdateDataPathRegistry()

        ' If the data path cannot be resolved after the registry update, the dialog returns Cancel
        ' even though a file was chosen.
        If Not TPGetDataPath() Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
            Exit Sub
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        If lboxDataSets.SelectedItems.Count > 0 Then
            Dim dataFile As String
            dataFile = lboxDataSets.SelectedItem
            ' File.Exists returns False both when the file is missing and when it cannot be
            ' reached, so one message covers both cases.
            If Not File.Exists(dataFile) Then
                MsgBox("The ZalvaRex database does not exist or is not accessible at the following location: " & vbNewLine & vbNewLine & dataFile & _
                       vbNewLine & vbNewLine & "Check to be sure that you have access to the drive, folder and file.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            TPInsertTPDataPath(Path.GetDirectoryName(dataFile))
            'user doesn't have regs for data folders, have them insert new path, store their answer
            TPUpdateDataPathRegistry()

            If Not TPGetDataPath() Then
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
                Me.Close()
                Exit Sub
            End If
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub lboxDataSets_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lboxDataSets.MouseDoubleClick
        ' Double-clicking goes through the same checks as Open, and does nothing when no item is
        ' selected.
        btnOpen.PerformClick()
    End Sub

End Class
