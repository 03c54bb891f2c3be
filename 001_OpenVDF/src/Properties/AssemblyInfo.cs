using System.Reflection;

[assembly: AssemblyVersion(vdVersionInfo.Constants.Standard)]
