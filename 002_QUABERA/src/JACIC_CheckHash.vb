' Declares a native function that takes an ANSI file path and returns an integer result.
Imports System.Runtime.InteropServices

<Serializable, ComVisible(True)>
Public Class JACIC_CheckHash

    Public Declare Function JACIC_CheckHashValue Lib "Plugins\JACIC_CheckHash.dll" (<MarshalAs(UnmanagedType.LPStr)> ByVal checkFile As String) As Integer

End Class
