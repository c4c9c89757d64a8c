<Assembly: Runtime.CompilerServices.InternalsVisibleTo("Tests")>
<Assembly: Reflection.AssemblyTitle(AssemblyRef.AssemblyProduct & AssemblyRef.ProductTitleSuffix)>
<Assembly: Reflection.AssemblyDescription(AssemblyRef.AssemblyDescriptionBase)>
<Assembly: Reflection.AssemblyProduct(AssemblyRef.AssemblyProduct)>
<Assembly: Reflection.AssemblyConfiguration(AssemblyRef.Configuration)>
