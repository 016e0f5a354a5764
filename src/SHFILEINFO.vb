Imports System.Runtime.InteropServices

''' <summary>
''' The shell's SHFILEINFO, filled by MainForm's SHGetFileInfo (Declare Auto). CharSet.Auto matches
''' the declaration: Unicode where it binds to SHGetFileInfoW.
''' </summary>
<StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Auto)> _
Public Structure SHFILEINFO
    Public hIcon As IntPtr
    Public iIcon As Integer
    Public dwAttributes As Integer
    <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=260)> _
    Public szDisplayName As String
    <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=80)> _
    Public szTypeName As String
End Structure
