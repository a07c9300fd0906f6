Imports System.Reflection
Imports System.Runtime.InteropServices

<Assembly: AssemblyTitle("modReportes")>
<Assembly: AssemblyProduct("modReportes")>
<Assembly: ComVisible(False)>
<Assembly: AssemblyVersion("1.0.0.0")>
