Imports System.Reflection
Imports System.Runtime.InteropServices

<Assembly: AssemblyTitle("LanraNix Tax Software")>
<Assembly: AssemblyDescription("IRS information returns")>
<Assembly: AssemblyCompany("LanraNix")>
<Assembly: AssemblyProduct("LanraNix Tax Software 2018")>
<Assembly: AssemblyCopyright("Copyright © LanraNix 2018")>
<Assembly: AssemblyTrademark("")>
<Assembly: ComVisible(False)>
<Assembly: Runtime.CompilerServices.InternalsVisibleTo("LanraNix.Tests")>

<Assembly: AssemblyVersion("1.0.0.0")>
<Assembly: AssemblyFileVersion("1.0.0.0")>
