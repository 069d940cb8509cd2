''' <summary>
''' Copies the answers in this inspection-item panel to and from the B17 record of an Inspection.
''' Save builds a new record from the radio buttons and text boxes, carrying over the existing
''' photos, and replaces the old one. Read does the reverse, setting the controls from stored codes.
''' Each group is stored as a code 1–n, or 0 when nothing is checked.
''' </summary>
Public Class cldTypeB17
    Inherits cldBase

#Region " 初期処理 "

    '
    ' コンストラクタ
    '--------------------------------------------------------------------
    Public Sub New()
        MyBase.New(clsConst.InputType.B, clsConst.TypeB_Inspection17)
        InitializeComponent()
        ' InitializeComponent runs first, so the designer controls already exist when AddEvent is
        ' called.
        AddEvent()
    End Sub

#End Region

#Region " オーバーライドされたクラス "

    '
    ' データの保存
    '--------------------------------------------------------------------
    Public Overrides Sub Save(pData As Inspection)
        ' A fresh record is built on every save, so anything not set below keeps its default
        ' value.
        Dim pField As New B17
        '' 調査結果
        With pField
            ' Select Case True takes the first checked button in this order; with none checked the
            ' code is 0.
            Select Case True
                Case Result1.Checked '' 有り
                    .Result = 1
                Case Result2.Checked '' 無し
                    .Result = 2
                Case Result3.Checked '' 調査できなかった
                    .Result = 3
                Case Result4.Checked '' 対象部位なし
                    .Result = 4
                Case Else
                    .Result = 0
            End Select
        End With

        '' 天井点検口等の有無
        With pField
            Select Case True
                Case Select1_1.Checked '' 無し
                    .Check1 = 1
                Case Select1_2.Checked '' 有り
                    .Check1 = 2
                Case Select1_3.Checked '' 不要
                    .Check1 = 3
                Case Else
                    .Check1 = 0
            End Select
        End With

        '' 天井の雨漏りの跡
        With pField
            Select Case True
                Case Check2_1.Checked '' 無し
                    .Check2 = 1
                Case Check2_2.Checked '' 有り
                    .Check2 = 2
                    ' The text box is stored only when the second button is checked, and otherwise
                    ' stays at its default.
                    .Check2_a = Check2_a.Text
                Case Else
                    .Check2 = 0
            End Select
        End With

        ' The new record replaces the old one, so without this copy the saved photos would be
        ' lost.
        If (Not pData.B17 Is Nothing) Then
            '' 画像情報を退避
            pField.Photos = pData.B17.Photos
        End If
        pField.Bikou = Bikou.Text   '' 備考欄

        pData.B17 = pField

    End Sub


    '
    ' データの読込
    ' 引数：pData = 検査データ
    '--------------------------------------------------------------------
    Public Overrides Sub Read(pData As Inspection)
        ' With no data the controls are left untouched.
        If (pData Is Nothing) Then Return
        If (pData.B17 Is Nothing) Then Return

        With pData.B17
            '' 調査結果
            Select Case .Result
                Case 1 '' 有り
                    Result1.Checked = True
                Case 2 '' 無し
                    Result2.Checked = True
                Case 3 '' 調査できなかった
                    Result3.Checked = True
                Case 4 '' 対象部位なし
                    Result4.Checked = True
            End Select

            '' 天井点検口等の有無
            Select Case .Check1
                Case 1 '' 無し
                    Select1_1.Checked = True
                Case 2 '' 有り
                    Select1_2.Checked = True
                Case 3 '' 不要
                    Select1_3.Checked = True
            End Select

            '' 天井の雨漏りの跡
            Select Case .Check2
                Case 1 '' 無し
                    Check2_1.Checked = True
                Case 2 '' 有り
                    Check2_2.Checked = True
                    ' The text is restored only for code 2, matching Save.
                    Check2_a.Text = .Check2_a
            End Select

            ' 備考
            Bikou.Text = .Bikou
        End With
    End Sub

#End Region

End Class
