<Assembly: AssemblyTitle(ThisAssembly.Title)>
<Assembly: AssemblyDescription(ThisAssembly.Description)>
<Assembly: AssemblyDefaultAlias(ThisAssembly.DefaultAlias)>
<Assembly: AssemblyCopyright(ThisAssembly.Copyright)>
<Assembly: AssemblyVersion(ThisAssembly.Version)>
<Assembly: AssemblyInformationalVersion(ThisAssembly.InformationalVersion)>
