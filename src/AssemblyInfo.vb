<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("Miterel.Tests")>
<Assembly: System.Reflection.AssemblyVersion("1.0.0.0")>
