Imports System.Reflection

' The program's identity, read by SplashScreen1, Acercade and ValidaVersion (Application.ProductVersion).
<Assembly: AssemblyTitle("VALMELIX")>
<Assembly: AssemblyDescription("El puerto en tu oficina")>
<Assembly: AssemblyProduct("VALMELIX")>
<Assembly: AssemblyCopyright("VALMELIX")>
<Assembly: AssemblyVersion("1.0.0.0")>
<Assembly: AssemblyFileVersion("1.0.0.0")>
' The shell's tests reach the program's windows and globals (tests/VbTests/Shell).
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("VbTests")>
