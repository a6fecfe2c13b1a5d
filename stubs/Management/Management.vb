' Stand-in for System.Management (WMI) as 001_RaldeRel's WizFour calls it. Mono's System.Management
' throws NotImplementedException on Linux (its watcher's finalizer even ends the process), so these
' classes are compiled as source into the part instead (a type in source wins over the assembly's).
' There are no disk drives here: a removable drive is the folder named by the environment variable
' EXTREME_USB_DRIVE (see DriveFolders in stubs/Scripting). The watcher polls that folder every
' WITHIN seconds and reports its appearance or removal as the arrival or removal of a USB disk drive;
' the ASSOCIATORS queries lead from that disk to its partition and to the folder as its logical disk.
Imports System.Collections.Generic
Imports System.Text.RegularExpressions

Namespace Global.System.Management

    Friend Class ManagementPath
        Public Property ClassName As String
    End Class

    Friend Class ManagementBaseObject
        Implements IDisposable

        Protected ReadOnly Properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Public Property ClassPath As New ManagementPath

        Friend Sub New(ByVal className As String)
            ClassPath.ClassName = className
        End Sub

        Default Public Property Item(ByVal propertyName As String) As Object
            Get
                Dim value As Object = Nothing
                If Properties.TryGetValue(propertyName, value) Then Return value
                Throw New ManagementException("Not found")
            End Get
            Set(ByVal value As Object)
                Properties(propertyName) = value
            End Set
        End Property

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Friend Class ManagementObject
        Inherits ManagementBaseObject
        Friend Sub New(ByVal className As String)
            MyBase.New(className)
        End Sub
    End Class

    Friend Class ManagementException
        Inherits Exception
        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    Friend Class ObjectQuery
        Public Property QueryString As String
        Public Sub New(ByVal query As String)
            QueryString = query
        End Sub
    End Class

    Friend Class EventQuery
        Inherits ObjectQuery
        Public Sub New(ByVal query As String)
            MyBase.New(query)
        End Sub
    End Class

    Friend Class ManagementObjectCollection
        Inherits List(Of ManagementObject)
    End Class

    ''' <summary>The one removable disk of the stand-in: the folder named by EXTREME_USB_DRIVE.</summary>
    Friend Module UsbDiskFolder
        Friend Const DiskName As String = "\\.\PHYSICALDRIVE1"
        Friend Const PartitionId As String = "Disk #1, Partition #0"

        Friend Function Disk() As ManagementBaseObject
            Dim d As New ManagementBaseObject("Win32_DiskDrive")
            d("Name") = DiskName
            d("DeviceID") = DiskName
            d("InterfaceType") = "USB"
            d("Caption") = "USB Flash Disk " & FolderName()
            Return d
        End Function

        ''' <summary>The folder without its closing separator, as a drive name is given ("E:").</summary>
        Friend Function FolderName() As String
            Dim f As String = Environment.GetEnvironmentVariable("EXTREME_USB_DRIVE")
            If String.IsNullOrEmpty(f) Then Return ""
            If f.Length > 1 Then f = f.TrimEnd("/"c, "\"c)
            Return f
        End Function

        Friend Function Present() As Boolean
            Dim f As String = FolderName()
            Return f <> "" AndAlso IO.Directory.Exists(f)
        End Function
    End Module

    Friend Class ManagementObjectSearcher
        Private ReadOnly query As ObjectQuery

        Public Sub New(ByVal query As ObjectQuery)
            Me.query = query
        End Sub

        Public Sub New(ByVal queryString As String)
            Me.New(New ObjectQuery(queryString))
        End Sub

        ''' <summary>
        ''' Only ASSOCIATORS OF queries on a Win32_DiskDrive or Win32_DiskPartition DeviceID give
        ''' results, and only while the folder exists; any other WQL returns an empty collection,
        ''' where WMI would evaluate it.
        ''' </summary>
        Public Function [Get]() As ManagementObjectCollection
            Dim result As New ManagementObjectCollection
            Dim m As Match = Regex.Match(query.QueryString, "ASSOCIATORS\s+OF\s*\{\s*(\w+)\.DeviceID\s*=\s*""(.*)""\s*\}", RegexOptions.IgnoreCase)
            If Not m.Success Then Return result
            Dim id As String = m.Groups(2).Value.Replace("\\", "\")
            If Not UsbDiskFolder.Present() Then Return result
            Select Case m.Groups(1).Value.ToLowerInvariant()
                Case "win32_diskdrive"
                    If id = UsbDiskFolder.DiskName Then
                        Dim partition As New ManagementObject("Win32_DiskPartition")
                        partition("DeviceID") = UsbDiskFolder.PartitionId
                        result.Add(partition)
                    End If
                Case "win32_diskpartition"
                    If id = UsbDiskFolder.PartitionId Then
                        Dim logical As New ManagementObject("Win32_LogicalDisk")
                        logical("Name") = UsbDiskFolder.FolderName()
                        logical("DeviceID") = UsbDiskFolder.FolderName()
                        result.Add(logical)
                    End If
            End Select
            Return result
        End Function
    End Class

    Friend Class EventArrivedEventArgs
        Inherits EventArgs
        Public ReadOnly Property NewEvent As ManagementBaseObject
        Friend Sub New(ByVal newEvent As ManagementBaseObject)
            Me.NewEvent = newEvent
        End Sub
    End Class

    Friend Delegate Sub EventArrivedEventHandler(ByVal sender As Object, ByVal e As EventArrivedEventArgs)

    Friend Class ManagementEventWatcher
        Implements IDisposable

        Public Event EventArrived As EventArrivedEventHandler
        Private ReadOnly query As EventQuery
        Private timer As Threading.Timer
        Private wasPresent As Boolean

        Public Sub New(ByVal query As String)
            Me.query = New EventQuery(query)
        End Sub

        Public Sub New(ByVal query As EventQuery)
            Me.query = query
        End Sub

        Public Sub Start()
            Dim seconds As Double = 10
            ' Only the WITHIN interval is read from the query, with 10 seconds when it is absent;
            ' its class and WHERE clause are ignored, unlike WMI, which filters events by them.
            Dim m As Match = Regex.Match(query.QueryString, "WITHIN\s+([0-9.]+)", RegexOptions.IgnoreCase)
            If m.Success Then seconds = Double.Parse(m.Groups(1).Value, Globalization.CultureInfo.InvariantCulture)
            wasPresent = UsbDiskFolder.Present()
            timer = New Threading.Timer(AddressOf Poll, Nothing, CInt(seconds * 1000), CInt(seconds * 1000))
        End Sub

        Public Sub [Stop]()
            If timer IsNot Nothing Then timer.Dispose()
            timer = Nothing
        End Sub

        ''' <summary>
        ''' An event is raised only when the folder's presence changes, and it always carries the
        ''' single USB disk as TargetInstance.
        ''' </summary>
        Private Sub Poll(ByVal state As Object)
            Dim present As Boolean = UsbDiskFolder.Present()
            If present = wasPresent Then Return
            wasPresent = present
            Dim ev As New ManagementBaseObject(If(present, "__InstanceCreationEvent", "__InstanceDeletionEvent"))
            ev("TargetInstance") = UsbDiskFolder.Disk()
            RaiseEvent EventArrived(Me, New EventArrivedEventArgs(ev))
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            [Stop]()
        End Sub
    End Class

End Namespace
