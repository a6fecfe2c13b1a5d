' Windows Forms dialog class that frees its designer component container on disposal and declares
' the form's working state: arrays of dates, labels, text boxes and buttons, saved name, ID and
' lunch values, and lists of profile names, person names, IButtons and user IDs.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AddOrEditProfile_StandardOnly
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form's Dispose still runs if disposing the
        ' components throws.
        Try
            ' Components are freed only on an explicit Dispose call, and only if the container was
            ' ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These arrays are declared without a size, so each stays Nothing until it is assigned.
    ''' </summary>
    Dim listCurrDate As Date()
    Dim listCalendar As Label()
    Dim listDateValue As TextBox()
    Dim listBtnDelete As Button()
    Dim originalName As String
    Dim originalUserId As String
    Dim originalIButton As String
    Dim originalLunch As Integer
    Dim idx As Double
    Dim upperBoundAllProfileNames As Integer
    Dim upperBoundAllPersonNames As Integer
    Dim allProfileNames As String()
    Dim allPersonNames As String()
    Dim allIButtons As String()

    Dim allPtrPerson As Double()
    Dim allUserIDs As Integer()

    Dim PUserID As Integer

End Class
