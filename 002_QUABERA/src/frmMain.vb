''' <summary>
''' メイン画面
''' </summary>
Public Class frmMain

End Class
