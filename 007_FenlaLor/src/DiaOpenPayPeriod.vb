Imports System.IO


Public Class DiaOpenPayPeriod
    Dim directories() As String
    Dim forRrturnString As Boolean = False ' false displays dialog in Select Pay Period Usage, true displays control for returning only


    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If forRrturnString Then
            ' Indexes match because cboxDates is filled from directories in the same order, and
            ' its DropDownList style limits selection to listed items.
            returnString = directories(cboxDates.SelectedIndex)
        Else
            Dim paydate As Integer = cboxDates.SelectedIndex
            ExtDir = directories(paydate)

            TPDataPath.Database = Path.Combine(directories(paydate), "tpData.mdb")

            'check for presence of data file
            If Not (File.Exists(TPDataPath.Database)) Then
                MsgBox("This Pay Period is empty and does not contain any data." & vbCrLf & vbCrLf & _
                       "Select a different Pay Period to open or try extracting the pay period again.", MsgBoxStyle.Information)
                ' Directory.Delete without the recursive flag removes only an empty folder; a
                ' folder that still holds other files is left as it is.
                Try
                    Directory.Delete(directories(paydate))
                Catch ex As IOException
                End Try
                ' Refilling drops the deleted period so list positions match directories again.
                DisplayCompanyPayPeriods()
                Exit Sub
            End If

            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If

        'typically set to OK for a returnstring, but some cases are returned with the cancel status from a displayonly dia call (Changedates menu item)
        Me.Close()
    End Sub

    Dim returnString As String = ""
    ''' <summary>
    ''' Blocks until closed; stays empty unless built with New(True) and OK was pressed.
    ''' </summary>
    Public Function GetPastPeriodString() As String
        Me.ShowDialog()
        Return returnString
    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DiaOpenPayPeriod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'if this dialog is called from calm for selecting the dates of another period then change title
        If forRrturnString Then
            Me.Text = ml_string(1101, "Select Past Period for Changing Dates")
        End If

        ' The connection must be set before Fill reads company names.
        taCompany.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        taCompany.Fill(dsExtract.tblCompany)
        DisplayCompanyPayPeriods()
    End Sub


    Function DisplayCompanyPayPeriods() As Boolean
        Dim companyDir As String = Path.Combine(TPDataPath.Root, Me.cboxNameCompany.Text)
        ' if this is not done you get a massive list of all pay periods from all previous company access and corrupt datafiles are
        'listed and then left in the company folders
        cboxDates.Items.Clear()
        If Directory.Exists(companyDir) Then
            directories = Directory.GetDirectories(companyDir)
            ' Reversed so the last folder returned becomes the first entry and default choice.
            Array.Reverse(directories)
            For index As Integer = 0 To directories.GetUpperBound(0)
                Me.cboxDates.Items.Add(IO.Path.GetFileName(directories(index)))
            Next
        End If

        ' Disabling OK with no periods keeps btnOK_Click from indexing an empty list.
        If cboxDates.Items.Count > 0 Then
            cboxDates.SelectedIndex = 0
            btnOK.Enabled = True
        Else
            btnOK.Enabled = False
        End If
    End Function

    Public Sub New(ByVal b As Boolean)
        InitializeComponent()
        forRrturnString = b
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub cboxNameCompany_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxNameCompany.SelectedIndexChanged
        DisplayCompanyPayPeriods()
    End Sub
End Class
