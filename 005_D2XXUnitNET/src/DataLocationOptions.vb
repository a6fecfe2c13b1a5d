' Lets the user pick which data set the program works with, either from the data roots already
' held in the shared tpCommonMod.tpDataPath or by browsing to a database file. Both ways reduce
' the picked file to its folder, then call TPInsertTPDataPath, TPUpdateDataPathRegistry and
' TPGetDataPath in that order. The Boolean from TPGetDataPath decides whether the form closes with
' OK or Cancel, so the caller reads DialogResult to learn the outcome.
Imports Microsoft.Win32
Imports System.IO
Imports System.Resources
Public Class DataLocationOptions
    Inherits System.Windows.Forms.Form
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Adds one entry per non-empty root among Root and Root1 through Root9, each built as that
    ''' folder plus the fixed file name tpData.mdb; a Root of C:\Data shows as C:\Data\tpData.mdb.
    ''' Empty roots are skipped, so the list holds zero to ten entries in root-number order.
    ''' </summary>
    Private Sub DataLocationOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If tpCommonMod.tpDataPath.Root <> "" Then
            lboxDataSets.Items.Add(tpCommonMod.tpDataPath.Root & "\" & "tpData" & "." & "mdb")
        End If

        If tpCommonMod.tpDataPath.Root1 <> "" Then
            lboxDataSets.Items.Add(tpCommonMod.tpDataPath.Root1 & "\" & "tpData" & "." & "mdb")
        End If

        If tpCommonMod.tpDataPath.Root2 <> "" Then
            lboxDataSets.Items.Add(tpCommonMod.tpDataPath.Root2 & "\" & "tpData" & "." & "mdb")
        End If

        If tpCommonMod.tpDataPath.Root3 <> "" Then
            lboxDataSets.Items.Add(tpCommonMod.tpDataPath.Root3 & "\" & "tpData" & "." & "mdb")
        End If

        If tpCommonMod.tpDataPath.Root4 <> "" Then
            lboxDataSets.Items.Add(tpCommonMod.tpDataPath.Root4 & "\" & "tpData" & "." & "mdb")
        End If

        If tpCommonMod.tpDataPath.Root5 <> "" Then
            lboxDataSets.Items.Add(tpCommonMod.tpDataPath.Root5 & "\" & "tpData" & "." & "mdb")
        End If

        If tpCommonMod.tpDataPath.Root6 <> "" Then
            lboxDataSets.Items.Add(tpCommonMod.tpDataPath.Root6 & "\" & "tpData" & "." & "mdb")
        End If

        If tpCommonMod.tpDataPath.Root7 <> "" Then
            lboxDataSets.Items.Add(tpCommonMod.tpDataPath.Root7 & "\" & "tpData" & "." & "mdb")
        End If

        If tpCommonMod.tpDataPath.Root8 <> "" Then
            lboxDataSets.Items.Add(tpCommonMod.tpDataPath.Root8 & "\" & "tpData" & "." & "mdb")
        End If

        If tpCommonMod.tpDataPath.Root9 <> "" Then
            lboxDataSets.Items.Add(tpCommonMod.tpDataPath.Root9 & "\" & "tpData" & "." & "mdb")
        End If
    End Sub

    Private Sub btnFindDataset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFindDataset.Click
        Dim DataPath As String

        ' If the file dialog is dismissed nothing happens and this form stays open; otherwise only
        ' the folder of the picked file is kept.
        If ofdFindDatabase.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            DataPath = Path.GetDirectoryName(ofdFindDatabase.FileName)
            TPInsertTPDataPath(DataPath)
            'set root registry keys
            TPUpdateDataPathRegistry()
            ' TPGetDataPath runs after the registry update, and a False result closes the form as
            ' Cancel even though the path was already inserted.
            If TPGetDataPath() = False Then
                DialogResult = System.Windows.Forms.DialogResult.Cancel
                Me.Close()
            Else
                DialogResult = System.Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        End If
    End Sub

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        Dim DataPath As String

        Dim SelectedDataPath As String
        ' With nothing selected the click does nothing.
        If lboxDataSets.SelectedItems.Count > 0 Then
            'get selected item
            SelectedDataPath = CStr(lboxDataSets.SelectedItem)
            ' A missing or unreachable file shows a warning and returns without closing, so the
            ' user can choose another entry.
            If System.IO.File.Exists(SelectedDataPath) = False Then
                MsgBox("The ZalvaRex database does not exist or is inaccessible at the following location: " & vbCrLf & vbCrLf & SelectedDataPath & vbCrLf & vbCrLf & "Check to be sure that you have access to the drive, folder and file.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            'continue working with the DB
            DataPath = Path.GetDirectoryName(SelectedDataPath)
            TPInsertTPDataPath(DataPath)
            TPUpdateDataPathRegistry()
            If TPGetDataPath() = False Then
                DialogResult = System.Windows.Forms.DialogResult.Cancel
                Me.Close()
            Else
                DialogResult = System.Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        End If

    End Sub
End Class
