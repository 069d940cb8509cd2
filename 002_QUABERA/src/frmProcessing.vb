' Shows a topmost window over the calling form, which the public constructor stores for Load to
' use.
Imports System

Public Class frmProcessing
    Private fOwner As Form  '呼び出し元画面

    Private Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' Load reads this owner's location and size, so a Nothing owner fails there.
    ''' </summary>
    Public Sub New(ByVal pOwner As Form)
        Me.New()
        fOwner = pOwner
    End Sub

    Private Sub frmProcessing_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '親画面をセンターにする設定
        Me.StartPosition = FormStartPosition.CenterParent
        Me.Location = New Point(fOwner.Location.X + (fOwner.Width - Me.Width) / 2, _
                                fOwner.Location.Y + (fOwner.Height - Me.Height) / 2)

        '最前面表示
        Me.TopMost = True

        ' Replaces the centred position: copying the owner's location and size makes this window
        ' cover the owner exactly.
        Me.Location = fOwner.Location
        Me.Height = fOwner.Height
        Me.Width = fOwner.Width
    End Sub

End Class
