''' <summary>
''' 帳票選択用のツリービュー。チェックボックスをダブルクリックすると、標準の TreeView では表示だけが
''' 切り替わって AfterCheck が起きない（親子のチェックがずれる）ので、そのダブルクリックを捨てる。
''' </summary>
Public Class clsTreeViewEx
    Inherits System.Windows.Forms.TreeView

    Private Const WM_LBUTTONDBLCLK As Integer = &H203

    Protected Overrides Sub WndProc(ByRef m As Message)
        If m.Msg = WM_LBUTTONDBLCLK Then
            Dim lp As Integer = m.LParam.ToInt32()
            ' LParam packs the client x in the low word and y in the high word; only double clicks
            ' on the checkbox are swallowed.
            If Me.HitTest(lp And &HFFFF, lp >> 16).Location = TreeViewHitTestLocations.StateImage Then
                Return
            End If
        End If
        MyBase.WndProc(m)
    End Sub

End Class
