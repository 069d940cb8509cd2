' Adds file operations on top of the base path wrapper. Delete, move and copy pass FullPath
' straight to System.IO.File. IsReadOnly and Length first call the base GetStatus, so attribute
' and size fields are read at most once until Refresh.
Imports System.IO
Imports System.Runtime.InteropServices

Namespace fentaTo
<Serializable, ComVisible(True)>
Public Class FileInfo
    Inherits FileSystemInfo

    ''' <summary>
    ''' Bit flags for the Integer CopyTo overload; they can be combined, for example &amp;H11 sets
    ''' both.
    ''' </summary>
    Public Const CopyFailExists As Integer = 1
    Public Const CopyNewer As Integer = &H10

    Const INVALID_HANDLE_VALUE As Integer = -1
    Const MAX_DIR_PATH As Integer = 248

    Public Sub New(ByVal path_name As String)
        MyBase.New(path_name)
    End Sub
    Public Sub New(ByVal path_name As String, ByVal find_data As WIN32_FIND_DATA)
        MyBase.New(path_name, find_data)
    End Sub

    Public Overrides Sub Delete()
        File.Delete(FullPath)
    End Sub
    Public Sub CopyTo(ByVal destFileName As String)
        CopyTo(destFileName, False)
    End Sub
    Public Sub MoveTo(ByVal destFileName As String)
        File.Move(FullPath, destFileName)
    End Sub

    Public Sub CopyTo(ByVal destFileName As String, ByVal overwrite As Boolean)
        File.Copy(FullPath, destFileName, overwrite)
    End Sub

    Public Sub CopyTo(ByVal destFileName As String, ByVal flag As Integer)
        ' CopyNewer copies only over an older destination; CopyFailExists never overwrites.
        If (flag And CopyNewer) <> 0 AndAlso File.Exists(destFileName) AndAlso File.GetLastWriteTimeUtc(destFileName) >= File.GetLastWriteTimeUtc(FullPath) Then
            Exit Sub
        End If
        ' The overwrite argument is the inverse of CopyFailExists: flag 0 overwrites an existing
        ' destination, while flag 1 makes File.Copy throw instead. With &H11 and an older
        ' destination, the date test passes but the copy still throws.
        File.Copy(FullPath, destFileName, (flag And CopyFailExists) = 0)
    End Sub

    Public ReadOnly Property IsReadOnly() As Boolean
        Get
            GetStatus()
            ' If the status read never succeeded, _attributes keeps its all-bits-set start value,
            ' so this reports True.
            If (_attributes And FileAttributes.ReadOnly) = FileAttributes.ReadOnly Then
                Return True
            End If
            Return False
        End Get
    End Property

    Public ReadOnly Property Directory() As DirectoryInfo
        Get
            Return New DirectoryInfo(System.IO.Path.GetDirectoryName(FullPath))
        End Get
    End Property

    Public ReadOnly Property DirectoryName() As String
        Get
            Return System.IO.Path.GetDirectoryName(FullPath)
        End Get
    End Property

    Public ReadOnly Property Length() As Int64
        Get
            GetStatus()
            Return _length
        End Get
    End Property

End Class
End Namespace
