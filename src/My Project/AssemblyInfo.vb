Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

<Assembly: AssemblyTitle("PrineTec")>
<Assembly: AssemblyDescription("The liturgical day, its texts and its typicon")>
<Assembly: AssemblyProduct("PrineTec")>
<Assembly: AssemblyCopyright("Copyright © PrineTec 2026")>
<Assembly: ComVisible(False)>

' The version is compared with row 1 of DetailedSSat (CheckVERSION); db/schema.sql holds the same.
<Assembly: AssemblyVersion("1.0.0.0")>
<Assembly: AssemblyFileVersion("1.0.0.0")>

' The tests drive the forms' controls and adapters.
<Assembly: InternalsVisibleTo("PrineTec.Tests")>
