' Lets the user pick the folder that holds the tpData.mdb database and sets that folder up. Load
' fills the path label from TPDataPath.Database, and Browse replaces it. On OK, the code rejects
' paths inside the application folder. It then reuses an existing tpData.mdb or copies the
' template from tpAppPath.Root, and copies tpNetwork.mdb if it is missing. Finally it passes the
' path to TPInsertTPDataPath and TPUpdateDataPathRegistry, and the result of TPGetDataPath decides
' whether the dialog returns OK or Cancel.
Imports System.IO
Imports FenlaLor.TPUtilityMod

Public Class DiaDataPath

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' This is a substring match on the label text, so any path containing that folder name is
        ' rejected and the dialog stays open.
        If lblDefaultDataPath.Text.Contains("ZalvaRex Applications") Then
            MsgBox(ml_string(1070, "The database can not be created or saved in the application path of this program!") + vbNewLine + vbNewLine + _
                   ml_string(1071, "Doing so would cause the database to be deleted everytime you performed an update to the software."), _
                   MsgBoxStyle.Information)
            Exit Sub
        End If

        Dim iButtonPressed As Integer

        ' If the database already exists, Yes keeps it without copying and No returns to the
        ' dialog unchanged. Wizard_F is not touched in this branch.
        If System.IO.File.Exists(lblDefaultDataPath.Text + "\tpData.mdb") Then

            'If file exists, user can choose to Overwite/Re-Create it (Yes = Overwrite, No = Cancel)

            iButtonPressed = MsgBox(ml_string(1073, "A ZalvaRex Database already exists in this directory.  There can only be one database per directory.") + vbNewLine + vbNewLine + _
                                    ml_string(1074, "Do you want to use this database instead of creating a new one?"), _
                        MsgBoxStyle.Question + MsgBoxStyle.YesNo)
            If iButtonPressed = MsgBoxResult.No Then
                Exit Sub
            End If
        Else

            'If file does not exist overwite it anyway, Yes/No means nothing.  User wants to overwrite/re-create the database.

            If System.IO.Directory.Exists(lblDefaultDataPath.Text) = False Then
                System.IO.Directory.CreateDirectory(lblDefaultDataPath.Text)
            End If

            ' Copy the database file.
            Try
                ' Overwrite is off, but the file was just found missing, so a failure here comes
                ' from I/O, for example a missing template. Wizard_F becomes True only after a
                ' fresh copy succeeds.
                System.IO.File.Copy(tpAppPath.Root + "\Database\tpData.mdb", lblDefaultDataPath.Text + "\tpData.mdb")
                Wizard_F = True
            Catch ex As Exception
                ' After the message, the End statement ends the whole application, not just this
                ' dialog.
                MsgBox(ml_string(1072, "Error copying ") + vbNewLine + vbNewLine + tpAppPath.Root + "\Database\tpData.mdb" + vbNewLine + vbNewLine + "To:" + vbNewLine + vbNewLine + lblDefaultDataPath.Text + "\tpData.mdb", MsgBoxStyle.Exclamation)
                End
            End Try
        End If

        ' This runs whether tpData.mdb was reused or freshly copied, and an existing tpNetwork.mdb
        ' is kept.
        If System.IO.File.Exists(lblDefaultDataPath.Text + "\tpNetwork.mdb") = False Then
            ' Copy the database file.
            Try
                System.IO.File.Copy(tpAppPath.Root + "\Database\tpNetwork.mdb", lblDefaultDataPath.Text + "\tpNetwork.mdb")
            Catch ex As Exception
                MsgBox("Error copying " + vbNewLine + vbNewLine + tpAppPath.Root + "\Database\tpNetwork.mdb" + vbNewLine + vbNewLine + "To:" + vbNewLine + vbNewLine + lblDefaultDataPath.Text + "\tpNetwork.mdb", MsgBoxStyle.Exclamation)
                End
            End Try
        End If


        'Update the tpData table with the data path.
        'This is the only table in the database that contains the data path BTW.
        TPInsertTPDataPath(lblDefaultDataPath.Text)

        'Update the system registry with the new data path.
        TPUpdateDataPathRegistry()

        ' On failure the dialog returns Cancel, even though files and settings may already have
        ' been written above.
        If TPGetDataPath() = False Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
            Exit Sub
        End If

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Close()

    End Sub

    Private Sub diaDataPath_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ' A blank stored path falls back to C:\tpData\. Otherwise the folder part is used, so
            ' C:\Data\tpData.mdb gives C:\Data.
            If TPDataPath.Database.Trim = "" Then
                lblDefaultDataPath.Text = "C:\tpData\"
            Else
                lblDefaultDataPath.Text = Path.GetDirectoryName(TPDataPath.Database)
            End If

            fbdDataPath.SelectedPath = lblDefaultDataPath.Text

        Catch ex As Exception
            ' Any exception while reading the stored path falls back to the same default folder.
            lblDefaultDataPath.Text = "C:\tpData\"
            fbdDataPath.SelectedPath = lblDefaultDataPath.Text
        End Try

    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click

        ' The dialog result is ignored, so on Cancel the label takes SelectedPath as it was,
        ' normally the previous folder.
        fbdDataPath.ShowDialog()

        lblDefaultDataPath.Text = fbdDataPath.SelectedPath

    End Sub
End Class
