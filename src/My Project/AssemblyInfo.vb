Imports System.Reflection
Imports System.Runtime.InteropServices

' General Information about an assembly is controlled through the following
' set of attributes. Change these attribute values to modify the information
' associated with an assembly.

' Review the values of the assembly attributes

<Assembly: AssemblyTitle("EvmeRel")>
<Assembly: AssemblyDescription("Orders, shipping, purchasing, inventory, receivables, payables and ledger")>
<Assembly: AssemblyCompany("EvmeRel")>
<Assembly: AssemblyProduct("EvmeRel")>
<Assembly: AssemblyCopyright("Copyright © EvmeRel")>
<Assembly: AssemblyTrademark("EvmeRel")>

<Assembly: ComVisible(False)>
<Assembly: Runtime.CompilerServices.InternalsVisibleTo("EvmeRel.Tests")>

'The following GUID is for the ID of the typelib if this project is exposed to COM
<Assembly: Guid("5b0f6c2e-8d3a-4f1b-9a77-2c41e0d9a6b3")>

' Version information for an assembly consists of the following four values:
'
'      Major Version
'      Minor Version
'      Build Number
'      Revision
'
<Assembly: AssemblyVersion("1.0.0.0")>
<Assembly: AssemblyFileVersion("1.0.0.0")>
