Imports System.Reflection
Imports System.Runtime.InteropServices

<Assembly: AssemblyTitle("Extreme Data Manager")>
<Assembly: AssemblyDescription("ZalvaRex Extreme Data Manager")>
<Assembly: AssemblyCompany("ZalvaRex Corporation")>
<Assembly: AssemblyProduct("ZalvaRex Extreme")>
<Assembly: AssemblyCopyright("Copyright © ZalvaRex Corporation")>
<Assembly: ComVisible(False)>

' The first five characters of the version text ("4.00  Build: 0") are compared with
' Network.mdb's Sys.DatabaseVersion by Check_Database_Version.
<Assembly: AssemblyVersion("4.0.0.0")>
<Assembly: AssemblyFileVersion("4.0.0.0")>
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("RaldeRel.Tests")>
