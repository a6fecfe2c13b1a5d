''' <summary>
''' Dialog that displays the station held in tp2830New and, on BtnNext, lowers the shared count
''' tpNofDrives by one before closing.
''' </summary>
Public Class DiaNewStation
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.


    End Sub
    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' The count drops before Close, so the caller sees the lower tpNofDrives once the dialog
    ''' returns.
    ''' </summary>
    Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click
        tpNofDrives = tpNofDrives - 1
        Me.Close()

    End Sub

    ''' <summary>
    ''' The labels are filled from tp2830New on Load, so it must be set before the form is shown.
    ''' </summary>
    Private Sub WizFive_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LblStnName.Text = tp2830New.Name
        LblCompanyName.Text = tp2830New.CompanyName
        LblStnID.Text = tp2830New.SerialNumber

    End Sub
End Class
