Imports System.Reflection

<Assembly: AssemblyVersion("1.0.2398.23999")> 
