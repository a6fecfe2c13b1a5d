<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AddOrEditOvertime
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnPR4DayParts As System.Windows.Forms.Button

#Region "Module Fields"
    Private idx As Double
    Private originalName As String
    ''' <summary>
    ''' A Visual Basic array dimensioned with upper bound n holds n + 1 elements. For example, an
    ''' upper bound of 2 gives three names, at indexes 0, 1 and 2.
    ''' </summary>
    Private upperBoundAllOvertimeNames As Integer
    Private allOvertimeNames() As String
    'create a label array with all controls of calendar
    Private listCalendarLabels() As Label
    'create a label array with all controls Day of calendar
    Private listDates() As Label
    'create a DateTime array in order to save the current month
    Private listCurrDate() As DateTime
    'create a Label array with all controls Day of calendar
    Private listLblDay() As Label
    ''' <summary>
    ''' These fields hold Integer values: one for each of the seven thresholds (by day, by week,
    ''' holiday, 7th day, 6th day, Saturday, Sunday) on each of the three pay rates, 3 × 7 = 21 in
    ''' all. The first is spelled inMinutes and the others inMinutest, so searches must match both
    ''' spellings.
    ''' </summary>
    Private inMinutesByDayOverRate1 As Integer
    Private inMinutestByWeekOverRate1 As Integer
    Private inMinutestHolidayRate1 As Integer
    Private inMinutest7thDayRate1 As Integer
    Private inMinutest6thDayRate1 As Integer
    Private inMinutestSaturdayRate1 As Integer
    Private inMinutestSundayRate1 As Integer
    Private inMinutestByDayOverRate2 As Integer
    Private inMinutestByWeekOverRate2 As Integer
    Private inMinutestHolidayRate2 As Integer
    Private inMinutest7thDayRate2 As Integer
    Private inMinutest6thDayRate2 As Integer
    Private inMinutestSaturdayRate2 As Integer
    Private inMinutestSundayRate2 As Integer
    Private inMinutestByDayOverRate3 As Integer
    Private inMinutestByWeekOverRate3 As Integer
    Private inMinutestHolidayRate3 As Integer
    Private inMinutest7thDayRate3 As Integer
    Private inMinutest6thDayRate3 As Integer
    Private inMinutestSaturdayRate3 As Integer
    Private inMinutestSundayRate3 As Integer
#End Region

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base form's Dispose run even if disposing the component container
        ' throws, so the form's window handle and child controls are still released.
        Try
            ' Components are disposed only when disposing is True, meaning Dispose was called from
            ' code. When the finalizer runs instead, other managed objects may already be
            ' finalized and must not be touched. The container stays Nothing when the designer
            ' added no component that needs it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This runs after the form's own components have been disposed, so the base class
            ' tears down the form last.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
