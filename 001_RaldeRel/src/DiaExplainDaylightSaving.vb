Imports System.Reflection
Imports System.IO

Public Class DiaExplainDaylightSaving

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK

        ' Close the form.
        Me.Close()
    End Sub

    ''' <summary>
    ''' If the embedded resource name does not match, the stream is null and the text stays empty.
    ''' </summary>
    Private Sub DiaExplainDaylightSaving_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '* Read help file for daylight saving time, read it from resource file
        Dim stream As Stream = Me.GetType().Assembly.GetManifestResourceStream("RaldeRel.Explain Daylight Saving Time.rtf")
        If Not stream Is Nothing Then
            ' LoadFile reads the stream itself; closing the reader also closes the stream.
            Dim reader As New StreamReader(stream)
            ' Read contents
            RTB.LoadFile(stream, RichTextBoxStreamType.RichText)
            ' Close reader
            reader.Close()
        End If

    End Sub
End Class
