' Wraps one file system path and caches its attributes, three timestamps and size in the protected
' fields, reading them from a native helper library. The path-only constructor leaves the cache
' empty, and the first property that calls GetStatus fills it; the constructor taking a find
' record fills it at once. _read_flag guards the cache, and Refresh clears it to force a new read.
' Setters write through to System.IO only when the native device check rejects the path. Times are
' held in UTC, and the local-time views are converted on each call.
Imports System.IO
Imports System.Runtime.InteropServices

Namespace fentaTo
<Serializable, ComVisible(True)>
Public Class FileSystemInfo
    Inherits System.IO.FileSystemInfo

    Protected _read_flag As Boolean = False
    ''' <summary>
    ''' Starts with every bit set, so until a status read succeeds, tests such as IsDirectory and
    ''' IsReadOnly report True.
    ''' </summary>
    Protected _attributes As FileAttributes = CType(-1, FileAttributes)
    Protected _creation_time As DateTime = New DateTime()
    Protected _last_access_time As DateTime = New DateTime()
    Protected _last_write_time As DateTime = New DateTime()
    Protected _length As Int64 = 0

    Protected MAX_PATH As Integer = 260
    Protected Const FILE_ATTRIBUTE_DIRECTORY As UInt32 = &H10

    ' MarshalAs passes the path by value; a bare Declare String goes ByRef as VBByRefStr, which
    ' Mono sends as UTF-8 and copies back cut short when the path is not ASCII.
    Protected Declare Unicode Function FentaToCheckDevicePathName Lib "Plugins\x64\fentaToUtil.DLL" (<MarshalAs(UnmanagedType.LPWStr)> ByVal path_name As String) As Boolean
    ''' <summary>
    ''' The structure is filled by reference, and a True result is what lets GetStatus copy it into
    ''' the cache.
    ''' </summary>
    Protected Declare Unicode Function FentaToGetStatus Lib "Plugins\x64\fentaToUtil.DLL" (<MarshalAs(UnmanagedType.LPWStr)> ByVal path_name As String, ByRef find_data As WIN32_FIND_DATA) As Boolean
    Public Sub New()
        OriginalPath = ""
        FullPath = ""
        _read_flag = False
    End Sub
    ''' <summary>
    ''' The path is checked before anything is stored. When the native device check accepts the
    ''' path, it is kept as given; any other path is expanded, so a relative a.txt becomes the
    ''' current directory joined with a.txt.
    ''' </summary>
    Public Sub New(ByVal path_name As String)
        Directory.CheckInvalidPathName(path_name, False)
        OriginalPath = path_name
        If Not FentaToCheckDevicePathName(path_name) Then
            FullPath = System.IO.Path.GetFullPath(path_name)
        Else
            FullPath = path_name
        End If
        _read_flag = False
    End Sub
    ''' <summary>
    ''' Here path_name is the containing folder and the entry name comes from find_data. The cache
    ''' is filled directly and _read_flag is set, so GetStatus never queries the native library for
    ''' this object.
    ''' </summary>
    Public Sub New(ByVal path_name As String, ByVal find_data As WIN32_FIND_DATA)
        Directory.CheckInvalidPathName(path_name, False)
        _attributes = CType(find_data.dwFileAttributes, FileAttributes)
        ' The high word moves into the upper 32 bits. For example, high 1 and low 0 give
        ' 4294967296 ticks. The times are kept as UTC, as the setters store them.
        _creation_time = DateTime.FromFileTimeUtc((CLng(find_data.ftCreationTime.dwHighDateTime) << 32) + find_data.ftCreationTime.dwLowDateTime)
        _last_access_time = DateTime.FromFileTimeUtc((CLng(find_data.ftLastAccessTime.dwHighDateTime) << 32) + find_data.ftLastAccessTime.dwLowDateTime)
        _last_write_time = DateTime.FromFileTimeUtc((CLng(find_data.ftLastWriteTime.dwHighDateTime) << 32) + find_data.ftLastWriteTime.dwLowDateTime)
        ' Size is split the same way: high 1 and low 5 give 4294967301 bytes.
        _length = (CType(find_data.nFileSizeHigh, Long) << 32) Or find_data.nFileSizeLow
        OriginalPath = System.IO.Path.Combine(path_name, find_data.cFileName)
        FullPath = OriginalPath
        _read_flag = True
    End Sub
    ''' <summary>
    ''' Queries the native library only while _read_flag is False. On failure the flag stays False,
    ''' the fields keep their old or default values, and the next call tries again.
    ''' </summary>
    Protected Sub GetStatus()
        If _read_flag = True Then
            Exit Sub
        End If
        Dim find_data As WIN32_FIND_DATA
        find_data = New WIN32_FIND_DATA
        If FentaToGetStatus(FullPath, find_data) = True Then
            _read_flag = True
            _attributes = CType(find_data.dwFileAttributes, FileAttributes)
            _creation_time = DateTime.FromFileTimeUtc((CLng(find_data.ftCreationTime.dwHighDateTime) << 32) + find_data.ftCreationTime.dwLowDateTime)
            _last_access_time = DateTime.FromFileTimeUtc((CLng(find_data.ftLastAccessTime.dwHighDateTime) << 32) + find_data.ftLastAccessTime.dwLowDateTime)
            _last_write_time = DateTime.FromFileTimeUtc((CLng(find_data.ftLastWriteTime.dwHighDateTime) << 32) + find_data.ftLastWriteTime.dwLowDateTime)
            _length = (CLng(find_data.nFileSizeHigh) << 32) Or find_data.nFileSizeLow
        End If

    End Sub


    ''' <summary>
    ''' Tests bit &amp;H10 of a raw attribute word; &amp;H11 gives True and &amp;H01 gives False.
    ''' </summary>
    Protected Shared Function CheckDirectory(ByVal attr As UInt32) As Boolean
        If (attr And FILE_ATTRIBUTE_DIRECTORY) = FILE_ATTRIBUTE_DIRECTORY Then
            Return True
        End If
        Return False
    End Function

    Protected Shared Function IsDots(ByVal name As String) As Boolean
        If name = "." OrElse name = ".." Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' IsDirectory reads status first, so the choice between the directory delete and the file
    ''' delete follows the cached attributes.
    ''' </summary>
    Public Overrides Sub Delete()
        If IsDirectory = True Then
            Directory.Delete(FullPath)
        Else
            File.Delete(FullPath)
        End If

    End Sub

    Public Sub Refresh()
        ' Clearing the flag before GetStatus forces a new native read; if that read fails, the
        ' earlier cached values stay in place.
        _read_flag = False
        GetStatus()
    End Sub

    ''' <summary>
    ''' The cached attributes pick which System.IO check runs; the existence check itself is fresh
    ''' on each call.
    ''' </summary>
    Public Overrides ReadOnly Property Exists() As Boolean
        Get
            If IsDirectory = True Then
                Return Directory.Exists(FullPath)
            Else
                Return File.Exists(FullPath)
            End If
        End Get
    End Property

    Public Overrides ReadOnly Property FullName() As String
        Get
            Return FullPath
        End Get
    End Property
    Public Overrides ReadOnly Property Name() As String
        Get
            ' GetFileName returns the last path part, so C:\a\b.txt gives b.txt and a path ending
            ' in a separator gives an empty string.
            Return System.IO.Path.GetFileName(FullName)
        End Get
    End Property

    Public ReadOnly Property IsMtpDevice() As Boolean
        Get
            ' Not cached: this property and every setter call the native device check again.
            Return FentaToCheckDevicePathName(FullPath)
        End Get
    End Property

    Public ReadOnly Property IsDirectory() As Boolean
        Get
            GetStatus()
            If (_attributes And FileAttributes.Directory) = FileAttributes.Directory Then
                Return True
            End If
            Return False
        End Get
    End Property

    Public Overridable Property Attributes() As FileAttributes
        Get
            GetStatus()
            Return _attributes
        End Get
        Set(ByVal value As FileAttributes)
            ' Writes are skipped for device paths and directories, which leaves the cache
            ' unchanged; no error is raised.
            If IsMtpDevice = False Then
                If IsDirectory = False Then
                    _attributes = value
                    System.IO.File.SetAttributes(FullPath, _attributes)
                End If
            End If
        End Set
    End Property

    Public ReadOnly Property IsValidCreationTime() As Boolean
        Get
            ' A time equal to file time zero, seen in local time, counts as invalid. The cached
            ' field is read without calling GetStatus, so the result depends only on what was
            ' stored earlier.
            If _creation_time.ToLocalTime.CompareTo(DateTime.FromFileTime(0)) <> 0 Then
                Return True
            End If
            Return False
        End Get
    End Property

    Public Overridable Property CreationTimeUtc() As DateTime
        Get
            GetStatus()
            Return _creation_time
        End Get
        Set(ByVal value As DateTime)
            If IsMtpDevice = False Then
                ' The value is stored as given, with no UTC conversion, so callers pass a UTC
                ' time.
                _creation_time = value
                If IsDirectory = True Then
                    System.IO.Directory.SetCreationTimeUtc(FullPath, _creation_time)
                Else
                    System.IO.File.SetCreationTimeUtc(FullPath, _creation_time)
                End If
            End If
        End Set
    End Property

    Public Overridable Property CreationTime() As DateTime
        Get
            GetStatus()
            Return _creation_time.ToLocalTime()
        End Get
        Set(ByVal value As DateTime)
            If IsMtpDevice = False Then
                ' The local value is converted before storing; at UTC+9, 12:00 local is kept and
                ' written as 03:00 UTC.
                _creation_time = value.ToUniversalTime()
                If IsDirectory = True Then
                    System.IO.Directory.SetCreationTimeUtc(FullPath, _creation_time)
                Else
                    System.IO.File.SetCreationTimeUtc(FullPath, _creation_time)
                End If
            End If
        End Set
    End Property

    Public ReadOnly Property IsValidLastAccessTime() As Boolean
        Get
            ' Same zero-time test as IsValidCreationTime, and it also reads the field without a
            ' status read.
            If _last_access_time.ToLocalTime.CompareTo(DateTime.FromFileTime(0)) <> 0 Then
                Return True
            End If
            Return False
        End Get
    End Property


    Public Overridable Property LastAccessTimeUtc() As DateTime
        Get
            GetStatus()
            Return _last_access_time
        End Get
        Set(ByVal value As DateTime)
            If IsMtpDevice = False Then
                ' Stored as given; the cached attributes choose between the directory API and the
                ' file API.
                _last_access_time = value
                If IsDirectory = True Then
                    System.IO.Directory.SetLastAccessTimeUtc(FullPath, _last_access_time)
                Else
                    System.IO.File.SetLastAccessTimeUtc(FullPath, _last_access_time)
                End If
            End If
        End Set
    End Property

    Public Overridable Property LastAccessTime() As DateTime
        Get
            GetStatus()
            ' Returns the UTC cache converted to local time, so the result shifts with the
            ' machine's time zone.
            Return _last_access_time.ToLocalTime()
        End Get
        Set(ByVal value As DateTime)
            If IsMtpDevice = False Then
                _last_access_time = value.ToUniversalTime()
                If IsDirectory = True Then
                    System.IO.Directory.SetLastAccessTimeUtc(FullPath, _last_access_time)
                Else
                    System.IO.File.SetLastAccessTimeUtc(FullPath, _last_access_time)
                End If
            End If
        End Set
    End Property
    Public ReadOnly Property IsValidLastWriteTime() As Boolean
        Get
            ' Same zero-time test, applied to the last write time.
            If _last_write_time.ToLocalTime.CompareTo(DateTime.FromFileTime(0)) <> 0 Then
                Return True
            End If
            Return False
        End Get
    End Property

    Public Overridable Property LastWriteTimeUtc() As DateTime
        Get
            ' Reads status once if needed, then returns the stored UTC value unchanged.
            GetStatus()
            Return _last_write_time
        End Get
        Set(ByVal value As DateTime)
            If IsMtpDevice = False Then
                _last_write_time = value
                If IsDirectory = True Then
                    System.IO.Directory.SetLastWriteTimeUtc(FullPath, _last_write_time)
                Else
                    System.IO.File.SetLastWriteTimeUtc(FullPath, _last_write_time)
                End If
            End If
        End Set
    End Property

    Public Overridable Property LastWriteTime() As DateTime
        Get
            GetStatus()
            Return _last_write_time.ToLocalTime()
        End Get
        Set(ByVal value As DateTime)
            If IsMtpDevice = False Then
                ' Converted to UTC before storing, as the other local-time setters do.
                _last_write_time = value.ToUniversalTime()
                If IsDirectory = True Then
                    System.IO.Directory.SetLastWriteTime(FullPath, _last_write_time)
                Else
                    System.IO.File.SetLastWriteTimeUtc(FullPath, _last_write_time)
                End If
            End If
        End Set
    End Property


End Class
End Namespace
