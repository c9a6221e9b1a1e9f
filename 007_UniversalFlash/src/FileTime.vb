' Holds a 64-bit value as two 32-bit halves for native interop.
Imports System.Runtime.InteropServices

''' <summary>
''' Sequential layout keeps the low half before the high half in memory.
''' </summary>
<StructLayout(LayoutKind.Sequential)> Friend Structure FileTime
    Public dwLowDateTime As Int32
    Public dwHighDateTime As Int32
End Structure
