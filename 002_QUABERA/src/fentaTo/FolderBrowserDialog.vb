' Wraps a native folder picker as a dialog object. Callers set the owner handle, description and
' root folder, then call ShowDialog, which passes them to the native function and, on success,
' stores the chosen path in SelectPath. After Cancel, SelectPath keeps whatever value it held
' before.
Imports System.Runtime.InteropServices
Imports System.Text

Namespace fentaTo
Public Class FolderBrowserDialog
    ''' <summary>
    ''' Path buffer size in characters, also passed to the native call as its length limit.
    ''' </summary>
    Const MAX_DIR_PATH As Integer = 248
    Private m_Handle As IntPtr
    Private m_Description As String
    Private m_RootFolder As String
    Private m_SelectPath As String

    ''' <summary>
    ''' The native side fills the StringBuilder, and its Boolean result decides OK versus Cancel.
    ''' </summary>
    Protected Declare Unicode Function FentaToOpenFolderDialog Lib "Plugins\x64\fentaToUtil.DLL" (ByVal wnd As IntPtr, _
                       <MarshalAs(UnmanagedType.LPWStr)> ByVal title As String, _
                       <MarshalAs(UnmanagedType.LPWStr)> ByVal folder As String, _
                       ByVal filename As Text.StringBuilder, _
                       ByVal length As Int32, _
                       ByVal flag As Int32) As Boolean

    ''' <summary>
    ''' A zero handle passes no owner window to the native call.
    ''' </summary>
    Public Sub New()
        Handle = IntPtr.Zero
    End Sub
    Public Sub New(ByVal hwnd As IntPtr)
        Handle = hwnd
    End Sub
    Public Property Handle() As IntPtr
        Get
            Return m_Handle
        End Get
        Set(ByVal value As IntPtr)
            m_Handle = value
        End Set
    End Property
    Public Property Description() As String
        Get
            Return m_Description
        End Get
        Set(ByVal value As String)
            m_Description = value
        End Set
    End Property
    Public Property RootFolder() As String
        Get
            Return m_RootFolder
        End Get
        Set(ByVal value As String)
            m_RootFolder = value
        End Set
    End Property
    Public Property SelectPath() As String
        Get
            Return m_SelectPath
        End Get
        Set(ByVal value As String)
            m_SelectPath = value
        End Set
    End Property
    Public Function ShowDialog() As DialogResult
        ' Capacity equals the length argument, so the native write fits the buffer.
        Dim sb As Text.StringBuilder = New Text.StringBuilder(MAX_DIR_PATH)
        ' The flag argument is always 0 here.
        If FentaToOpenFolderDialog(Handle, Description, RootFolder, sb, MAX_DIR_PATH, 0) Then
            SelectPath = sb.ToString()
            Return Windows.Forms.DialogResult.OK
        Else
            Return Windows.Forms.DialogResult.Cancel
        End If
    End Function
End Class
End Namespace
