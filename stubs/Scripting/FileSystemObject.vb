' Stand-in for the COM class Scripting.FileSystemObject (scrrun.dll), whose drive calls
' (GetDriveName, GetDrive, Drive.DriveType) 001_RaldeRel makes late-bound through
' CreateObject("scripting.filesystemobject"); under Mono CreateObject makes the class whose ProgId fits.
' There are no drive letters here: the folder named by the environment variable EXTREME_USB_DRIVE
' plays the removable drive, and DriveFolders.GetLogicalDrives lists it beside Mono's own drives.
Imports System.Runtime.InteropServices

Namespace Scripting

    <ComVisible(True), ProgId("Scripting.FileSystemObject")>
    Public Class FileSystemObject

        ''' <summary>The drive part of a path: the drive folder when the path lies in it, else the root.</summary>
        Public Function GetDriveName(ByVal path As String) As String
            Dim usb As String = DriveFolders.UsbDriveFolder()
            If usb <> "" AndAlso DriveFolders.SamePathStart(path, usb) Then Return usb
            Return IO.Path.GetPathRoot(path)
        End Function

        Public Function GetDrive(ByVal driveSpec As String) As Drive
            Return New Drive(driveSpec)
        End Function
    End Class

    <ComVisible(True)>
    Public Class Drive
        Private ReadOnly spec As String

        Friend Sub New(ByVal driveSpec As String)
            spec = driveSpec
        End Sub

        ''' <summary>FileSystemObject's DriveTypeConst: 1 Removable, 2 Fixed.</summary>
        Public ReadOnly Property DriveType As Integer
            Get
                Dim usb As String = DriveFolders.UsbDriveFolder()
                If usb <> "" AndAlso DriveFolders.SamePathStart(spec, usb) AndAlso IO.Directory.Exists(usb) Then Return 1
                Return 2
            End Get
        End Property
    End Class

End Namespace

''' <summary>
''' Directory.GetLogicalDrives plus the folder that plays the removable drive (EXTREME_USB_DRIVE),
''' ending with a separator as a drive root does ("E:\"), while that folder exists.
''' </summary>
Friend Module DriveFolders

    Public Function UsbDriveFolder() As String
        Dim f As String = Environment.GetEnvironmentVariable("EXTREME_USB_DRIVE")
        If String.IsNullOrEmpty(f) Then Return ""
        f = f.Replace("\", "/")
        If Not f.EndsWith("/") Then f &= "/"
        Return f
    End Function

    Friend Function SamePathStart(ByVal path As String, ByVal folder As String) As Boolean
        If path Is Nothing Then Return False
        path = path.Replace("\", "/")
        If Not path.EndsWith("/") Then path &= "/"
        Return path.StartsWith(folder)
    End Function

    Public Function GetLogicalDrives() As String()
        Dim drives As New List(Of String)(IO.Directory.GetLogicalDrives())
        Dim usb As String = UsbDriveFolder()
        If usb <> "" AndAlso IO.Directory.Exists(usb) AndAlso Not drives.Contains(usb) Then drives.Add(usb)
        Return drives.ToArray()
    End Function

End Module
