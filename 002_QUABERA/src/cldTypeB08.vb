' Maps this panel's radio buttons and text boxes to a B08 record on an Inspection and back. Save
' builds a new B08 from the controls, keeps the photos from any earlier record, and replaces
' pData.B08. Read loads a stored record back into the controls. Both methods use the same Result
' codes 1–4 and Check1 codes 1–2, so a change in one must match the other.
Partial Public Class cldTypeB08
    Inherits QUABERA.cldBase

#Region "デザイナーでの宣言　no08 天井"


#End Region


    Public Sub New()

        '基本クラス
        MyBase.New(clsConst.InputType.B, "【 ８ 】 天井(構造)")

        'デザイナー
        InitializeComponent()

        'イベント追加
        AddEvent()
    End Sub


    ''' <summary>データ退避用</summary>
    ''' <param name="pData"></param>
    Public Overrides Sub Save(ByVal pData As Inspection)

        '保存用データ
        Dim saveData As New B08

        With saveData

            ' Select Case True takes the first checked button; with none checked, the code is 0.
            Select Case True
                Case Result1.Checked    '有り
                    .Result = 1
                Case Result2.Checked    '無し
                    .Result = 2
                Case Result3.Checked    '調査できなかった
                    .Result = 3
                Case Result4.Checked    '対象部位なし
                    .Result = 4
                Case Else
                    .Result = 0
            End Select

            Select Case True

                Case Check1_1.Checked   'ア　無し
                    .Check1 = 1
                Case Check1_2.Checked   'イ　有り
                    .Check1 = 2
                    ' The Check1_a text is saved only for code 2.
                    .Check1_a = Check1_a.Text
                Case Else
                    .Check1 = 0
            End Select

            '写真
            If pData.B08 IsNot Nothing Then
                ' This panel does not edit photos, so they are copied from the old record; without
                ' this, each save would drop them.
                .Photos = pData.B08.Photos
            End If


            .Bikou = Bikou.Text
        End With

        pData.B08 = saveData
    End Sub

    ''' <summary>再設定</summary>
    ''' <param name="pData"></param>
    Public Overrides Sub Read(ByVal pData As Inspection)

        If pData Is Nothing OrElse pData.B08 Is Nothing Then
            Exit Sub
        End If

        With pData.B08

            ' A code of 0 or any unknown value leaves the buttons as they are.
            Select Case .Result
                Case 1 '有り
                    Result1.Checked = True
                Case 2    '無し
                    Result2.Checked = True
                Case 3   '調査できなかった
                    Result3.Checked = True
                Case 4   '対象部位なし
                    Result4.Checked = True
            End Select
            Select Case .Check1
                Case 1
                    Check1_1.Checked = True
                Case 2
                    Check1_2.Checked = True
                    Check1_a.Text = .Check1_a
            End Select

            Bikou.Text = .Bikou
        End With
    End Sub


End Class
