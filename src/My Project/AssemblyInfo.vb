Imports System
Imports System.Reflection
Imports System.Runtime.InteropServices

' General Information about an assembly is controlled through the following
' set of attributes. Change these attribute values to modify the information
' associated with an assembly.

' Review the values of the assembly attributes

<Assembly: AssemblyTitle("Windows Environment Assessment")>
<Assembly: AssemblyDescription("Shows what WMI and the registry say about a computer and writes an assessment report.")>
<Assembly: AssemblyCompany("ObreLia")>
<Assembly: AssemblyProduct("Windows Environment Assessment")>
<Assembly: AssemblyCopyright("Copyright © ObreLia 2023")>
<Assembly: AssemblyTrademark("")>

<Assembly: ComVisible(False)>

' The tests drive the forms and their controls, which are Friend.
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("ObreLia.Tests")>

' Version information for an assembly consists of the following four values:
'
'      Major Version
'      Minor Version
'      Build Number
'      Revision
'
<Assembly: AssemblyVersion("1.0.0.0")>
<Assembly: AssemblyFileVersion("1.0.0.0")>
