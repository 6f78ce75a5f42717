Imports System.Reflection
Imports System.Runtime.InteropServices

<Assembly: AssemblyTitle("Trassenguide")>
<Assembly: AssemblyDescription("Zusammenstellung von Arbeitszügen")>
<Assembly: AssemblyCompany("TalmeRia")>
<Assembly: AssemblyProduct("Trassenguide")>
<Assembly: AssemblyCopyright("Copyright © TalmeRia 2026")>
<Assembly: ComVisible(False)>
<Assembly: AssemblyVersion("1.8.6.0")>
<Assembly: AssemblyFileVersion("1.8.6.0")>
<Assembly: Runtime.CompilerServices.InternalsVisibleTo("TalmeRia.Tests")>
