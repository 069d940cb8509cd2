''' <summary>
''' 写真データ（部位ごとの Photos に保存される）
''' </summary>
Public Class Photo
    Public SelPict As Boolean '選択
    Public FileName As String 'ファイル名
    Public DataComment As String '黒板情報
    Public InputComment As String '備考
    Public Check As Integer '調査項目
    Public CheckState As String '劣化事項の状態
    Public Check_e As Boolean '東
    Public Check_w As Boolean '西
    Public Check_s As Boolean '南
    Public Check_n As Boolean '北
    Public Check_1 As String
    Public Check_2 As String
    Public Check_3 As String
    Public Check_4 As String
    Public Check_5 As String '横断面図・縦断面図
    Public NaiGai As String '黒板単位　内側か外側か
End Class
