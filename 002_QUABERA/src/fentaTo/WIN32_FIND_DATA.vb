Imports System.Runtime.InteropServices

Namespace fentaTo
''' <summary>
''' A Win32 FILETIME: 100-nanosecond ticks since 1601-01-01 UTC, split in two unsigned words.
''' </summary>
<StructLayout(LayoutKind.Sequential)>
Public Structure FILETIME
    Public dwLowDateTime As UInt32
    Public dwHighDateTime As UInt32
End Structure

''' <summary>
''' The Win32 WIN32_FIND_DATAW record that FentaToGetStatus fills. The words are unsigned, so
''' the callers' shifts and sums of the high and low words give the whole value.
''' </summary>
<StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Unicode)>
Public Structure WIN32_FIND_DATA
    Public dwFileAttributes As UInt32
    Public ftCreationTime As FILETIME
    Public ftLastAccessTime As FILETIME
    Public ftLastWriteTime As FILETIME
    Public nFileSizeHigh As UInt32
    Public nFileSizeLow As UInt32
    Public dwReserved0 As UInt32
    Public dwReserved1 As UInt32
    <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=260)>
    Public cFileName As String
    <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=14)>
    Public cAlternateFileName As String
End Structure
End Namespace
