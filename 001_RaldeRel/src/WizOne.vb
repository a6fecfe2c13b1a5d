Imports System
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.Management
Public Class WizOne

    Private g_QueryCanceLAutoPlay As UInteger = 0

    ' The RegisterWindowMessage api is used to get a unqiue window message identifier.
    <DllImport("user32.dll", SetLastError:=True, CharSet:=CharSet.Unicode)> _
    Private Shared Function RegisterWindowMessage(ByVal lpString As String) As UInteger
    End Function

    Private Shared Function ShowWindow(ByVal hwnd As Integer, ByVal nCmdShow As Integer) As Integer
    End Function

    ' You can override WndProc to check for the the QUERYCANCELAUTOPLAY window message. 
    '
    ' You can check for this message for any drive. This includes drive letters such as
    ' "C:".  In this case, however, we are checking for the QueryCancelAutoplay message
    ' for any removable drive.
    ' 
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        ' Until Load registers the id this field is 0, so a message numbered 0 is answered here
        ' and never reaches the base handler.
        If m.Msg = g_QueryCanceLAutoPlay Then
            ' Return true to stop AutoPlay from Autoplaying. 1 can be interpreted as disabling autoplay.
            m.Result = New IntPtr(1)
        Else
            MyBase.WndProc(m)
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click
        If TxtStationName.Text.Contains("+") OrElse TxtCompanyName.Text.Contains("+") Then
            MsgBox("Station and company names cannot contain the '+' character.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' MaxLength caps typed input at 16 characters, and empty text is stored as is.
        tpTmpStation = TxtStationName.Text()
        tpTmpCompany = TxtCompanyName.Text()
        norviVexMod.Set_Company_Name(tpTmpCompany)
        ' Next closes with Yes, which differs from the Cancel result that BtnCancel returns.
        Me.DialogResult = Windows.Forms.DialogResult.Yes
        Me.Close()

    End Sub

    Private Sub WizOne_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        TxtCompanyName.Text = norviVexMod.Get_Company_Name()


        ' The shell sends this registered message to the foreground window, and the same string
        ' gives the same id in every process.
        Me.g_QueryCanceLAutoPlay = RegisterWindowMessage("QueryCancelAutoPlay")

    End Sub

End Class
