Imports System.Resources
Imports System.Globalization
Imports System.Threading

''' <summary>
''' The module's Sub New runs once, before the first use of any member, so ResMgr is ready in
''' ml_string.
''' </summary>
Module MLString

#Region "Multilanguage Support"

    ' Notes:
    ' - NEW IN VERSION 3.5.6
    ' - This is the ZalvaRex central version
    '
    ' - This file is not suppose to be translated for each customer!

    ' This string should be the root namespace prefix used for your
    ' appplication. It's not possible to find it automatically unfortunately
    '
    Private RootNamespace As String = "FenlaLor"

    ' This variable will hold a handle on our resource (xxx.resx file created
    ' using localization tools and embedded in the main application DLL
    ' at build time
    '
    Private ResMgr As ResourceManager

    ' This array needs to be filled with the culture used by the application
    ' for now, I'll assume we'll stick to the standard naming convention used
    ' by the .NET framework, that is:
    '   en for English
    '   en-US for English (United States)
    '   en-CA for English (Canada)
    '   fr for Français
    '   fr-CA for Canadian French
    '   etc.
    '
    Public SupportedCultures() As String = {"en", "fr-CA"}

    ' Sub to initialize the base resource manager and
    ' make it available to the ml_xxx routines below
    '
    Sub New()
        If RootNamespace.Length > 0 Then
            ' This gives the base name "FenlaLor.MultiLang". It must match the embedded resource
            ' name or lookups fail.
            ResMgr = New ResourceManager(RootNamespace & "." & "MultiLang", Reflection.Assembly.GetExecutingAssembly)
        Else
            ResMgr = New ResourceManager("MultiLang", Reflection.Assembly.GetExecutingAssembly)
        End If
    End Sub

    ' This is the subroutine to use when you want to force
    ' the application to use a particular culture at run-time.
    ' Note that this is NOT deterministic... in the sense that
    ' you cannot completely trust the result unless you are
    ' only using controls provived by the framework like
    ' Combo boxes, check boxes, etc. Controls serving
    ' text entry/display will follow the settings of whatever
    ' culture is used to manage the user's region and
    ' language settings from the Control Panel.
    ' This is where NOT all your strings will be translated if
    ' the system's culture does not match the one you forced
    ' the application to use.
    '
    Sub ml_UseCulture(ByVal ci As CultureInfo)
        ' This affects only the calling thread. Later ml_string calls on that thread use this
        ' culture, and text already shown stays as it was.
        Thread.CurrentThread.CurrentUICulture = ci
    End Sub

    ' This is the main multilanguage retrieval function you
    ' need to use in your code and replace all your existing
    ' hard coded text strings with...
    '
    ' This function will automatically select the right language
    ' version of 'text' based on the current language of the OS
    '
    Public Function ml_string(ByVal StringID As Integer, Optional ByVal Text As String = "") As String

        ' Return the requested string adjusted for the current appropriate language
        '
        Return ml_resource(StringID)

    End Function

    ' This is the main multilanguage resource worker, you may want to
    ' add some code to have strings authomatically created here but I would
    ' suggest you avoid doing this in a live web site and, instead, add verbolina
    ' only context when AppDebug is on for example and make sure the resource
    ' file has an "invariant" version for instance.
    '
    Function ml_resource(ByVal StringID As Integer) As String
        ' Keys are the id prefixed with an underscore, so 1244 looks up "_1244". The string comes
        ' from the current UI culture with neutral fallback. A key missing from every resource
        ' gives Nothing, not the default text.
        Return ResMgr.GetString("_" & StringID.ToString)
    End Function

#End Region

End Module
