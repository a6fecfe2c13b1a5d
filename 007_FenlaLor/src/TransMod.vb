''' <summary>
''' The program-wide state FrmMain and the dialogs share: the system record read from tblSystem,
''' the signed-in user's access, the column views and the iButton just read.
''' </summary>
Module TransMod

    Public Structure tpSystem
        Dim SN As String
        Dim FirstName As String
        Dim LastName As String
        Dim Company As String
        Dim Address1 As String
        Dim Address2 As String
        Dim City As String
        Dim State As String
        Dim PostalCode As String
        Dim Country As String
        Dim Phone As String
        Dim Email As String
        Dim RegDate As DateTime
        Dim Eval As Boolean
        Dim UserIDLength As Integer
        Dim Retail As Boolean
        Dim Std As Boolean
        Dim Pro As Boolean
        Dim Ent As Boolean
        Dim AMPM As Boolean
        Dim InBuffer As Integer
        Dim OutBuffer As Integer
        Dim Australian As Boolean
        Dim CloudConnection As Boolean
        Dim EditEnabled As Boolean
        Dim Remote As Boolean
    End Structure

    Public tpSysInfo As tpSystem

    ''' <summary>
    ''' 3005 Retail, 3010 Professional, 3020 Enterprise; 0 leaves the edition to the serial number.
    ''' </summary>
    Public tpVersionTest As Integer
    Public tpDatabaseVersion As Double
    Public tpRev4_1Database As String

    Public tpRecalcChange_F As Boolean
    Public tpRefreshDisplay_F As Boolean

    ''' <summary>
    ''' "All" shows every transaction the user may see, "Profile" those of the selected profile.
    ''' </summary>
    Public TPViewAllProfile As String = "All"

    ''' <summary>
    ''' Profile indexes to recalculate after a setup change, ended by -1.
    ''' </summary>
    Public ProfileList() As Double = {-1}

    ''' <summary>
    ''' The signed-in user's access: "Full", or "Company", "Department", "Location" or "Shift"
    ''' limited to the indexes in tpListAccess.
    ''' </summary>
    Public tpAccessType As String = "Full"
    Public Structure tpAccess_Rec
        Dim IdxOfAccess As Double
    End Structure
    Public tpListAccess() As tpAccess_Rec = {}

    Public Structure tpColHeaders
        Dim CodeHeader As String
        Dim UserHeader As String
        Dim AllVisible As Boolean
        Dim ProVisible As Boolean
    End Structure
    Public tpColHeadersList() As tpColHeaders

    ''' <summary>
    ''' Station names offered when a transaction is inserted.
    ''' </summary>
    Public TPStationList() As String = {}

    Public iBNumber As String
    Public iBColor As String

    ''' <summary>
    ''' Clears the file the Tap Manager leaves the last tapped iButton in, so an old tap is not
    ''' read again.
    ''' </summary>
    Public Sub tpDeleteiBfile()
        Try
            If System.IO.File.Exists(TPDataPath.Root & "Tap\iB.tmp") Then
                System.IO.File.Delete(TPDataPath.Root & "Tap\iB.tmp")
            End If
        Catch
        End Try
    End Sub

    Public Enum TPESTATIONS
        None = 0
        Vetro
        Extreme
        Both
    End Enum

    Public Enum TPSYNCEDRECORD
        No = 0
        Yes
    End Enum

    Public Enum TPTransTypeValue
        None = 0
        Keypad
        iButton
        PC
        Inserted
        Modified
        AutoLunch
        ManualLunch
        Vacation
        VacationX
        Sick
        SickX
        HolidayAuto
        HolidayManual
        CompTimeAuto
        CompTimeManual
        Unexecused
        Other
        None1
        None2
        Note
        PayAddSub
        RegularTime
        BonusPenaltyTime
        BonusPenaltyPay
        Fingerprint
        CellPhone
        Extreme
        PTO
        JuryDuty
        Bereavement
    End Enum

End Module
