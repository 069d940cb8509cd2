Imports System.IO
Imports System.Xml.Serialization

''' <summary>
''' 環境設定ファイル（プログラムのフォルダの config.xml）の読み書き
''' </summary>
Public Class clsConfig

    Public Const CONFIG_FILE As String = "config.xml"

    Private ReadOnly Property FilePath As String
        Get
            ' The file sits beside the executable, so every user of this installation shares one
            ' config.
            Return Path.Combine(Application.StartupPath, CONFIG_FILE)
        End Get
    End Property

    ''' <summary>
    ''' 環境設定を読み込む。ファイルが無いときは既定値を返し、壊れているときは例外を投げる。
    ''' </summary>
    Public Function Load() As Config
        ' A missing file is not created here; the defaults live only in memory until Save is
        ' called, and SaveFolder is empty rather than Nothing.
        If Not File.Exists(FilePath) Then
            Dim objConfig As New Config
            objConfig.FolderInfo = New FolderInfo
            objConfig.FolderInfo.SaveFolder = String.Empty
            objConfig.InitialInfo = New InitialInfo
            objConfig.DeviceList = New List(Of Device)
            Return objConfig
        End If
        Using sr As New StreamReader(FilePath, System.Text.Encoding.UTF8)
            ' Malformed XML makes Deserialize throw, which frmMain reports as a broken config;
            ' unlike the default branch, members absent from the XML stay Nothing because Config
            ' has no initialisers.
            Return CType(New XmlSerializer(GetType(Config)).Deserialize(sr), Config)
        End Using
    End Function

    ''' <summary>
    ''' 環境設定を保存する
    ''' </summary>
    Public Sub Save(ByVal pConfig As Config)
        ' False truncates any existing file; the UTF-8 encoding matches what Load reads.
        Using sw As New StreamWriter(FilePath, False, System.Text.Encoding.UTF8)
            Call New XmlSerializer(GetType(Config)).Serialize(sw, pConfig)
        End Using
    End Sub

End Class

Public Class Config
    Public FolderInfo As FolderInfo '■データフォルダ
    Public InitialInfo As InitialInfo '■初期値
    Public DeviceList As List(Of Device) '■調査用端末
End Class

Public Class FolderInfo
    Public SaveFolder As String 'データフォルダ
End Class

Public Class InitialInfo
    Public InitialUse As Boolean '初期値として使用する
    Public OfficeName As String '所属事務所名
    Public OfficeRegistName As String '登録先
    Public OfficeRegistNo As String '登録番号
    Public EngineerName As String '氏名
    Public EngineerType As Integer '建築士資格種別（1～3）
    Public EngineerRegistName As String '建築士登録先
    Public EngineerRegistType As Integer '建築士登録種別（1～2）
    Public EngineerRegistNo As String '建築士登録番号
    Public LectureInstitution As String '講習受講機関
    Public CertificateNo As String '修了証明書番号
End Class

Public Class Device
    Public Name As String '端末名称
End Class
