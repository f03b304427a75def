<Assembly: AssemblyCompany(SWFileVersion.Company)>
<Assembly: AssemblyCopyright(SWFileVersion.Copyright)>
<Assembly: AssemblyTrademark(SWFileVersion.Trademark)>
<Assembly: AssemblyVersion(SWFileVersion.Version)>
<Assembly: AssemblyFileVersion(SWFileVersion.Fileversion)>
