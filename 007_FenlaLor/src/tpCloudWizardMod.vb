' Finds the folder a cloud sync service uses, stores its path in the current user's registry, and
' fills the module-wide tpCloudPath record with per-product folders. CloudWizard is the entry
' point. It first asks GetCloudPath for a saved root. If none is saved, it tries Finddropboxfolder
' and then FindSkyDriveFolder, searches the found folder with LocateZalvaRexCloudFile for an
' existing marker file, and shows dialogs so the user can confirm or pick a location.
' GetProductCloudPaths needs tpCloudPath.Root set beforehand and derives every other field from
' it. tpSetZalvaRexCloudPath writes the same registry value that GetCloudPath reads.
Option Strict Off
Option Explicit On

Imports Microsoft.Win32

Module tpCloudWizardMod

    ''' <summary>
    ''' Only Root is read from storage; every other field is derived from Root by
    ''' GetProductCloudPaths, so they go stale if Root changes without that call.
    ''' </summary>
    Structure TPCloudPath_Rec
        Dim Root As String
        Dim iPhonePath As String
        Dim aPhonePath As String
        Dim TapPath As String
        Dim ExtremePath As String
        Dim PCPath As String
        Dim VetroPath As String
    End Structure

    ''' <summary>
    ''' Shared by the whole program; GetCloudPath overwrites Root on each call, so the record
    ''' reflects the most recent registry read or dialog.
    ''' </summary>
    Public tpCloudPath As New TPCloudPath_Rec


    ''' <summary>
    ''' Returns True when a path is already saved or a setup route finishes, and False only when a
    ''' local user declines the first dialog. Cancel choices stop the program with End instead of
    ''' returning. Any dialog result not tested below falls through to the True set at the start.
    ''' </summary>
    Function CloudWizard() As Boolean
        Dim cloudType As String

        ' Stays No unless one of the two branches below sets it to Yes.
        Dim Res As Integer = MsgBoxResult.No

        CloudWizard = True
        If GetCloudPath() = "" Then
            ' Remote sessions skip the question dialog and carry on as if the user had agreed.
            If Not tpSysInfo.Remote Then
                Dim DiaCloud As New DiaCloudQuestions
                DiaCloud.ShowDialog()
                If DiaCloud.DialogResult = System.Windows.Forms.DialogResult.Yes Then
                    Res = MsgBoxResult.Yes
                Else
                    ' The user has declined the use the Cloud Management Features 
                    Return False
                End If
            Else
                Res = MsgBoxResult.Yes
            End If

            If Res = MsgBoxResult.Yes Then
                ' Look for a Cloud
                Dim CloudPath As String = ""
                Dim dropbox As Boolean = False
                cloudType = ""
                ' Dropbox is tried first, and SkyDrive is consulted only when no Dropbox host file
                ' could be read, so with both installed Dropbox wins. The flag is set for either
                ' service.
                If Finddropboxfolder(CloudPath) Then
                    dropbox = True
                    cloudType = "Dropbox"
                ElseIf FindSkyDriveFolder(CloudPath) Then
                    dropbox = True
                    cloudType = "SkyDrive"
                End If
                If dropbox Then
                    ' A Dropbox is found on the system.
                    Dim tpCloudRoot As String = ""
                    ' If ZalvaRex.Cloud has been deleted from originally created Cloud, 
                    tpCloudRoot = LocateZalvaRexCloudFile(CloudPath)
                    ' A ZalvaRex.Cloud file already inside the service folder means a cloud folder
                    ' was set up before.
                    If tpCloudRoot <> "" Then
                        ' OK accepts the found folder, Retry lets the user browse starting from
                        ' it, and Cancel ends the program.
                        Dim DiaCloudDetected = New DiaCloudDetected(tpCloudRoot)
                        DiaCloudDetected.ShowDialog()
                        If DiaCloudDetected.DialogResult = System.Windows.Forms.DialogResult.OK Then
                            GetProductCloudPaths()
                            Return True
                        ElseIf DiaCloudDetected.DialogResult = System.Windows.Forms.DialogResult.Retry Then
                            Dim DiaCloudPathLocate = New DiaCloudPathLocate(tpCloudRoot)
                            DiaCloudPathLocate.ShowDialog()
                            If DiaCloudPathLocate.DialogResult = System.Windows.Forms.DialogResult.Cancel Then
                                End
                            End If
                            Return True
                        ElseIf DiaCloudDetected.DialogResult = System.Windows.Forms.DialogResult.Cancel Then
                            End
                        End If
                    Else
                        ' With no marker file, remote sessions go straight to DiaCloudLocate,
                        ' while local users first see which service was detected.
                        If tpSysInfo.Remote Then
                            Dim DiaCloudLocate = New DiaCloudLocate(CloudPath)
                            DiaCloudLocate.ShowDialog()
                            If DiaCloudLocate.DialogResult = System.Windows.Forms.DialogResult.OK Then
                                GetProductCloudPaths()
                                Return True
                            Else
                                End
                            End If
                        Else
                            Dim DiaCloudServiceDetected As New DiaCloudServiceDetected(CloudPath, cloudType)
                            DiaCloudServiceDetected.ShowDialog()
                            If DiaCloudServiceDetected.DialogResult = System.Windows.Forms.DialogResult.OK Then
                                GetProductCloudPaths()
                                Return True
                            Else
                                End
                            End If

                        End If
                    End If
                Else
                    ' No service folder was detected, so CloudPath is still empty here and the
                    ' remote branch passes "" to DiaCloudLocate.
                    Dim DiaCloudBranchMade As New DiaCloudBranch
                    DiaCloudBranchMade.ShowDialog()
                    If DiaCloudBranchMade.DialogResult = System.Windows.Forms.DialogResult.OK Then
                        If tpSysInfo.Remote Then
                            Dim DiaCloudLocate = New DiaCloudLocate(CloudPath)
                            DiaCloudLocate.ShowDialog()
                            If DiaCloudLocate.DialogResult = System.Windows.Forms.DialogResult.OK Then
                                GetProductCloudPaths()
                                Return True
                            Else
                                End
                            End If
                        Else
                            ' Local users browse from the C: drive root; this route returns True
                            ' without calling GetProductCloudPaths itself.
                            Dim DiaCloudPathLocate = New DiaCloudPathLocate("C:\")
                            DiaCloudPathLocate.ShowDialog()
                            If DiaCloudPathLocate.DialogResult = System.Windows.Forms.DialogResult.Cancel Then
                                End
                            End If
                            Return True
                        End If

                    ElseIf DiaCloudBranchMade.DialogResult = System.Windows.Forms.DialogResult.Retry Then
                        ' Nothing runs after this dialog closes, so the function returns the
                        ' initial True whatever the dialog returned.
                        Dim DiaCloudService = New DiaCloudService
                        DiaCloudService.ShowDialog()
                    ElseIf DiaCloudBranchMade.DialogResult = System.Windows.Forms.DialogResult.Cancel Then
                        End
                    End If
                End If
            End If
        End If

    End Function

    ''' <summary>
    ''' Returns False for an empty root or when the root folder cannot be created, and in both cases
    ''' leaves the product fields untouched. Only the root is created here. The Tap, Extreme, PC and
    ''' Vetro entries are just the root joined with a fixed subfolder name and are not created.
    ''' </summary>
    Public Function GetProductCloudPaths() As Boolean

        GetProductCloudPaths = False
        Dim CloudRoot As String = tpCloudPath.Root
        If CloudRoot = "" Then Return False

        If Not IO.Directory.Exists(CloudRoot) Then
            Try
                IO.Directory.CreateDirectory(CloudRoot)
            Catch
                Return False
            End Try
        End If

        ' The phone paths move under a Dropbox Apps folder when the root lies inside a Dropbox
        ' tree; otherwise both equal the root itself.
        tpCloudPath.iPhonePath = GetiPhonePath(CloudRoot)
        tpCloudPath.aPhonePath = GetaPhonePath(CloudRoot)
        tpCloudPath.TapPath = IO.Path.Combine(CloudRoot, "ZalvaRex_Tap")
        tpCloudPath.ExtremePath = IO.Path.Combine(CloudRoot, "ZalvaRex_Extreme")
        tpCloudPath.PCPath = IO.Path.Combine(CloudRoot, "ZalvaRex_PC")
        tpCloudPath.VetroPath = IO.Path.Combine(CloudRoot, "ZalvaRex_Vetro")
        Return True
    End Function
    ''' <summary>
    ''' Returns P unchanged when P lacks the text "Dropbox" (the check is case-sensitive) or has no
    ''' ancestor folder named exactly Dropbox. For example, "C:\MyDropbox\x" passes Contains, walks
    ''' up to the drive root and returns P.
    ''' </summary>
    Public Function GetiPhonePath(ByVal P As String) As String

        GetiPhonePath = P
        Dim CloudRoot As String = P
        If P.Contains("Dropbox") Then
            ' GetDirectoryName returns Nothing at a drive root, and VB compares Nothing equal to
            ' "", so the walk stops there. Example: "C:\Data\Dropbox\Work\TA" climbs to
            ' "C:\Data\Dropbox" and yields "C:\Data\Dropbox\Apps\ZalvaRex_iOS".
            While CloudRoot <> "" AndAlso System.IO.Path.GetFileName(CloudRoot) <> "Dropbox"
                CloudRoot = System.IO.Path.GetDirectoryName(CloudRoot)
            End While
            ' Reached only when the walk ran past the drive root without meeting a folder named
            ' Dropbox.
            If CloudRoot = "" Then Return P
            CloudRoot = IO.Path.Combine(CloudRoot, "Apps")
            If Not IO.Directory.Exists(CloudRoot) Then
                IO.Directory.CreateDirectory(CloudRoot)
            End If
            CloudRoot = IO.Path.Combine(CloudRoot, "ZalvaRex_iOS")
            If Not IO.Directory.Exists(CloudRoot) Then
                IO.Directory.CreateDirectory(CloudRoot)
            End If
            Return CloudRoot
        End If
    End Function

    ''' <summary>
    ''' Has the same fallbacks as GetiPhonePath; the shared Apps folder is created by whichever call
    ''' runs first, and the Exists check skips it in the other.
    ''' </summary>
    Public Function GetaPhonePath(ByVal P As String) As String

        GetaPhonePath = P
        Dim CloudRoot As String = P
        If P.Contains("Dropbox") Then
            ' Same upward walk as GetiPhonePath; the result is three levels below the Dropbox
            ' folder: Apps\ZalvaRex_Android\ZalvaRex_aPhone.
            While CloudRoot <> "" AndAlso System.IO.Path.GetFileName(CloudRoot) <> "Dropbox"
                CloudRoot = System.IO.Path.GetDirectoryName(CloudRoot)
            End While
            If CloudRoot = "" Then Return P
            CloudRoot = IO.Path.Combine(CloudRoot, "Apps")
            If Not IO.Directory.Exists(CloudRoot) Then
                IO.Directory.CreateDirectory(CloudRoot)
            End If
            CloudRoot = IO.Path.Combine(CloudRoot, "ZalvaRex_Android")
            If Not IO.Directory.Exists(CloudRoot) Then
                IO.Directory.CreateDirectory(CloudRoot)
            End If

            CloudRoot = IO.Path.Combine(CloudRoot, "ZalvaRex_aPhone")
            If Not IO.Directory.Exists(CloudRoot) Then
                IO.Directory.CreateDirectory(CloudRoot)
            End If
            Return CloudRoot
        End If
    End Function

    ''' <summary>
    ''' Returns the saved root, or "" when nothing is saved or the key could not be prepared. A
    ''' saved root that no longer exists triggers a warning and a locate dialog, and the value
    ''' returned is whatever Root holds after that dialog.
    ''' </summary>
    Function GetCloudPath() As String

        ' Must match the key in tpSetZalvaRexCloudPath, or a saved path is never read back.
        Const CloudFolder As String = "Software\ZalvaRex Corporation\Time and Attendance IV\Cloud\"
        ' Cleared first so a failed or skipped read leaves Root empty instead of holding an
        ' earlier value.
        tpCloudPath.Root = ""

        Dim RegKey As RegistryKey
        ' When CreateRegistryPathKeys reports False, the read is skipped and Root stays empty.
        If Not CreateRegistryPathKeys(CloudFolder, "CurrentUser") Then
        Else
            RegKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(CloudFolder, True)
            If RegKey IsNot Nothing Then
                ' A missing CloudPath value reads as "", which the check below treats the same as
                ' no saved path.
                tpCloudPath.Root = CStr(RegKey.GetValue("CloudPath", ""))
            End If
            RegKey.Close()
        End If
        If tpCloudPath.Root = "" Then
            Return ""
        End If

        If IO.Directory.Exists(tpCloudPath.Root) Then
            ' Refreshes the product paths from the saved root; the Boolean result is not used.
            GetProductCloudPaths()
            Return tpCloudPath.Root
        Else
            MsgBox("The location of your cloud folder " & vbCrLf & vbCrLf & tpCloudPath.Root & vbCrLf & vbCrLf & "could not be found.", MsgBoxStyle.Exclamation)
            Dim DiaCloudPathLocate = New DiaCloudPathLocate("C:\")
            DiaCloudPathLocate.ShowDialog()
            If DiaCloudPathLocate.DialogResult = System.Windows.Forms.DialogResult.Cancel Then
                End
            End If
            Return tpCloudPath.Root
        End If
    End Function

    ''' <summary>
    ''' Returns True with D set to the decoded path. Any failure, such as a missing file, fewer than
    ''' two lines or invalid base64, is caught and returns False with D left as the caller passed
    ''' it.
    ''' </summary>
    Function Finddropboxfolder(ByRef D As String) As Boolean
        ' don't assign a default value to D as needed it may contain a good location
        'Change the function to return the result and use a ByRef arguement to return the
        'defaultfolder string

        Finddropboxfolder = False
        Try
            Dim secondLine As String

            'If the dropbox client is installed and has ever been started, then the file
            'HOST.DB will be available and will contain the base64 encoded path to the primary directory
            'used by dropbox on that machine

            Dim path As String = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "Dropbox\\host.db")
            Dim dbHostFile() As String = System.IO.File.ReadAllLines(path)
            'get line 2 of this file, offset by 1 because array starts at 0
            secondLine = dbHostFile(1)
            Dim secondLineBytes() As Byte = Convert.FromBase64String(secondLine)
            D = System.Text.Encoding.ASCII.GetString(secondLineBytes)
            Return True
        Catch

        End Try
    End Function

    ''' <summary>
    ''' Reads UserFolder from the current user's SkyDrive key. If the key is missing, OpenSubKey
    ''' gives Nothing, the GetValue call throws, and the Catch clears D and returns False. A key
    ''' without that value still returns True with D empty.
    ''' </summary>
    Function FindSkyDriveFolder(ByRef D As String) As Boolean

        FindSkyDriveFolder = False
        Dim RegKey As RegistryKey
        Dim CloudFolder As String
        Try
            CloudFolder = "Software\Microsoft\SkyDrive\"
            RegKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(CloudFolder, True)
            D = CStr(RegKey.GetValue("UserFolder", ""))

            Return True
        Catch
            D = ""
        End Try
    End Function

    ''' <summary>
    ''' D itself is checked before its children, so a marker directly in D returns D without listing
    ''' subfolders. Example: with the marker only in D\B\C and children A and B, A's subtree yields
    ''' "", then B is searched and C returns D\B\C.
    ''' </summary>
    Function LocateZalvaRexCloudFile(ByVal D As String) As String

        'this function searches the file system, for zalvarex.cloud file and returns 
        'the directory it resides in

        Dim Folders() As String
        Dim i As Integer
        Dim result As String
        Dim lastResult As String = ""
        Dim tpCloud As String = ""

        tpCloud = IO.Path.Combine(D, "ZalvaRex.Cloud")
        If IO.File.Exists(tpCloud) Then
            Return D
        End If

        Folders = IO.Directory.GetDirectories(D)

        ' Depth-first search: the first folder holding ZalvaRex.Cloud, in GetDirectories order,
        ' wins, and "" means none was found.
        For i = 0 To Folders.GetUpperBound(0)
            result = LocateZalvaRexCloudFile(Folders.ElementAt(i))
            'if found exit
            If result <> "" Then
                Return result
            End If
        Next i
        ' lastResult is never changed, so this returns "" whenever no subtree matched.
        Return lastResult
    End Function

    ''' <summary>
    ''' Writes V under the same key GetCloudPath reads but does not touch tpCloudPath, so the record
    ''' only picks up V on the next GetCloudPath call.
    ''' </summary>
    Sub tpSetZalvaRexCloudPath(ByVal V As String)

        Const CloudFolder As String = "Software\ZalvaRex Corporation\Time and Attendance IV\Cloud\"
        Dim RegKey As RegistryKey
        ' Unlike in GetCloudPath, the result of key creation is not checked before the key is
        ' opened.
        CreateRegistryPathKeys(CloudFolder, "CurrentUser")
        RegKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(CloudFolder, True)
        RegKey.SetValue("CloudPath", V)
        RegKey.Close()

    End Sub
End Module
