' Review the values of the assembly attributes; My.Application.Info reads them.

<Assembly: System.Reflection.AssemblyTitle("calvaNex")>
<Assembly: System.Reflection.AssemblyDescription("Planlægning af taxa- og patientkørsel")>
<Assembly: System.Reflection.AssemblyCompany("Fjordsoft")>
<Assembly: System.Reflection.AssemblyProduct("calvaNex")>
<Assembly: System.Reflection.AssemblyCopyright("Copyright © Fjordsoft")>
<Assembly: System.Reflection.AssemblyTrademark("")>

<Assembly: System.Runtime.InteropServices.ComVisible(False)>
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("calvaNex.Tests")>

' Version information for an assembly consists of the following four values:
'      Major Version, Minor Version, Build Number, Revision
<Assembly: System.Reflection.AssemblyVersion("1.0.0.0")>
<Assembly: System.Reflection.AssemblyFileVersion("1.0.0.0")>
