Imports System.Reflection

''' <summary>
''' Test helper: answers the program's modal dialogs from a timer on the UI thread, the way a user
''' would. Each message box text is recorded and answered with Answer (Yes or OK by default); a form
''' named in FormActions gets that action once each time it is found idle.
''' </summary>
Public Class DialogDriver
    Public ReadOnly Messages As New List(Of String)
    Public Answer As Func(Of String, DialogResult) = Function(t) DialogResult.Yes
    Public ReadOnly FormActions As New Dictionary(Of String, Action(Of Form))
    Private WithEvents Tmr As New Timer With {.Interval = 50}
    Private busy As Boolean
    Private ReadOnly handled As New HashSet(Of Form)

    Public Sub New()
        Tmr.Start()
    End Sub

    Public Sub [Stop]()
        Tmr.Stop()
    End Sub

    Public Shared Function Find(Of T As Control)(ByVal parent As Control, ByVal name As String) As T
        Return CType(parent.Controls.Find(name, True)(0), T)
    End Function

    Private Sub Tmr_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Tmr.Tick
        Dim forms As New List(Of Form)
        For Each f As Form In Application.OpenForms
            forms.Add(f)
        Next
        For Each f As Form In forms
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible AndAlso Not handled.Contains(f) Then
                Dim text As String = CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                Dim buttons() As Button = CType(f.GetType().GetField("buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), Button())
                Messages.Add(text)
                Console.WriteLine("MSG: " & text.Replace(vbCrLf, " ").Replace(vbLf, " "))
                Dim wanted As DialogResult = Answer(text)
                Dim chosen As Button = Nothing
                For Each b As Button In buttons
                    If b IsNot Nothing AndAlso (chosen Is Nothing OrElse b.DialogResult = wanted) Then chosen = b
                    If b IsNot Nothing AndAlso b.DialogResult = wanted Then Exit For
                Next
                f.BeginInvoke(New MethodInvoker(AddressOf chosen.PerformClick))
                handled.Add(f)
                Return
            End If
        Next
        If busy Then Return
        For Each f As Form In forms
            If f.Visible AndAlso FormActions.ContainsKey(f.GetType().Name) Then
                ' Posted, not run here: a dialog the action opens must not block this timer's ticks.
                busy = True
                Dim action As Action(Of Form) = FormActions(f.GetType().Name)
                Dim target As Form = f
                f.BeginInvoke(New MethodInvoker(Sub()
                                                    Try
                                                        action(target)
                                                    Finally
                                                        busy = False
                                                    End Try
                                                End Sub))
                Return
            End If
        Next
    End Sub
End Class
