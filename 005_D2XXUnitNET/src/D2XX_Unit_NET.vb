Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' FTDI D2XX driver (FTD2XX.DLL) and the kernel32 event calls the USB receive thread waits on.
''' The string forms are the usual aliases of FT_ListDevices, FT_OpenEx, FT_Read and FT_Write.
''' </summary>
Module D2XX_Unit_NET

    Public FT_Status As Integer
    Public FT_Handle As Integer
    Public FT_Description As String
    Public EventMask As Integer

    ' Return codes
    Public Const FT_OK As Integer = 0
    Public Const FT_INVALID_HANDLE As Integer = 1
    Public Const FT_DEVICE_NOT_FOUND As Integer = 2
    Public Const FT_DEVICE_NOT_OPENED As Integer = 3
    Public Const FT_IO_ERROR As Integer = 4

    ' FT_ListDevices / FT_OpenEx flags
    Public Const FT_LIST_NUMBER_ONLY As Integer = &H80000000
    Public Const FT_LIST_BY_INDEX As Integer = &H40000000
    Public Const FT_OPEN_BY_SERIAL_NUMBER As Integer = 1
    Public Const FT_OPEN_BY_DESCRIPTION As Integer = 2

    ' Baud rates
    Public Const FT_BAUD_9600 As Integer = 9600
    Public Const FT_BAUD_19200 As Integer = 19200

    ' Word lengths, stop bits, parity
    Public Const FT_DATA_BITS_7 As Byte = 7
    Public Const FT_DATA_BITS_8 As Byte = 8
    Public Const FT_STOP_BITS_1 As Byte = 0
    Public Const FT_STOP_BITS_2 As Byte = 2
    Public Const FT_PARITY_NONE As Byte = 0
    Public Const FT_PARITY_ODD As Byte = 1
    Public Const FT_PARITY_EVEN As Byte = 2

    ' Flow control
    Public Const FT_FLOW_NONE As Short = &H0
    Public Const FT_FLOW_RTS_CTS As Short = &H100

    ' Event notification
    Public Const FT_EVENT_RXCHAR As Integer = 1
    Public Const FT_EVENT_MODEM_STATUS As Integer = 2

    ' WaitForSingleObject results
    Public Const WAIT_OBJECT_0 As Integer = 0
    Public Const WAIT_ABANDONED As Integer = &H80
    Public Const WAIT_TIMEOUT As Integer = &H102
    Public Const WAIT_FAILED As Integer = &HFFFFFFFF
    Public Const INFINITE As Integer = &HFFFFFFFF

    Public Declare Function FT_GetNumberOfDevices Lib "FTD2XX.DLL" Alias "FT_ListDevices" (ByRef arg1 As Integer, ByVal arg2 As String, ByVal dwFlags As Integer) As Integer
    Public Declare Function FT_GetDeviceString Lib "FTD2XX.DLL" Alias "FT_ListDevices" (ByVal arg1 As Integer, ByVal arg2 As String, ByVal dwFlags As Integer) As Integer
    Public Declare Function FT_OpenByDescription Lib "FTD2XX.DLL" Alias "FT_OpenEx" (ByVal arg1 As String, ByVal arg2 As Integer, ByRef lngHandle As Integer) As Integer
    Public Declare Function FT_Close Lib "FTD2XX.DLL" (ByVal lngHandle As Integer) As Integer
    Public Declare Function FT_SetBaudRate Lib "FTD2XX.DLL" (ByVal lngHandle As Integer, ByVal lngBaudRate As Integer) As Integer
    Public Declare Function FT_SetDataCharacteristics Lib "FTD2XX.DLL" (ByVal lngHandle As Integer, ByVal byWordLength As Byte, ByVal byStopBits As Byte, ByVal byParity As Byte) As Integer
    Public Declare Function FT_SetFlowControl Lib "FTD2XX.DLL" (ByVal lngHandle As Integer, ByVal intFlowControl As Short, ByVal byXonChar As Byte, ByVal byXoffChar As Byte) As Integer
    Public Declare Function FT_SetResetPipeRetryCount Lib "FTD2XX.DLL" (ByVal lngHandle As Integer, ByVal lngCount As Integer) As Integer
    Public Declare Function FT_GetQueueStatus Lib "FTD2XX.DLL" (ByVal lngHandle As Integer, ByRef lngRxBytes As Integer) As Integer
    Public Declare Function FT_Read_String Lib "FTD2XX.DLL" Alias "FT_Read" (ByVal lngHandle As Integer, ByVal lpvBuffer As String, ByVal lngBufferSize As Integer, ByRef lngBytesReturned As Integer) As Integer
    ' The frame is only read by the driver and carries NUL bytes, which Mono's ANSI string marshalling
    ' stops at, so it goes out as its characters (one per byte, as Chr builds it) and is not copied back.
    Public Declare Function FT_Write_String Lib "FTD2XX.DLL" Alias "FT_Write" (ByVal lngHandle As Integer, <MarshalAs(UnmanagedType.LPWStr)> ByVal lpvBuffer As String, ByVal lngBufferSize As Integer, ByRef lngBytesWritten As Integer) As Integer
    Public Declare Function FT_SetEventNotification Lib "FTD2XX.DLL" (ByVal lngHandle As Integer, ByVal dwEventMask As Integer, ByVal hEvent As Integer) As Integer

    Public Declare Function CreateEvent Lib "kernel32" Alias "CreateEventA" (ByVal lpEventAttributes As Integer, ByVal bManualReset As Boolean, ByVal bInitialState As Boolean, ByVal lpName As String) As Integer
    Public Declare Function WaitForSingleObject Lib "kernel32" (ByVal hHandle As Integer, ByVal dwMilliseconds As Integer) As Integer
    Public Declare Sub Sleep Lib "kernel32" (ByVal dwMilliseconds As Integer)

End Module
