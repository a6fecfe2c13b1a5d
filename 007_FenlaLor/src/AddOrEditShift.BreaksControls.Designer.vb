Partial Class AddOrEditShift
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblDayExplain As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape8 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape7 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents gbSnapShiftIn As System.Windows.Forms.GroupBox
    Friend WithEvents cbBeforeShiftInSnap As System.Windows.Forms.CheckBox
    Friend WithEvents lblAfterShiftOutSnapMinutes As System.Windows.Forms.Label
    Friend WithEvents numUDSnapAfterShiftOut As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbAfterShiftOutSnap As System.Windows.Forms.CheckBox
    Friend WithEvents numUDSnapBeforeShiftOut As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblBeforeShiftOutSnapMinutes As System.Windows.Forms.Label
    Friend WithEvents cbBeforeShiftOutSnap As System.Windows.Forms.CheckBox
    Friend WithEvents numUDSnapAfterShiftIn As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAfterShiftInSnapMinutes As System.Windows.Forms.Label
    Friend WithEvents cbAfterShiftInSnap As System.Windows.Forms.CheckBox
    Friend WithEvents numUDSnapBeforeShiftIn As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblBeforeShiftInSnapMinutes As System.Windows.Forms.Label
    Friend WithEvents tabBreaks As System.Windows.Forms.TabPage
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblBreaksHeaders As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents chkEnableIgnore As System.Windows.Forms.CheckBox
    Friend WithEvents nudBreaktime As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkDeduction As System.Windows.Forms.CheckBox
    Friend WithEvents nudDeduction As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents gboxBreakMonitoring As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents gboxBreakPenalty As System.Windows.Forms.GroupBox
    Friend WithEvents btnHelp As System.Windows.Forms.Button
End Class
