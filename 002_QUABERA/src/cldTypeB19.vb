''' <summary>
''' Moves one inspection section's answers between on-screen controls and the B19 record held on an
''' Inspection. The constructor passes input type B and a title to the base class, creates the
''' controls, and only then calls AddEvent. Save builds a new B19 from the radio buttons, the
''' direction check boxes and the remarks text, keeps any photos already stored, and replaces
''' pData.B19. Read does the reverse and returns early when there is nothing to load.
''' </summary>
Public Class cldTypeB19
    Inherits cldBase

    Public Sub New()
        MyBase.New(clsConst.InputType.B, "【２０】 屋根(雨水)")


        '   この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '   InitializeComponent() 呼び出しの後で初期化処理を追加します。
        AddEvent()
    End Sub

#Region "保存"

    Public Overrides Sub Save(pData As Inspection)
        '   データオブジェクトを作成
        Dim pSave As New B19

        '   調査結果
        With pSave
            ' Select Case True takes the first checked button in the listed order, so Result3
            ' checked gives 3; with no button checked, Result is 0.
            Select Case True
                Case Result1.Checked : .Result = 1
                Case Result2.Checked : .Result = 2
                Case Result3.Checked : .Result = 3
                Case Result4.Checked : .Result = 4
                Case Else : .Result = 0
            End Select
        End With

        '   調査・点検結果　①
        With pSave
            Select Case True
                Case Check1_1.Checked : .Check1 = 1
                ' The four direction flags are copied only when option 2 is chosen; under option 1
                ' or no choice they are left unset on the new object.
                Case Check1_2.Checked
                    .Check1 = 2
                    .Check1_a_E = Check1_a_E.Checked
                    .Check1_a_W = Check1_a_W.Checked
                    .Check1_a_S = Check1_a_S.Checked
                    .Check1_a_N = Check1_a_N.Checked
                Case Else : .Check1 = 0
            End Select
        End With
        '   調査・点検結果　②
        With pSave
            Select Case True
                Case Check2_1.Checked : .Check2 = 1
                Case Check2_2.Checked
                    .Check2 = 2
                    .Check2_a_E = Check2_a_E.Checked
                    .Check2_a_W = Check2_a_W.Checked
                    .Check2_a_S = Check2_a_S.Checked
                    .Check2_a_N = Check2_a_N.Checked
                Case Else : .Check2 = 0
            End Select
        End With

        '   写真
        '   登録済みの写真を引き継ぐ
        If pData.B19 IsNot Nothing Then
            ' Photos are not edited here, so the earlier record's list is carried over; otherwise
            ' replacing B19 would lose them.
            pSave.Photos = pData.B19.Photos
        End If

        '   備考
        pSave.Bikou = Bikou.Text

        '   データオブジェクトをInspectionに登録
        pData.B19 = pSave
    End Sub

#End Region

#Region "読込"

    Public Overrides Sub Read(pData As Inspection)
        ' With no saved record, the controls keep their current state.
        If pData Is Nothing OrElse pData.B19 Is Nothing Then Exit Sub

        With pData.B19
            '   調査結果
            Select Case .Result
                ' A stored value outside 1–4, such as the 0 that Save writes when nothing was
                ' chosen, checks no button.
                Case 1 : Result1.Checked = True
                Case 2 : Result2.Checked = True
                Case 3 : Result3.Checked = True
                Case 4 : Result4.Checked = True
            End Select

            '   調査・点検結果　①
            Select Case .Check1
                Case 1 : Check1_1.Checked = True
                ' As in Save, the direction boxes are restored only for value 2.
                Case 2
                    Check1_2.Checked = True
                    Check1_a_E.Checked = .Check1_a_E
                    Check1_a_W.Checked = .Check1_a_W
                    Check1_a_S.Checked = .Check1_a_S
                    Check1_a_N.Checked = .Check1_a_N
            End Select

            '   調査・点検結果　②
            Select Case .Check2
                Case 1 : Check2_1.Checked = True
                Case 2
                    Check2_2.Checked = True
                    Check2_a_E.Checked = .Check2_a_E
                    Check2_a_W.Checked = .Check2_a_W
                    Check2_a_S.Checked = .Check2_a_S
                    Check2_a_N.Checked = .Check2_a_N
            End Select

            '   備考
            Bikou.Text = .Bikou
        End With

    End Sub

#End Region

End Class
