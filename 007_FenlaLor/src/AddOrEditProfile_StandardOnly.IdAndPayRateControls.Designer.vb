Partial Class AddOrEditProfile_StandardOnly
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnGetiButton As System.Windows.Forms.Button
    Friend WithEvents gboxIdentification As System.Windows.Forms.GroupBox
    Friend WithEvents PicOrange As System.Windows.Forms.PictureBox
    Friend WithEvents PicPurple As System.Windows.Forms.PictureBox
    Friend WithEvents PicGray As System.Windows.Forms.PictureBox
    Friend WithEvents PicGreen As System.Windows.Forms.PictureBox
    Friend WithEvents PicRed As System.Windows.Forms.PictureBox
    Friend WithEvents PicYellow As System.Windows.Forms.PictureBox
    Friend WithEvents PicBlack As System.Windows.Forms.PictureBox
    Friend WithEvents gbPINNumber As System.Windows.Forms.GroupBox
    Friend WithEvents txtPINNumber As System.Windows.Forms.TextBox
    Friend WithEvents cbPINNumberEnable As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents cbOnTimeEnable As System.Windows.Forms.CheckBox
    Friend WithEvents cbSnapToEnable As System.Windows.Forms.CheckBox
    Friend WithEvents cbForcedInOut As System.Windows.Forms.CheckBox
    Friend WithEvents txtDateBirthValue As System.Windows.Forms.TextBox
    Friend WithEvents txtDateEndValue As System.Windows.Forms.TextBox
    Friend WithEvents txtDateStartValue As System.Windows.Forms.TextBox
    Friend WithEvents lblNameMiddle As System.Windows.Forms.Label
    Friend WithEvents txtMiddleName As System.Windows.Forms.TextBox
    Friend WithEvents lblUserID As System.Windows.Forms.Label
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents PicBrown As System.Windows.Forms.PictureBox
    Friend WithEvents PicPeach As System.Windows.Forms.PictureBox
    Friend WithEvents PicTeal As System.Windows.Forms.PictureBox
    Friend WithEvents PicLightBlue As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtPayRate6 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtPayRate5 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtPayRate4 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtPayRate3 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPayRate2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPayRate1 As System.Windows.Forms.TextBox
    Friend WithEvents gboxPayRates As System.Windows.Forms.GroupBox
End Class
