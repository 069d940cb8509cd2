''' <summary>
''' Stand-in for the licence check component (Activation.dll), which cannot be had here.
''' It always refuses: no key, setting or date makes Check return True.
''' </summary>
Namespace Activation

    Public Class Activation

        ''' <summary>
        ''' ライセンスを確認する（代替品は常に拒否する）
        ''' </summary>
        Public Function Check(ByVal pKey As String) As Boolean
            Return False
        End Function

    End Class

End Namespace
