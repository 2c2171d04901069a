<Assembly: System.Reflection.AssemblyTitle("EVRADEX")>
<Assembly: System.Reflection.AssemblyProduct("EVRADEX")>
<Assembly: System.Runtime.InteropServices.ComVisible(False)>
<Assembly: System.Reflection.AssemblyVersion("1.0.0.0")>
<Assembly: System.Reflection.AssemblyFileVersion("1.0.0.0")>
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("EVRADEX.Tests")>
