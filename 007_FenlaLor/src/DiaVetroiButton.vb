''' <summary>
''' Closes the dialog from either of two Continue buttons, first creating an empty
''' DisplayiButton.tmp marker file under the data root's Temp folder when the checkbox is ticked. A
''' link opens the iButton help page for the edition in use.
''' </summary>
Public Class DiaVetroiButton

    Private Sub btnVetroContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVetroContinue.Click
        If chkDisplay.Checked = True Then
            Try
                ' Dispose releases the new file's handle at once, leaving an empty marker; any
                ' error is swallowed, so the dialog closes regardless.
                IO.File.Create(TPRegistryMod.TPDataPath.Root & "Temp\DisplayiButton.tmp").Dispose()
            Catch

            End Try
        End If
        Me.Close()
    End Sub

    Private Sub btnBlueDotContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBlueDotContinue.Click
        If chkDisplay.Checked = True Then
            Try
                IO.File.Create(TPRegistryMod.TPDataPath.Root & "\Temp\DisplayiButton.tmp").Dispose()
            Catch

            End Try
        End If
        Me.Close()
    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim vetroHelpPath As String
        vetroHelpPath = TPUtilityMod.tpAppPath.Root & "\Help-Pro-Enterprise\Vetro\Vetro-iButtons.htm"
        ' Retail installs get the Help-Retail page instead of the Pro/Enterprise one.
        If tpSysInfo.Retail = True Then
            vetroHelpPath = tpAppPath.Root & "\Help-Retail\Vetro\Vetro-iButtons.htm"
        End If
        Try
            ' Backslashes become forward slashes and the path is quoted for xdg-open; if starting
            ' fails, the message shows the unconverted path.
            System.Diagnostics.Process.Start("xdg-open", """" & vetroHelpPath.Replace("\", "/") & """")
        Catch
            MsgBox("Error opening the file: " & vbNewLine & vbNewLine & vetroHelpPath, MsgBoxStyle.Exclamation)
        End Try
    End Sub
End Class
