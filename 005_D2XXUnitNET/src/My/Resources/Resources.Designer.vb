Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("D2XXUnit_NET.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Cannot open network database file.
        '''</summary>
        Friend ReadOnly Property ERRNetworkDatabase() As String
            Get
                Return ResourceManager.GetString("ERRNetworkDatabase", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Cannot open Configuration Manager database.
        '''</summary>
        Friend ReadOnly Property ERRNoConfigMgr() As String
            Get
                Return ResourceManager.GetString("ERRNoConfigMgr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to You have an older version of Configuration Manager.  Datafiles are incompatible..
        '''</summary>
        Friend ReadOnly Property ERROldVersion1() As String
            Get
                Return ResourceManager.GetString("ERROldVersion1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to You have an older version of Configuration Manager on the network.  You must update it to Version 4.0 to continue.
        '''</summary>
        Friend ReadOnly Property ERROldVersion2() As String
            Get
                Return ResourceManager.GetString("ERROldVersion2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Error writing requested language to Configuration Manager database.
        '''</summary>
        Friend ReadOnly Property ERRWritingLanguage() As String
            Get
                Return ResourceManager.GetString("ERRWritingLanguage", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Open_software_graphic() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Open-software-graphic", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to CommandDriver is still running.
        '''</summary>
        Friend ReadOnly Property STRCloseDriver1() As String
            Get
                Return ResourceManager.GetString("STRCloseDriver1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Close it before installing software.
        '''</summary>
        Friend ReadOnly Property STRCloseDriver2() As String
            Get
                Return ResourceManager.GetString("STRCloseDriver2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Network Connected.
        '''</summary>
        Friend ReadOnly Property STRConnected() As String
            Get
                Return ResourceManager.GetString("STRConnected", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Data directory does not exist..
        '''</summary>
        Friend ReadOnly Property STRDataDirExists() As String
            Get
                Return ResourceManager.GetString("STRDataDirExists", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Computer Data files exist in drive directory..
        '''</summary>
        Friend ReadOnly Property STRDataExists() As String
            Get
                Return ResourceManager.GetString("STRDataExists", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Drive is Available..
        '''</summary>
        Friend ReadOnly Property STRDriveAvailable() As String
            Get
                Return ResourceManager.GetString("STRDriveAvailable", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Drive does not exist..
        '''</summary>
        Friend ReadOnly Property STRDriveExists() As String
            Get
                Return ResourceManager.GetString("STRDriveExists", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Drive was Found but is NOT Available..
        '''</summary>
        Friend ReadOnly Property STRDriveUnavailable() As String
            Get
                Return ResourceManager.GetString("STRDriveUnavailable", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Local Drive.
        '''</summary>
        Friend ReadOnly Property STRLocalDrive() As String
            Get
                Return ResourceManager.GetString("STRLocalDrive", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Error reading network key..
        '''</summary>
        Friend ReadOnly Property STRNetworkError() As String
            Get
                Return ResourceManager.GetString("STRNetworkError", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No data on disk.
        '''</summary>
        Friend ReadOnly Property STRNoData() As String
            Get
                Return ResourceManager.GetString("STRNoData", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Network Not Connected.
        '''</summary>
        Friend ReadOnly Property STRNotConnected() As String
            Get
                Return ResourceManager.GetString("STRNotConnected", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
