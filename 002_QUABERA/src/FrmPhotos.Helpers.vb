' Partial form helpers: an enum for single versus double clicks on the photo list tab, an enum of
' column identifiers, and text helpers. UnionString joins strings with " , ", and the two
' SelectMax overloads compare numeric strings and keep the larger value.
Option Strict Off

Imports QUABERA.TORNETRO_Def
Imports QUABERA.NendoUtility
Imports QUABERA.CommonConst
Imports ExcelCreator.Creator

Partial Public Class FrmPhotos
    Inherits System.Windows.Forms.Form

#Region " 列挙型　"
    '写真一覧タブのマウス操作
    Public Enum MouseEvent
        SingleClick
        DoubleClick
    End Enum

    '実際の列名
    Public Enum eCol
        選択
        写真
        黒板情報
        備考
        ファイル名
        Check
        CheckState
        Check_e    '東
        Check_w    '西
        Check_s    '南
        Check_n    '北
        Check_1
        Check_2
        Check_3
        Check_4
        Check_5
        NaiGai     '黒板単位　内側か外側か
    End Enum
#End Region

#Region "　UnionString()"
    ''' <summary>
    ''' 文字列を , で連結する
    ''' </summary>
    Private Function UnionString(ByVal pBaseStr As String, ByVal pAddStr As String) As String
        Dim ret As String = String.Empty

        If pBaseStr = String.Empty Then
            ret = pAddStr
        Else
            ' An empty base returns the added text unchanged, and an empty addition leaves the
            ' base as is, so "a" and "b" give "a , b".
            ret = pBaseStr + IIf(pAddStr = String.Empty, "", " , " + pAddStr)
        End If
        Return ret
    End Function
#End Region
#Region "　SelectMax"
    Private Function SelectMax(ByVal pBaseVal As String, ByVal pAddVal As String) As String
        Dim result As String = "0"
        Dim dBase As Double
        Dim dAdd As Double

        ' Text that does not parse, including empty text, counts as 0, so "abc" against "-1"
        ' yields "0".
        If Double.TryParse(pBaseVal, dBase) = False Then
            dBase = 0
        End If
        If Double.TryParse(pAddVal, dAdd) = False Then
            dAdd = 0
        End If

        ' A tie goes to the added value, and the result is re-rendered by Double.ToString, so
        ' "5.0" comes back as "5".
        If dBase > dAdd Then
            result = dBase.ToString
        Else
            result = dAdd.ToString
        End If

        Return result
    End Function

    ''' <summary>
    ''' Updates the caller's variables in place; pBaseTxt is replaced only when the added value is
    ''' greater or equal, so ("3","x","7","y") leaves "7" and "y".
    ''' </summary>
    Private Sub SelectMax(ByRef pBaseVal As String, ByRef pBaseTxt As String, ByVal pAddVal As String, ByVal pAddTxt As String)
        Dim dBase As Double
        Dim dAdd As Double

        If Double.TryParse(pBaseVal, dBase) = False Then
            dBase = 0
        End If
        If Double.TryParse(pAddVal, dAdd) = False Then
            dAdd = 0
        End If

        If dBase > dAdd Then
            pBaseVal = dBase.ToString
        Else
            pBaseVal = dAdd.ToString
            pBaseTxt = pAddTxt
        End If
    End Sub
#End Region

End Class
