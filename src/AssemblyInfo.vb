<Assembly: Runtime.CompilerServices.InternalsVisibleTo("Tests")>
