' A modal dialog edits the note for one date. The constructor fills the title and text box, and
' GetNote shows the dialog and returns the note. Save copies the text into the note field, while
' Cancel leaves the field holding the text passed in.
Imports System.ComponentModel

Public Class MakeNote

    Dim dateString As String
    Dim note As String


    Public Sub New(ByVal d As String, ByVal n As String)

    ' This call is required by the Windows Form Designer.
        InitializeComponent()
    
        ' Add any initialization after the InitializeComponent() call.
        dateString = d
        Me.Text = ml_string(1244, "Add note for ") & dateString
        note = n

        txtNote.Text = n
        'move cursor to end of note
        txtNote.SelectionStart = n.Length


    End Sub

    ''' <summary>
    ''' This blocks until the dialog closes and returns the constructor's note unless Save ran
    ''' first.
    ''' </summary>
    Public Function GetNote() As String
        Me.ShowDialog()
        Return note
    End Function

    Private Sub btnQuitCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitCancel.Click
        Me.Close()
    End Sub

    Private Sub txtNote_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtNote.Validating
        If txtNote.Text.Length > 255 Then
            ' Only the first 255 characters are kept, so a 300-character note loses its last 45.
            txtNote.Text = txtNote.Text.Remove(255, txtNote.Text.Length - 255)
            MessageBox.Show(ml_string(1231, "A note has a maximum length of 255.") & vbCr & ml_string(1232, "Your note has been truncated"), ml_string(1245, "Note too long."), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    Private Sub MakeNote_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        note = txtNote.Text
        Me.Close()
    End Sub
End Class
