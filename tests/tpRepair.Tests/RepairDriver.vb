Imports System.Reflection
Imports Microsoft.Win32

''' <summary>
''' Runs tpRepair's main form the way the program does, in a process of its own, and drives it like a
''' user: "show" loads it, "repair" clicks Repair, "close" clicks Close. Message boxes are answered with
''' OK and their text written to standard output, as is the data path the form shows.
''' Arguments: job, data folder to register (omitted: the registry can't be opened).
''' </summary>
Public Module RepairDriver

    Private Const DataPathKey As String = "Software\ZalvaRex Corporation\Time and Attendance IV\DataPath\"

    Public Function Main(ByVal args() As String) As Integer
        Dim job As String = args(0)
        If args.Length > 1 Then
            Registry.CurrentUser.CreateSubKey(DataPathKey).SetValue("0", args(1))
        End If
        Dim boxes As New Timer With {.Interval = 100}
        AddHandler boxes.Tick, Sub() AnswerMessageBoxes()
        boxes.Start()
        Dim form As New tpRepair.FrmMain
        AddHandler form.Shown, Sub()
                                   Console.WriteLine("DataPath: " & form.Controls.Find("txtDataPath", True)(0).Text)
                                   Select Case job
                                       Case "repair"
                                           CType(form.Controls.Find("btnRepair", True)(0), Button).PerformClick()
                                       Case "close"
                                           CType(form.Controls.Find("btnClose", True)(0), Button).PerformClick()
                                   End Select
                                   Console.WriteLine("Form still open")
                                   form.Close()
                               End Sub
        Application.Run(form)
        Return 0
    End Function

    ' Closes an open message box with OK and writes its text.
    Private Sub AnswerMessageBoxes()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If f.GetType().Name.Contains("MessageBox") Then
                Dim textField As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                Console.WriteLine("Message: " & CStr(textField.GetValue(f)).Replace(vbCr, " ").Replace(vbLf, " "))
                f.DialogResult = DialogResult.OK
                f.Close()
            End If
        Next
    End Sub

End Module
