Imports System.Reflection

' The About dialog shows these values through My.Application.Info.
<Assembly: AssemblyTitle("Roman Numeral Converter")>
<Assembly: AssemblyDescription("Supports conversion of roman numerals to and from standard numbers.")>
<Assembly: AssemblyCompany("Jordan Sample")>
<Assembly: AssemblyProduct("Roman Numeral Converter")>
<Assembly: AssemblyCopyright("Copyright © Jordan Sample 2009")>
<Assembly: AssemblyTrademark("Roman Numeral Converter")>

<Assembly: AssemblyVersion("2.0.0.3")>
<Assembly: AssemblyFileVersion("2.0.0.3")>
