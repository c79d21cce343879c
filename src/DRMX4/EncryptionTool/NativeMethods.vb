' Exposes the Windows shell's natural string comparison, which orders embedded numbers by value,
' so "a2" sorts before "a10".
Imports System.Runtime.InteropServices
Namespace DRMX4.EncryptionTool
Public Module NativeMethods
    <DllImport("shlwapi.dll", CharSet:=CharSet.Unicode)>
    Public Function StrCmpLogicalW(psz1 As String, psz2 As String) As Integer
    End Function

End Module

End Namespace
