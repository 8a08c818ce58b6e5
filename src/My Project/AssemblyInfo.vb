<Assembly: AssemblyVersion(VersionInfo.AssemblyVersion)>
<Assembly: AssemblyFileVersion(VersionInfo.AssemblyVersion)>
