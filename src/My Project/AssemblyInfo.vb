Imports System.Reflection
Imports System.Runtime.InteropServices

<Assembly: AssemblyTitle("Task Timer")> 
<Assembly: AssemblyDescription("Logs time per customer, project and task type, prices it, reports on it and invoices it")> 
<Assembly: AssemblyCompany("Example Co.")> 
<Assembly: AssemblyProduct("Task Timer")> 
<Assembly: AssemblyCopyright("Copyright © Example Co.")> 
<Assembly: AssemblyTrademark("")> 

<Assembly: ComVisible(False)>

<Assembly: AssemblyVersion("3.0.0.0")> 
<Assembly: AssemblyFileVersion("3.0.0.0")> 

<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("Tests")>
