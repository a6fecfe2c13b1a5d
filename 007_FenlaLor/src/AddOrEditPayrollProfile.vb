' Partial Windows Forms class that pairs the designer's Dispose override with five event-capable
' picture boxes and a set of private fields for dates, labels, buttons, a tree view and several
' arrays; these fields start as Nothing or zero until assigned.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AddOrEditPayrollProfile
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the component container
        ' throws.
        Try
            ' The container is released only on an explicit dispose, not during finalization, and
            ' only when one was created.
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
    ''' WithEvents lets handler methods attach to these picture boxes through Handles clauses.
    ''' </summary>
    Friend WithEvents PicBlue As System.Windows.Forms.PictureBox
    Friend WithEvents PicBrown As System.Windows.Forms.PictureBox
    Friend WithEvents PicPeach As System.Windows.Forms.PictureBox
    Friend WithEvents PicTeal As System.Windows.Forms.PictureBox
    Friend WithEvents PicLightBlue As System.Windows.Forms.PictureBox

    Private listCurrDate As DateTime()
    Private listCalendar As System.Windows.Forms.Label()
    Private listDateValue As System.Windows.Forms.Label()
    Private listBtnDelete As System.Windows.Forms.Button()
    Private originalName As String
    Private originalUserId As String
    Private originalIButton As String
    Private originalLunch As Integer
    Private idx As Double
    Private idxParent As Double
    Private idxInListParent As Integer
    Private tvProfiles As System.Windows.Forms.TreeView
    Private currNode As System.Windows.Forms.TreeNode
    Private upperBoundAllProfileNames As Integer
    Private allProfileNames As String()
    Private allIButtons As String()
    Private allPtrPerson As Double()
    Private allProfileTypes As Integer()
    Private allUserIDs As Integer()
End Class
