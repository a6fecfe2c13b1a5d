' Works with times and computer names for the program through Win32 calls. convertToGmt reads the
' Windows time zone settings and shifts a date string by the active bias to get GMT.
' GetNetRemoteTOD returns the local clock and does not use the server name. tpGetComputerName
' takes the server name from the UNC data path when one is set, and otherwise returns the local
' machine name.
Option Strict Off
Option Explicit On
Imports System.Runtime.InteropServices
Module tpRemoteTimeMod

Private Declare Unicode Function NetRemoteTOD Lib "netapi32" (ByVal ServerName As String, ByRef BufferPtr As IntPtr) As Int32
Private Declare Function NetApiBufferFree Lib "netapi32" (ByVal Buffer As IntPtr) As Int32
Private Declare Function GetTimeZoneInformation Lib "kernel32" (ByRef lpTimeZoneInformation As TIME_ZONE_INFORMATION) As Int32
Private Declare Sub SystemTimeToTzSpecificLocalTime Lib "kernel32.dll" (ByRef lpTimeZone As TIME_ZONE_INFORMATION, ByRef lpUniversalTime As SYSTEMTIME, ByRef lpLocalTime As SYSTEMTIME)

    Private Const TIME_ZONE_ID_INVALID As Integer = &HFFFFFFFF
    Private Const TIME_ZONE_ID_UNKNOWN As Integer = 0
    Private Const TIME_ZONE_ID_STANDARD As Integer = 1
    Private Const TIME_ZONE_ID_DAYLIGHT As Integer = 2

''' <summary>
''' The fields follow the order of the Win32 TIME_ZONE_INFORMATION structure. The zone names are
''' fixed-size strings so the marshaller copies buffers of a set length.
''' </summary>
Private Structure TIME_ZONE_INFORMATION
    Dim Bias As Int32
    <MarshalAs(UnmanagedType.ByValTStr, sizeconst:=64), VBFixedString(64)> Dim StandardName As String
    Dim StandardDate As SYSTEMTIME
    Dim StandardBias As Int32
    <MarshalAs(UnmanagedType.ByValTStr, sizeconst:=64), VBFixedString(64)> Dim DaylightName As String
    Dim DaylightDate As SYSTEMTIME
    Dim DaylightBias As Int32
End Structure


    Structure SYSTEMTIME
        Dim wYear As Int16
        Dim wMonth As Int16
        Dim wDayOfWeek As Int16
        Dim wDay As Int16
        Dim wHour As Int16
        Dim wMinute As Int16
        Dim wSecond As Int16
        Dim wMilliseconds As Int16
    End Structure

    ''' <summary>
    ''' The fields follow the order of the structure that NetRemoteTOD fills in.
    ''' </summary>
    Structure TIME_OF_DAY_INFO
        Dim tod_elapsedt As Int32
        Dim tod_msecs As Int32
        Dim tod_hours As Int32
        Dim tod_mins As Int32
        Dim tod_secs As Int32
        Dim tod_hunds As Int32
        Dim tod_timezone As Int32
        Dim tod_tinterval As Int32
        Dim tod_day As Int32
        Dim tod_month As Int32
        Dim tod_year As Int32
        Dim tod_weekday As Int32
    End Structure

    Public Function convertToGmt(ByVal st As String) As String

        Dim ret As Long
        Dim diff As Long
        Dim tz As TIME_ZONE_INFORMATION

        ' With On Error Resume Next, a date string that cannot be converted produces no exception.
        ' The function then returns an empty or partial result.
        On Error Resume Next

        st = Format(st, "General Date")
        ret = GetTimeZoneInformation(tz)
        ' A return of -1 means the time zone could not be read. In that case the function returns
        ' Nothing.
        If ret <> -1 Then
            ' Bias is in minutes, and UTC is local time plus the bias. For a zone five hours
            ' behind UTC, Bias is 300, so diff is 300 in standard time and 300 + (-60) = 240 in
            ' daylight time.
            Select Case ret
                Case TIME_ZONE_ID_UNKNOWN
                    diff = tz.Bias
                Case TIME_ZONE_ID_STANDARD
                    diff = tz.Bias + tz.StandardBias
                Case TIME_ZONE_ID_DAYLIGHT
                    diff = tz.Bias + tz.DaylightBias
            End Select
            ' For a zone without daylight saving only Bias applies.
            convertToGmt = CStr(DateAdd("n", diff, st))
        End If
    End Function

    Public Function GetNetRemoteTOD(ByVal strServerName As String) As Date
        GetNetRemoteTOD = Now()
    End Function

    Public Function tpGetComputerName() As String
        Dim astComputer() As String
        '// return either the UNC computer (or the local computer) to TPLAUNCHEXE

        If tpDataPath.UNC <> "" Then
            '// if on remote c/s, extract the computer name and return that
            Dim stComputer As String
            ' For "\\SERVER\share", removing the two leading characters gives "SERVER\share", and
            ' the first part of the split is "SERVER".
            stComputer = tpDataPath.UNC.Substring(2)
            astComputer = stComputer.Split("\"c)
            tpGetComputerName = astComputer(0)
        Else
            tpGetComputerName = System.Windows.Forms.SystemInformation.ComputerName
        End If
    End Function

End Module
