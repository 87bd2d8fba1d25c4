' El nombre y la versión del programa: los leen fLogin (VersionAplicacion, SetupBaseDatos), fAcercaDe y el título
' de fPrincipal. La versión es la del último script de actualización de ScriptsBD (_0_15_11_0).

<Assembly: Global.System.Reflection.AssemblyTitle("Elvaza")>
<Assembly: Global.System.Reflection.AssemblyProduct("Elvaza")>
<Assembly: Global.System.Reflection.AssemblyVersion("0.15.11.0")>
<Assembly: Global.System.Reflection.AssemblyFileVersion("0.15.11.0")>
