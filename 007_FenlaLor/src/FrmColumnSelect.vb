''' <summary>
''' Lets the user choose which transaction-grid columns are visible, reading and writing the shared
''' tpColHeadersList entries. The constructor's mode string decides which flag set is used:
''' AllVisible when it is "All", ProVisible otherwise. On load, the form fills a checked list with
''' each column's UserHeader, pre-checked from that flag. OK rebuilds the flags from the checked
''' items and closes. Cancel closes without touching any flag.
''' </summary>
Public Class FrmColumnSelect
    ''' <summary>
    ''' Only the exact value "All" selects AllVisible; any other value selects ProVisible.
    ''' </summary>
    Private VV As String

    Public Sub New(ByVal V As String)
        InitializeComponent()
        VV = V

    End Sub

    Private Sub FrmColumnSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim i As Integer
        If VV = "All" Then
            lblHeader.Text = "All Transactions"
            For i = 0 To (tpColHeadersList.Count - 1)
                ' Entries with a blank CodeHeader are never listed, and the three internal columns
                ' fall into empty Case branches, so the user cannot toggle them.
                If Trim(tpColHeadersList(i).CodeHeader) <> "" Then
                    Select Case tpColHeadersList(i).CodeHeader
                        Case "ColStatus"
                        Case "ColIdxTransaction"
                        Case "ColCanEditRow"
                        Case Else
                            CLstColumns.Items.Add(tpColHeadersList(i).UserHeader, tpColHeadersList(i).AllVisible)
                    End Select

                End If
            Next i
        Else
            lblHeader.Text = "Profile Transactions"
            For i = 0 To (tpColHeadersList.Count - 1)
                If Trim(tpColHeadersList(i).CodeHeader) <> "" Then
                    Select Case tpColHeadersList(i).CodeHeader
                        Case "ColStatus"
                        Case "ColIdxTransaction"
                        Case "ColCanEditRow"
                        Case Else
                            CLstColumns.Items.Add(tpColHeadersList(i).UserHeader, tpColHeadersList(i).ProVisible)
                    End Select
                End If
            Next i
        End If

    End Sub

    ''' <summary>
    ''' Closing here leaves every visibility flag exactly as it was on load.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        Dim i As Integer
        Dim x As Integer
        Dim u As Integer
        Dim z As Integer

        If VV = "All" Then
            ' Reset before applying the checks: ColStatus is forced visible, while
            ' ColIdxTransaction, ColCanEditRow and every unchecked column end up invisible.
            For i = 0 To tpColHeadersList.GetUpperBound(0)
                If tpColHeadersList(i).CodeHeader = "ColStatus" Then
                    tpColHeadersList(i).AllVisible = True
                Else
                    tpColHeadersList(i).AllVisible = False
                End If
            Next i
            For x = 0 To CLstColumns.CheckedItems.Count - 1
                For i = 0 To tpColHeadersList.GetUpperBound(0)
                    ' Matching uses the display text, and Exit For stops at the first match, so if
                    ' two entries share a UserHeader only the first becomes visible.
                    If tpColHeadersList(i).UserHeader = CLstColumns.CheckedItems(x) Then
                        tpColHeadersList(i).AllVisible = True
                        Exit For
                    End If
                Next i
            Next x
            ' Only the All branch makes this call; the profile branch just updates ProVisible.
            TPRegistryMod.TPSetViewColumnAll()
        Else
            For i = 0 To tpColHeadersList.GetUpperBound(0)
                If tpColHeadersList(i).CodeHeader = "ColStatus" Then
                    tpColHeadersList(i).ProVisible = True
                Else
                    tpColHeadersList(i).ProVisible = False
                End If
            Next i
            For z = 0 To CLstColumns.CheckedItems.Count - 1
                For u = 0 To tpColHeadersList.GetUpperBound(0)
                    If tpColHeadersList(u).UserHeader = CLstColumns.CheckedItems(z) Then
                        tpColHeadersList(u).ProVisible = True
                        Exit For
                    End If
                Next u
            Next z

        End If
        Me.Close()
    End Sub

End Class
