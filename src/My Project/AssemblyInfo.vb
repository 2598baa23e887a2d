Imports System.Reflection
Imports System.Runtime.InteropServices

<Assembly: AssemblyTitle("DraroRel")>
<Assembly: AssemblyDescription("Organizes tasks: plan, complete, prepare and work on them.")>
<Assembly: AssemblyCompany("DraroRel")>
<Assembly: AssemblyProduct("DraroRel")>
<Assembly: AssemblyCopyright("Copyright © DraroRel 2026")>
<Assembly: AssemblyTrademark("")>

<Assembly: ComVisible(False)>

<Assembly: AssemblyVersion("1.0.0.0")>
<Assembly: AssemblyFileVersion("1.0.0.0")>
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("Tests")>
