' Moves the files listed in the shared Records array into the configured transfer folder. Load
' fills the checklist with every non-blank record, all pre-checked, and shows
' tpSettings.FileStorePath as the destination. Continue moves each file that is still checked into
' that folder and closes with OK, while Cancel closes without moving anything.
Imports System.IO
Public Class DiaTransfer

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnContinue.Click

        Dim I As Object
        Dim IOEx As Exception

        ' If the destination folder is missing, nothing is moved and the dialog stays open.
        If Directory.Exists(LblTranferLocation.Text) = True Then
            For I = 0 To ChkLstFiles.CheckedItems.Count - 1
                tpFileName = ChkLstFiles.CheckedItems(I)
                ' This is a plain string comparison of the file's folder with the label text.
                ' Exiting here leaves files earlier in the loop already moved and keeps the dialog
                ' open.
                If Path.GetDirectoryName(tpFileName) = LblTranferLocation.Text Then
                    MsgBox("The transfer data location can not be the same as the data source." & vbCrLf & vbCrLf & "Modify the location in 'Settings...' in the file menu.", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
                Try
                    File.Move(tpFileName, LblTranferLocation.Text & "\" & Path.GetFileName(tpFileName))
                Catch IOEx
                    MsgBox("Error transfering file: " & tpFileName & vbCrLf & vbCrLf & "Check to make sure that the file does not already exist.", MsgBoxStyle.Exclamation)
                End Try
            Next
        Else
            MsgBox("Data Transfer Location does not exists.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DiaTransfer_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim I As Object
        LblTranferLocation.Text = tpSettings.FileStorePath
        For I = 0 To Records.GetUpperBound(0)
            If Trim(Records(I)) <> "" Then
                ChkLstFiles.Items.Add(Records(I), True)
            End If
        Next
    End Sub
End Class
