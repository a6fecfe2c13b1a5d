''' <summary>
''' System settings read from tblSystem at start-up, and the helpers the forms call as
''' TPUtilityMod.
''' </summary>
Module TPUtilityMod

    Public TPTimeBeforeAutoLunch As Integer
    Public TPAllowMultiAutoLunch As Boolean
    Public TPEnableFixedPayRateAmount As Boolean

    ''' <summary>
    ''' The station name given to transactions entered on this PC.
    ''' </summary>
    Public TPDefaultSystemStation As String = "System"

    Enum TP_TotalValues
        Dash = -1000000
        RedX = -1000001
    End Enum

    ''' <summary>
    ''' Stored in the Status column of tblTransactions.
    ''' </summary>
    Enum TPStatus
        ClockOut = 0
        ClockIn = 1
        PlusTime = 2
        MinusTime = 3
        PlusPay = 4
        MinusPay = 5
        OnSite = 6
        OffSite = 7
        BreakIN = 8
        BreakOUT = 9
        IgnoreIn = 10
        IgnoreOUT = 11
    End Enum

    ''' <summary>
    ''' The program folder, as TPGetAppPath found it.
    ''' </summary>
    Public ReadOnly Property tpAppPath() As renlaTia.ModRestore.TPAppPath_Rec
        Get
            Return renlaTia.ModRestore.tpAppPath
        End Get
    End Property

    ''' <summary>
    ''' A new record key: the time to the millisecond, plus a counter so two keys made in the same
    ''' millisecond differ.
    ''' </summary>
    Public Function TPGENPRIMARYKEY() As Int64
        Static iCount As Int32 = 0
        iCount += 1
        Return Val(Format(Now, "yyMMddHHmmss") & Now.Millisecond.ToString.PadLeft(3, "0"c)) + iCount
    End Function

    ''' <summary>
    ''' A Jet connection string for the database file newdatapath (the old string is not used).
    ''' </summary>
    Public Function TPChangeDatabaseDataSource(ByVal constring As String, ByVal newdatapath As String) As String
        Dim newConstring As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
           newdatapath & ";Persist Security Info=True;Jet OLEDB:Database Password=DATABASE_PASSWORD_PLACEHOLDER"
        Return newConstring
    End Function

    ''' <summary>
    ''' The records of a DWP file written by tpWriteSecureFile, the location password first.
    ''' </summary>
    Public Function tpReadSecureFile(ByVal fileName As String) As String()
        Return System.IO.File.ReadAllLines(fileName)
    End Function

    Public Function TPRound(ByVal timeValue As DateTime, ByVal InOut As String, ByVal RndType As Integer, ByVal rndMin As Integer) As DateTime
        Return D2XXUnit_NET.tpCommonMod.TPRound(timeValue, InOut, RndType, rndMin)
    End Function

    ''' <summary>
    ''' Adds to cbox the names of the companies, locations, departments or shifts (tableName) it
    ''' does not list yet; deleted ones are left out.
    ''' </summary>
    Public Sub TPFillComboBox(ByVal cbox As System.Windows.Forms.ComboBox, ByVal tableName As String)
        Dim ds As New DSSetup
        Dim table As DataTable
        Select Case tableName
            Case "Company"
                Dim ta As New DSSetupTableAdapters.tblCompanyTableAdapter
                ta.FillAndSort(ds.tblCompany)
                table = ds.tblCompany
            Case "Location"
                Dim ta As New DSSetupTableAdapters.tblLocationTableAdapter
                ta.FillAndSort(ds.tblLocation)
                table = ds.tblLocation
            Case "Department"
                Dim ta As New DSSetupTableAdapters.tblDepartmentTableAdapter
                ta.FillAndSort(ds.tblDepartment)
                table = ds.tblDepartment
            Case "Shift"
                Dim ta As New DSSetupTableAdapters.tblShiftTableAdapter
                ta.FillAndSort(ds.tblShift)
                table = ds.tblShift
            Case Else
                Exit Sub
        End Select

        For Each row As DataRow In table.Rows
            If IsDBNull(row("Deleted")) OrElse Not CBool(row("Deleted")) Then
                If Not cbox.Items.Contains(row("Name" & tableName)) Then cbox.Items.Add(row("Name" & tableName))
            End If
        Next
    End Sub

End Module
