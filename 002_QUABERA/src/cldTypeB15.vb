''' <summary>
''' 点検 タイプB フォーム１５
''' </summary>
Public Class cldTypeB15
    Inherits QUABERA.cldBase


    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        ' Passes the base class input type B and this section's heading text before the designer
        ' builds the controls.
        Call MyBase.New(clsConst.InputType.B, "【１６】 バルコニー(及び共用廊下)(雨水)")
        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()


        '基本クラスの初期化を実行します。
        Call AddEvent()


    End Sub


#Region "メソッド"
    ''' <summary>
    ''' 画面の値をレコードに置き換える
    ''' </summary>
    ''' <param name="pData">レコード</param>
    Public Overrides Sub Save(ByVal pData As Inspection)
        ' Builds a fresh record instead of editing the existing one, so any field not set below is
        ' left at its default.
        Dim wData As New B15
        With wData
            ' Maps the four result buttons to 1–4; if none is checked, the result is stored as 0.
            If Me.Result1.Checked = True Then
                .Result = 1
            ElseIf Me.Result2.Checked = True Then
                wData.Result = 2
            ElseIf Me.Result3.Checked = True Then
                wData.Result = 3
            ElseIf Me.Result4.Checked = True Then
                wData.Result = 4
            Else
                .Result = 0
            End If

            If Me.Check1_1.Checked = True Then
                .Check1 = 1
            ElseIf Me.Check1_2.Checked = True Then
                .Check1 = 2
                ' The four direction flags are stored only when the second option is chosen; for
                ' any other choice they keep their defaults, so earlier ticks are lost.
                .Check1_a_E = Check1_a_E.Checked
                .Check1_a_W = Check1_a_W.Checked
                .Check1_a_S = Check1_a_S.Checked
                .Check1_a_N = Check1_a_N.Checked
            Else
                .Check1 = 0
            End If
            ' Copies the photos from the previous record so replacing it does not drop them.
            If Not pData.B15 Is Nothing Then .Photos = pData.B15.Photos


            .Bikou = Bikou.Text

        End With

        ' Replaces the whole record with the new one.
        pData.B15 = wData

    End Sub

    ''' <summary>
    ''' レコードを画面に反映
    ''' </summary>
    ''' <param name="pData">レコード</param>
    Public Overrides Sub Read(ByVal pData As Inspection)
        ' With no record, it returns without touching the controls, which keep whatever they
        ' already show.
        If pData Is Nothing OrElse pData.B15 Is Nothing Then Exit Sub
        Dim wData As B15 = pData.B15

        With wData
            ' A value outside 1–4, such as 0, checks no button and leaves the current selection as
            ' it is.
            Select Case .Result
                Case 1
                    Me.Result1.Checked = True
                Case 2
                    Me.Result2.Checked = True
                Case 3
                    Me.Result3.Checked = True
                Case 4
                    Me.Result4.Checked = True
            End Select

            Select Case .Check1
                Case 1
                    Me.Check1_1.Checked = True
                Case 2
                    Me.Check1_2.Checked = True
                    ' Like Save, the direction flags are restored only for choice 2.
                    Check1_a_E.Checked = .Check1_a_E
                    Check1_a_W.Checked = .Check1_a_W
                    Check1_a_S.Checked = .Check1_a_S
                    Check1_a_N.Checked = .Check1_a_N
            End Select

            Bikou.Text = .Bikou

        End With

    End Sub
#End Region




End Class
