<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AddOrEditShift
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if freeing a component throws, so the
        ' form's own window handle is still released.
        Try
            ' When disposing is False the call comes from the finalizer, and managed objects may
            ' already be finalized, so only the base class cleans up. components stays Nothing
            ' when the form holds no container-owned components.
            If disposing AndAlso components IsNot Nothing Then
                ' This frees components registered with the container, such as tooltips, which
                ' would otherwise outlive the form.
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    '<summary>
    'Original name of the shift that is being edited
    '</summary>
    Private originalName As String
    '<summary>
    'The Shift_index value for the current TimeCard
    '</summary>
    Private idx As Double

    '<summary>
    'Highest index in allShiftNames array
    '</summary>
    Private upperBoundAllShiftNames As Integer
    '<summary>
    'Used to store all the shift names in database
    '</summary>
    Private allShiftNames As String()

    '<summary>
    'Spreads control over the 7 days of the week
    '</summary>
    Private listCboxDay As CheckBox()
    ''' <summary>
    ''' These arrays hold DateTimePicker and Label references, so code can loop over them instead of
    ''' naming each day's control. They are Nothing until they are filled, and indexing them before
    ''' that throws NullReferenceException.
    ''' </summary>
    Private listSbDay As DateTimePicker()
    Private listLbDay As DateTimePicker()
    Private listLeDay As DateTimePicker()
    Private listSeDay As DateTimePicker()
    ''' <summary>
    ''' These label arrays are declared separately from the pickers. Code that walks them together
    ''' with the picker arrays relies on every array having the same length and order.
    ''' </summary>
    Private listDayHourLength As Label()
    Private listDayTimeToLunch As Label()
    Private listDayLunchLength As Label()
    Private listDayLunchOut As Label()
    Private listDayLunchIn As Label()
    Private listDayShiftOut As Label()

    '<summary>
    'Enables certain controls if this form is being used to edit a shift
    ' or a summary card
    '</summary>
    Private enableAuto As Boolean

    '<summary>
    'Enables copy buttons if shift include lunches is enabled
    '</summary>

    '<summary>
    'Prevents comboboxes from displaying values until filled
    'TRUE if done loading, FALSE if still loading
    '</summary>

    '<summary>
    'Holds a date and updates to whatever the last date selected is
    '</summary>
    Private holdDate As Date
End Class
