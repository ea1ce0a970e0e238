Imports System
Imports System.Reflection
Imports System.Runtime.InteropServices

' General Information about an assembly is controlled through the following
' set of attributes. Change these attribute values to modify the information
' associated with an assembly.

' Review the values of the assembly attributes

<Assembly: AssemblyTitle("LanraNix Tax Software")>
<Assembly: AssemblyDescription("US information returns: payers, recipients, forms, printing and e-filing")>
<Assembly: AssemblyCompany("LanraNix")>
<Assembly: AssemblyProduct("LanraNix Tax Software")>
<Assembly: AssemblyCopyright("Copyright © LanraNix")>
<Assembly: AssemblyTrademark("")>

<Assembly: ComVisible(False)>

' The tests open the program's forms and read their controls.
<Assembly: Runtime.CompilerServices.InternalsVisibleTo("LanraNixTaxSoftware.Tests")>

' Version information for an assembly consists of the following four values:
'
'      Major Version
'      Minor Version
'      Build Number
'      Revision
'
' My.Application.Info.Version: the release that the database's Setting.TitleVersion is compared
' with at start (MdiHost.3.vb).
<Assembly: AssemblyVersion("19.1.0.1")>
<Assembly: AssemblyFileVersion("19.1.0.1")>
