''' <summary>
''' A dialog that edits the company's pay days and time period. On load it reads the stored first
''' and last day, the pay cycle and the time period through taCompany. Day numbers 1 to 28 become
''' the matching ml_string month-day text, and any other number becomes the End of Month text; a
''' Monthly cycle hides the second day picker. On Next the two combo texts are turned back into
''' numbers, with End of Month saved as 99, written back with the time period, and the dialog closes
''' with OK, while Cancel closes without writing. Every adapter call passes 1 as its first argument,
''' so all reads and writes go to the same key.
''' </summary>
Public Class WizMonthly

    Dim dsTransactionData As New DSTransaction
    ''' <summary>
    ''' Table adapter behind every read and write in this dialog; it is created with the form and
    ''' used by the Load, Next and save steps alike.
    ''' </summary>
    Dim taCompany As New DSTransactionTableAdapters.tblCompanyTableAdapter

#Region "Widget"
    ''' <summary>
    ''' Saves the choices. Both combo texts are matched against the same ml_string calls that Load
    ''' uses to fill them, so a text set by Load always maps back to the number it came from: for
    ''' example, a stored 99 loads as End of Month and saves again as 99. DialogResult is set before
    ''' Close so the caller sees OK.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' Integers start at 0, so a combo text that matches no Case leaves 0, and that 0 is what
        ' gets saved; on the next Load, 0 falls into Case Else and shows as End of Month.
        Dim dFirst, dSecond As Integer

        ' Select Case tries each Case in order, so ml_string runs once per case until one matches,
        ' up to 29 times for End of Month.
        Select Case cboxFirst.Text
            Case ml_string(44, "1st of Month")
                dFirst = 1
            Case ml_string(45, "2nd of Month")
                dFirst = 2
            Case ml_string(46, "3rd of Month")
                dFirst = 3
            Case ml_string(47, "4th of Month")
                dFirst = 4
            Case ml_string(48, "5th of Month")
                dFirst = 5
            Case ml_string(49, "6th of Month")
                dFirst = 6
            Case ml_string(50, "7th of Month")
                dFirst = 7
            Case ml_string(51, "8th of Month")
                dFirst = 8
            Case ml_string(52, "9th of Month")
                dFirst = 9
            Case ml_string(53, "10th of Month")
                dFirst = 10
            Case ml_string(54, "11th of Month")
                dFirst = 11
            Case ml_string(55, "12th of Month")
                dFirst = 12
            Case ml_string(56, "13th of Month")
                dFirst = 13
            Case ml_string(57, "14th of Month")
                dFirst = 14
            Case ml_string(58, "15th of Month")
                dFirst = 15
            Case ml_string(59, "16th of Month")
                dFirst = 16
            Case ml_string(60, "17th of Month")
                dFirst = 17
            Case ml_string(61, "18th of Month")
                dFirst = 18
            Case ml_string(62, "19th of Month")
                dFirst = 19
            Case ml_string(63, "20th of Month")
                dFirst = 20
            Case ml_string(64, "21st of Month")
                dFirst = 21
            Case ml_string(65, "22nd of Month")
                dFirst = 22
            Case ml_string(66, "23rd of Month")
                dFirst = 23
            Case ml_string(67, "24th of Month")
                dFirst = 24
            Case ml_string(68, "25th of Month")
                dFirst = 25
            Case ml_string(69, "26th of Month")
                dFirst = 26
            Case ml_string(70, "27th of Month")
                dFirst = 27
            Case ml_string(71, "28th of Month")
                dFirst = 28
            ' End of Month is stored as 99 rather than as a day number; Load maps 99, like any
            ' number outside 1 to 28, back to this text.
            Case ml_string(72, "End of Month")
                dFirst = 99
        End Select
        ' The second day is read and saved even when Load has hidden this combo for a Monthly
        ' cycle, so a hidden combo still writes back the value Load put there.
        Select Case cboxSecond.Text
            Case ml_string(44, "1st of Month")
                dSecond = 1
            Case ml_string(45, "2nd of Month")
                dSecond = 2
            Case ml_string(46, "3rd of Month")
                dSecond = 3
            Case ml_string(47, "4th of Month")
                dSecond = 4
            Case ml_string(48, "5th of Month")
                dSecond = 5
            Case ml_string(49, "6th of Month")
                dSecond = 6
            Case ml_string(50, "7th of Month")
                dSecond = 7
            Case ml_string(51, "8th of Month")
                dSecond = 8
            Case ml_string(52, "9th of Month")
                dSecond = 9
            Case ml_string(53, "10th of Month")
                dSecond = 10
            Case ml_string(54, "11th of Month")
                dSecond = 11
            Case ml_string(55, "12th of Month")
                dSecond = 12
            Case ml_string(56, "13th of Month")
                dSecond = 13
            Case ml_string(57, "14th of Month")
                dSecond = 14
            Case ml_string(58, "15th of Month")
                dSecond = 15
            Case ml_string(59, "16th of Month")
                dSecond = 16
            Case ml_string(60, "17th of Month")
                dSecond = 17
            Case ml_string(61, "18th of Month")
                dSecond = 18
            Case ml_string(62, "19th of Month")
                dSecond = 19
            Case ml_string(63, "20th of Month")
                dSecond = 20
            Case ml_string(64, "21st of Month")
                dSecond = 21
            Case ml_string(65, "22nd of Month")
                dSecond = 22
            Case ml_string(66, "23rd of Month")
                dSecond = 23
            Case ml_string(67, "24th of Month")
                dSecond = 24
            Case ml_string(68, "25th of Month")
                dSecond = 25
            Case ml_string(69, "26th of Month")
                dSecond = 26
            Case ml_string(70, "27th of Month")
                dSecond = 27
            Case ml_string(71, "28th of Month")
                dSecond = 28
            Case ml_string(72, "End of Month")
                dSecond = 99
        End Select
        ' The days are written before the time period. If this call throws, the exception leaves
        ' the handler with nothing saved and the dialog open. If the second call throws, the days
        ' are already saved.
        taCompany.SetCompanyFirstandLastDay(1, dFirst, dSecond)
        taCompany.SetCompanyTimePeriod(1, dtpTime.Value)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes nothing; it only marks the result as Cancel so the caller can tell the dialog was
    ''' dismissed.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub
#End Region

    ''' <summary>
    ''' Fills the controls from stored values before the dialog shows, in this order: first day,
    ''' last day, pay cycle, then time period.
    ''' </summary>
    Private Sub WizMonthly_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Numbers 1 to 28 pick the matching text, and Case Else takes 99, 0 and anything else, so
        ' any stored number shows as a valid choice. For example, 31 would show End of Month and
        ' be saved as 99 on Next.
        Select Case taCompany.GetCompanyFirstDay(1)
            Case 1
                Me.cboxFirst.Text = ml_string(44, "1st of Month")
            Case 2
                Me.cboxFirst.Text = ml_string(45, "2nd of Month")
            Case 3
                Me.cboxFirst.Text = ml_string(46, "3rd of Month")
            Case 4
                Me.cboxFirst.Text = ml_string(47, "4th of Month")
            Case 5
                Me.cboxFirst.Text = ml_string(48, "5th of Month")
            Case 6
                Me.cboxFirst.Text = ml_string(49, "6th of Month")
            Case 7
                Me.cboxFirst.Text = ml_string(50, "7th of Month")
            Case 8
                Me.cboxFirst.Text = ml_string(51, "8th of Month")
            Case 9
                Me.cboxFirst.Text = ml_string(52, "9th of Month")
            Case 10
                Me.cboxFirst.Text = ml_string(53, "10th of Month")
            Case 11
                Me.cboxFirst.Text = ml_string(54, "11th of Month")
            Case 12
                Me.cboxFirst.Text = ml_string(55, "12th of Month")
            Case 13
                Me.cboxFirst.Text = ml_string(56, "13th of Month")
            Case 14
                Me.cboxFirst.Text = ml_string(57, "14th of Month")
            Case 15
                Me.cboxFirst.Text = ml_string(58, "15th of Month")
            Case 16
                Me.cboxFirst.Text = ml_string(59, "16th of Month")
            Case 17
                Me.cboxFirst.Text = ml_string(60, "17th of Month")
            Case 18
                Me.cboxFirst.Text = ml_string(61, "18th of Month")
            Case 19
                Me.cboxFirst.Text = ml_string(62, "19th of Month")
            Case 20
                Me.cboxFirst.Text = ml_string(63, "20th of Month")
            Case 21
                Me.cboxFirst.Text = ml_string(64, "21st of Month")
            Case 22
                Me.cboxFirst.Text = ml_string(65, "22nd of Month")
            Case 23
                Me.cboxFirst.Text = ml_string(66, "23rd of Month")
            Case 24
                Me.cboxFirst.Text = ml_string(67, "24th of Month")
            Case 25
                Me.cboxFirst.Text = ml_string(68, "25th of Month")
            Case 26
                Me.cboxFirst.Text = ml_string(69, "26th of Month")
            Case 27
                Me.cboxFirst.Text = ml_string(70, "27th of Month")
            Case 28
                Me.cboxFirst.Text = ml_string(71, "28th of Month")
            Case Else
                Me.cboxFirst.Text = ml_string(72, "End of Month")
        End Select
        ' Same mapping as the first day: 1 to 28 map to their own text, and every other value maps
        ' to End of Month.
        Select Case taCompany.GetCompanyLastDay(1)
            Case 1
                Me.cboxSecond.Text = ml_string(44, "1st of Month")
            Case 2
                Me.cboxSecond.Text = ml_string(45, "2nd of Month")
            Case 3
                Me.cboxSecond.Text = ml_string(46, "3rd of Month")
            Case 4
                Me.cboxSecond.Text = ml_string(47, "4th of Month")
            Case 5
                Me.cboxSecond.Text = ml_string(48, "5th of Month")
            Case 6
                Me.cboxSecond.Text = ml_string(49, "6th of Month")
            Case 7
                Me.cboxSecond.Text = ml_string(50, "7th of Month")
            Case 8
                Me.cboxSecond.Text = ml_string(51, "8th of Month")
            Case 9
                Me.cboxSecond.Text = ml_string(52, "9th of Month")
            Case 10
                Me.cboxSecond.Text = ml_string(53, "10th of Month")
            Case 11
                Me.cboxSecond.Text = ml_string(54, "11th of Month")
            Case 12
                Me.cboxSecond.Text = ml_string(55, "12th of Month")
            Case 13
                Me.cboxSecond.Text = ml_string(56, "13th of Month")
            Case 14
                Me.cboxSecond.Text = ml_string(57, "14th of Month")
            Case 15
                Me.cboxSecond.Text = ml_string(58, "15th of Month")
            Case 16
                Me.cboxSecond.Text = ml_string(59, "16th of Month")
            Case 17
                Me.cboxSecond.Text = ml_string(60, "17th of Month")
            Case 18
                Me.cboxSecond.Text = ml_string(61, "18th of Month")
            Case 19
                Me.cboxSecond.Text = ml_string(62, "19th of Month")
            Case 20
                Me.cboxSecond.Text = ml_string(63, "20th of Month")
            Case 21
                Me.cboxSecond.Text = ml_string(64, "21st of Month")
            Case 22
                Me.cboxSecond.Text = ml_string(65, "22nd of Month")
            Case 23
                Me.cboxSecond.Text = ml_string(66, "23rd of Month")
            Case 24
                Me.cboxSecond.Text = ml_string(67, "24th of Month")
            Case 25
                Me.cboxSecond.Text = ml_string(68, "25th of Month")
            Case 26
                Me.cboxSecond.Text = ml_string(69, "26th of Month")
            Case 27
                Me.cboxSecond.Text = ml_string(70, "27th of Month")
            Case 28
                Me.cboxSecond.Text = ml_string(71, "28th of Month")
            Case Else
                Me.cboxSecond.Text = ml_string(72, "End of Month")
        End Select
        ' Only these two cycle texts change visibility; any other value leaves the second combo
        ' and its label as the designer set them.
        Select Case taCompany.GetCompanyPayCycle(1)
            Case "Monthly"
                Me.cboxSecond.Visible = False
                Me.lblDayPeriodSecond.Visible = False
            Case "Semi-Monthly"
                Me.cboxSecond.Visible = True
                Me.lblDayPeriodSecond.Visible = True
        End Select
        ' The DateTimePicker Value setter throws if the stored date lies outside the picker's
        ' MinDate to MaxDate range.
        Me.dtpTime.Value = taCompany.GetCompanyTimePeriod(1)
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub lblHelp_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblHelp.LinkClicked
        ' The path is built with Windows-style backslashes from tpAppPath.Root; they are converted
        ' to forward slashes below.
        Dim h As String = tpAppPath.Root & "\Help\Definitions\Company.htm"
        Try
            ' The desktop's opener (xdg-open) opens the .htm path with the default handler for that
            ' file type.
            Process.Start("xdg-open", """" & h.Replace("\", "/") & """")
        Catch
            ' Shown when Process.Start throws, for example when xdg-open cannot be started. A
            ' failure inside xdg-open after it has started is not reported here.
            MsgBox(ml_string(951, "Error opening the file: ") & vbCrLf & vbCrLf & h, MsgBoxStyle.Exclamation)
        End Try
    End Sub
End Class
