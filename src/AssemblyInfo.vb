<Assembly: AssemblyVersion(VersionInfo.AssemblyVersion)>
