Imports System.IO
Imports System.Text
Public Class FrmLogin

    ''' <summary>
    ''' These are parallel arrays: the name and password of one CSV row share an index. Load writes
    ''' "xxx" just after the last row to mark where the lookup must stop.
    ''' </summary>
    Dim UserNames(1000) As String
    Dim Passwords(1000) As String

    Private Sub BtnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLogin.Click

        ' The scan starts at index 0 and stops at the first matching name or at the "xxx" marker.
        ' If the user types "xxx", it matches the marker and is reported as an invalid user name.
        Dim I As Object = -1
        Do
            I = I + 1
        Loop Until (Trim(TxtUserName.Text) = UserNames(I)) Or (UserNames(I) = "xxx")

        If UserNames(I) <> "xxx" Then 'only try if pw found
            If Trim(Passwords(I)) = Trim(TxtPassword.Text) Then
                ' Setting DialogResult to OK tells the caller the login succeeded. Cancel closes
                ' the form without setting it.
                Me.DialogResult = Windows.Forms.DialogResult.OK
                tpUserName = Trim(TxtUserName.Text)
                Me.Close()
            Else
                MsgBox("Incorrect Password", vbExclamation)
            End If
        Else
            MsgBox("Invalid User Name", vbExclamation)
        End If

    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Me.Close()
    End Sub

    Private Sub FrmLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim strPath As String = AppDomain.CurrentDomain.BaseDirectory & "TPTest.csv"
        Dim objStreamReader As StreamReader
        objStreamReader = New StreamReader(strPath, System.Text.Encoding.UTF8)

        Dim stringPath As String = objStreamReader.ReadToEnd
        objStreamReader.Close()

        ' Lines are split only on carriage return. In a file with CRLF endings, each following
        ' line keeps a leading line feed, and the Replace below strips it from the name.
        Dim testArray() As String = stringPath.Split(Chr(13))
        Dim dummyArray() As String
        Dim I As Integer
        Dim N As Integer = 0
        For I = 0 To testArray.GetUpperBound(0)
            dummyArray = testArray(I).Split(Chr(44))
            ' Lines with fewer than two comma-separated fields are skipped, such as an empty
            ' trailing line. Fields after the second are ignored.
            If dummyArray.Length < 2 Then Continue For
            UserNames(N) = Trim(dummyArray(0))
            UserNames(N) = UserNames(N).Replace(Chr(10), "")
            Passwords(N) = Trim(dummyArray(1))
            N = N + 1
        Next
        ' The arrays have 1001 slots, so at most 1000 rows fit before this marker.
        UserNames(N) = "xxx"
    End Sub
End Class
