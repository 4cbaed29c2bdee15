<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("Miterel.Tests")>
