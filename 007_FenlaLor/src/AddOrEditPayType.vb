' Edits one pay-type row, either a new one or an existing one chosen by its key, and saves it
' through the table adapters into the setup dataset. Load fills the tables, keeps a list of every
' pay-type name for the uniqueness check, and copies the row's flags into pairs of radio buttons.
' The CheckedChanged handlers show or hide the hours and overtime panels as those buttons change.
' Save checks the name, copies the buttons back into the row, then ends the edit and writes the
' dataset.
Imports System.ComponentModel

Public Class AddOrEditPayType


    ''' <summary>
    ''' Name the row had when the form loaded, so that keeping an edited row's own name is not
    ''' reported as a duplicate.
    ''' </summary>
    Dim originalName As String
    ''' <summary>
    ''' Key of the row to edit; 0 means a new row is added at load.
    ''' </summary>
    Dim idx As Double
    ''' <summary>
    ''' Last index of allPayTypeNames, or -1 when the pay-type table was empty at load, which save
    ''' treats as adding the first pay type.
    ''' </summary>
    Dim upperBoundAllPayTypeNames As Integer
    Dim allPayTypeNames() As String


    Public Sub New(ByVal inIdx As Double)
        InitializeComponent()
        idx = inIdx
    End Sub

    Private Sub txtBasedOnHours_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtBasedOnHours.KeyPress
        ' Only the Enter key is acted on; other keys type as usual.
        If e.KeyChar = ChrW(Keys.Return) Then
            Me.lblBasedOnHours.Select()
        End If
    End Sub

    Private Sub txtBasedOnHours_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles txtBasedOnHours.Validating
        ' Text that is not numeric, or is below zero, is refused and reset to 0.0, and focus stays
        ' in the box; accepted text is rewritten to one decimal, e.g. 37.46 becomes 37.5.
        If Not IsNumeric(txtBasedOnHours.Text) OrElse Double.Parse(txtBasedOnHours.Text) < 0 Then
            e.Cancel = True
            MessageBox.Show(MLString.ml_string(1010, "Must enter a valid number ( >= 0 ) for hours in a pay period"), "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtBasedOnHours.Text = "0.0"
        Else
            txtBasedOnHours.Text = FormatNumber(CDbl(txtBasedOnHours.Text), 1)
        End If
    End Sub

    Private Sub AddOrEditPayType_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim j As Object
        Dim isFirst As Boolean

        taTblPayType.Fill(dsSetup.tblPayType)
        ' With no rows, Count - 1 is -1; the ReDim below then gives an empty array, and the loop
        ' does not run.
        upperBoundAllPayTypeNames = dsSetup.tblPayType.Count - 1
        ReDim allPayTypeNames(0 To upperBoundAllPayTypeNames)
        For i = 0 To upperBoundAllPayTypeNames
            allPayTypeNames(i) = dsSetup.tblPayType.Rows(i).Item("NamePayType")
        Next i

        ' The overtime choices are added in the order this fill gives, and the first becomes the
        ' box's default text.
        taTblOvertime.FillAndSort(dsSetup.tblOvertime)

        isFirst = True
        For Each j In bsTblOvertime
            cboxOvertime.Items.Add(j.item("NameOvertime"))
            If isFirst Then
                cboxOvertime.Text = j.item("NameOvertime")
                isFirst = False
            End If
        Next j

        ' Key 0 adds a blank row and makes it Current, so save fills that row instead of an
        ' existing one.
        If idx = 0 Then
            bsTblPayType.Position = bsTblPayType.IndexOf(bsTblPayType.AddNew())
            Me.txtPayTypeName.Select()
            Me.txtPayTypeName.Text = ""

        Else
            ' The name list was taken from the first fill, before this reload by key, and Current
            ' is read as the row being edited.
            taTblPayType.FillByIdx(dsSetup.tblPayType, idx)
            originalName = bsTblPayType.Current.Item("NamePayType")
            txtPayTypeName.Text = bsTblPayType.Current.Item("NamePayType")
            If bsTblPayType.Current.Item("Hourly") Then
                rbHourly.Checked = True
                rbSalary.Checked = False
            Else
                rbHourly.Checked = False
                rbSalary.Checked = True
                panNumHours.Visible = True
                If Not bsTblPayType.Current.Item("SalaryFixed") Then
                    rbBasedOnHours.Checked = True
                    rbBasedOnShift.Checked = False
                    txtBasedOnHours.Text = bsTblPayType.Current.Item("SalaryHours")
                Else
                    rbBasedOnHours.Checked = False
                    rbBasedOnShift.Checked = True
                    txtBasedOnHours.Enabled = False
                End If
            End If

            If bsTblPayType.Current.Item("OTQualify") Then
                rbQualifyYesOvertime.Checked = True
                rbQualifyNoOvertime.Checked = False
                panOvertimePay.Visible = True
                ' The overtime table is reloaded by the stored pointer only to show its name; the
                ' items already in the box stay as they are.
                taTblOvertime.FillByIdxAndName(dsSetup.tblOvertime, Double.Parse(bsTblPayType.Current.Item("ptrOvertime")))
                Me.cboxOvertime.Text = bsTblOvertime.Current.Item("NameOvertime")
            Else
                rbQualifyYesOvertime.Checked = False
                rbQualifyNoOvertime.Checked = True
            End If

            If bsTblPayType.Current.Item("VacQualify") Then
                rbQualifyYesVacation.Checked = True
                rbQualifyNoVacation.Checked = False
            Else
                rbQualifyYesVacation.Checked = False
                rbQualifyNoVacation.Checked = True
            End If

            If bsTblPayType.Current.Item("SickQualify") Then
                rbQualifyYesSick.Checked = True
                rbQualifyNoSick.Checked = False
            Else
                rbQualifyYesSick.Checked = False
                rbQualifyNoSick.Checked = True
            End If

            If bsTblPayType.Current.Item("HolQualify") Then
                rbQualifyYesHoliday.Checked = True
                rbQualifyNoHoliday.Checked = False
            Else
                rbQualifyYesHoliday.Checked = False
                rbQualifyNoHoliday.Checked = True
            End If

            If bsTblPayType.Current.Item("PTOQualify") Then
                rbQualifyYesPTO.Checked = True
                rbQualifyNoPTO.Checked = False
            Else
                rbQualifyYesPTO.Checked = False
                rbQualifyNoPTO.Checked = True
            End If

            If bsTblPayType.Current.Item("JuryQualify") Then
                rbQualifyYesJury.Checked = True
                rbQualifyNoJury.Checked = False
            Else
                rbQualifyYesJury.Checked = False
                rbQualifyNoJury.Checked = True
            End If

            If bsTblPayType.Current.Item("BereavementQualify") Then
                rbQualifyYesBereavement.Checked = True
                rbQualifyNoBereavement.Checked = False
            Else
                rbQualifyYesBereavement.Checked = False
                rbQualifyNoBereavement.Checked = True
            End If
        End If

        ' Retail hides four groups, moves the rest up to fixed heights and shortens the form to
        ' match.
        If tpSysInfo.Retail Then
            gbPTO.Visible = False
            gbJury.Visible = False
            gbBereavement.Visible = False
            gbSalaryOrHourly.Visible = False
            gbOvertime.Location = New Point(gbOvertime.Location.X, 86)
            gbVacation.Location = New Point(gbVacation.Location.X, 182)
            gbHoliday.Location = New Point(gbHoliday.Location.X, 242)
            gbSick.Location = New Point(gbSick.Location.X, 302)
            Me.Size = New Size(Me.Width, 470)
        End If

        ' Only the label wording changes; the stored fields remain the same.
        If tpSysInfo.Australian Then
            lblQualifyHoliday.Text = MLString.ml_string(1011, "Do employees of this Pay Type qualify for Public Holiday pay?")
            lblQualifyPTO.Text = MLString.ml_string(1012, "Do employees of this Pay Type qualify for Rostered Days Off (RDO) pay?")
            lblQualifySick.Text = MLString.ml_string(1013, "Do employees of this Pay Type qualify for Personal Leave pay?")
            lblQualifyVacation.Text = MLString.ml_string(1014, "Do employees of this Pay Type qualify for Annual Leave pay?")
            lblQualifylBereavement.Text = MLString.ml_string(1015, "Do employees of this Pay Type qualify for Compassionate Leave pay?")
        End If
    End Sub

    Private Sub txtPayTypeName_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtPayTypeName.Leave
        ' Trimming when focus leaves means the empty-name and duplicate checks at save compare the
        ' trimmed name.
        txtPayTypeName.Text = txtPayTypeName.Text.Trim
    End Sub

    Private Sub rbHourly_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rbHourly.CheckedChanged
        ' Each handler acts only when its own button becomes checked; its partner's handler covers
        ' the other case, so the panel follows whichever button is set.
        If rbHourly.Checked Then
            panNumHours.Visible = False
        End If

    End Sub

    Private Sub rbSalary_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rbSalary.CheckedChanged
        If rbSalary.Checked Then
            panNumHours.Visible = True
        End If
    End Sub

    Private Sub rbBasedOnShift_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rbBasedOnShift.CheckedChanged
        If rbBasedOnShift.Checked Then
            txtBasedOnHours.Enabled = False
        End If
    End Sub

    Private Sub rbBasedOnHours_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rbBasedOnHours.CheckedChanged
        If rbBasedOnHours.Checked Then
            txtBasedOnHours.Enabled = True
        End If
    End Sub

    Private Sub rbQualifyYesOvertime_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rbQualifyYesOvertime.CheckedChanged
        If rbQualifyYesOvertime.Checked Then
            panOvertimePay.Visible = True
        End If
    End Sub

    Private Sub rbQualifyNoOvertime_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rbQualifyNoOvertime.CheckedChanged
        If rbQualifyNoOvertime.Checked Then
            panOvertimePay.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Closing this modal dialog checks no box, as on Windows: each box is checked when it is left.
    ''' (Mono's Close checks every box, which kept the editor open after Save and on Cancel.)
    ''' </summary>
    Public Overrides Function ValidateChildren() As Boolean
        Return True
    End Function

    Private Sub btnQuitSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnQuitSave.Click
        Dim validatedPayTypeName As String
        validatedPayTypeName = txtPayTypeName.Text

        If txtPayTypeName.Text = "" Then
            MessageBox.Show(MLString.ml_string(1016, "You must enter a name of a PayType."), MLString.ml_string(935, "Required field missing"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.txtPayTypeName.Select()
            Exit Sub
        End If

        If (txtPayTypeName.Text.Contains(Chr(34))) OrElse (txtPayTypeName.Text.Contains(Chr(42))) Then
            MessageBox.Show(MLString.ml_string(1017, "The name of a PayType may not contain a") & Chr(13) & MLString.ml_string(937, "double quote or a star"), MLString.ml_string(938, "Illegal character"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtPayTypeName.Select()
            Exit Sub
        End If

        ' Adds, and edits whose name has changed, must not match any name in the load-time list;
        ' the match is exact and case-sensitive. E.g. editing "Salary" and keeping "Salary"
        ' passes, but renaming it to an existing "Hourly" is refused.
        If (((idx = 0) Or ((Not (idx = 0)) And Not (validatedPayTypeName = originalName))) And (allPayTypeNames.Contains(validatedPayTypeName))) Then
            MessageBox.Show(MLString.ml_string(1018, "You must enter a unique PayType name."), MLString.ml_string(940, "Please try again"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtPayTypeName.Text = ""
            txtPayTypeName.Select()
            Exit Sub
        End If

        If idx = 0 Then
            ' If the table was empty at load, the new row gets key 1 and sort priority 1;
            ' otherwise the key comes from TPGENPRIMARYKEY and the priority is 2.
            If upperBoundAllPayTypeNames < 0 Then
                bsTblPayType.Current.Item("idxPayType") = 1
                bsTblPayType.Current.Item("SortPriority") = 1
            Else
                bsTblPayType.Current.Item("idxPayType") = TPGENPRIMARYKEY()
                bsTblPayType.Current.Item("SortPriority") = 2
            End If

        End If

        bsTblPayType.Current.Item("NamePayType") = txtPayTypeName.Text
        If rbHourly.Checked Then
            'hourly
            bsTblPayType.Current.Item("Hourly") = True

        Else
            'salary
            bsTblPayType.Current.Item("Hourly") = False
            If rbBasedOnHours.Checked Then
                'hours-based-salary
                bsTblPayType.Current.Item("SalaryFixed") = False
                ' This call, with a constraint, goes to the overload that is not overridden above,
                ' so the hours box's Validating check runs here; if it cancels, save stops and the
                ' dialog stays open.
                If Not ValidateChildren(ValidationConstraints.Visible) Then Exit Sub
                bsTblPayType.Current.Item("SalaryHours") = txtBasedOnHours.Text
            Else
                'shift based
                bsTblPayType.Current.Item("SalaryFixed") = True
            End If

        End If

        If rbQualifyYesOvertime.Checked Then
            bsTblPayType.Current.Item("OTQualify") = True
            ' The overtime table is reloaded by the chosen name, and the key of the row it then
            ' points at is stored as the pointer.
            taTblOvertime.FillByNameAndIdx(dsSetup.tblOvertime, cboxOvertime.Text)
            bsTblPayType.Current.Item("ptrOvertime") = Double.Parse(bsTblOvertime.Current.Item("idxOvertime"))
        Else
            bsTblPayType.Current.Item("OTQualify") = False
            ' A pay type without overtime still stores pointer 1.
            bsTblPayType.Current.Item("ptrOvertime") = 1
        End If

        If rbQualifyYesSick.Checked Then
            bsTblPayType.Current.Item("SickQualify") = True
        Else
            bsTblPayType.Current.Item("SickQualify") = False
        End If

        If rbQualifyYesVacation.Checked Then
            bsTblPayType.Current.Item("VacQualify") = True
        Else
            bsTblPayType.Current.Item("VacQualify") = False
        End If

        If rbQualifyYesHoliday.Checked Then
            bsTblPayType.Current.Item("HolQualify") = True
        Else
            bsTblPayType.Current.Item("HolQualify") = False
        End If

        If rbQualifyYesPTO.Checked Then
            bsTblPayType.Current.Item("PTOQualify") = True
        Else
            bsTblPayType.Current.Item("PTOQualify") = False
        End If

        If rbQualifyYesJury.Checked Then
            bsTblPayType.Current.Item("JuryQualify") = True
        Else
            bsTblPayType.Current.Item("JuryQualify") = False
        End If

        If rbQualifyYesBereavement.Checked Then
            bsTblPayType.Current.Item("BereavementQualify") = True
        Else
            bsTblPayType.Current.Item("BereavementQualify") = False
        End If

        ' Order matters: pending control edits are validated first, EndEdit then commits the row,
        ' and only then does UpdateAll write the dataset before the dialog closes with OK.
        Me.Validate()
        bsTblPayType.EndEdit()
        tamAddOrEditPayType.UpdateAll(dsSetup)
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub rbQualifyNoJury_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rbQualifyNoJury.CheckedChanged

    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        Dim file As String

        ' The path is built with backslashes and then switched to forward slashes, and quoted,
        ' before it is handed to xdg-open.
        file = tpAppPath.Root & "\Help-Pro-Enterprise\Definitions\PayType.htm"

        ' Retail installs open the retail help page instead of the default one.
        If tpSysInfo.Retail Then
            file = tpAppPath.Root & "\Help-Retail\Definitions\PayType.htm"
        End If

        Try
            Process.Start("xdg-open", """" & file.Replace("\", "/") & """")
        Catch
            MsgBox(("Error opening the file: " & vbCrLf & vbCrLf & file), MsgBoxStyle.Exclamation)
        End Try
    End Sub
End Class
