Imports System
Imports System.Reflection
Imports System.Runtime.InteropServices

' General Information about an assembly is controlled through the following
' set of attributes. Change these attribute values to modify the information
' associated with an assembly.

' Review the values of the assembly attributes

<Assembly: AssemblyTitle("Ixrodor Point of Sale")>
<Assembly: AssemblyDescription("Point of sale and accounting")>
<Assembly: AssemblyCompany("Ixrodor IT Solution")>
<Assembly: AssemblyProduct("Ixrodor Point of Sale")>
<Assembly: AssemblyCopyright("© 2014 - Ixrodor IT Solution")>
<Assembly: AssemblyTrademark("")>

<Assembly: ComVisible(False)>

<Assembly: AssemblyVersion("1.0.0.0")>
<Assembly: AssemblyFileVersion("1.0.0.0")>
