' Title, version, copyright, product and company shown by Splash, AboutBox and the main window; the tests see Friend members.
<Assembly: System.Reflection.AssemblyTitle("MaintenWORKS")>
<Assembly: System.Reflection.AssemblyCompany("MaintenWORKS")>
<Assembly: System.Reflection.AssemblyProduct("MaintenWORKS")>
<Assembly: System.Reflection.AssemblyCopyright("Copyright © 2026 MaintenWORKS")>
<Assembly: System.Reflection.AssemblyVersion("1.0.0.0")>
<Assembly: System.Reflection.AssemblyFileVersion("1.0.0.0")>
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("MaintenWORKS.Tests")>
