''' <summary>
''' Moves the answers for inspection item B23 between this input form and an Inspection record. Save
''' turns the checked radio buttons into codes 1 to 4 and 1 to 2, with 0 meaning none checked, and
''' stores the text boxes alongside them. Read does the reverse, selecting the radio buttons and
''' filling the text boxes from a stored record.
''' </summary>
Public Class cldTypeB23

    Public Sub New()
        MyBase.New(clsConst.InputType.B, "【２３】 オプション給排水設備・電気設備・ガス設備")

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '基本のイベントを追加
        AddEvent()
    End Sub


    ''' <summary>
    ''' Builds a new B23 from the controls and then replaces pData.B23 with it, so any field not set
    ''' here takes the new object's default.
    ''' </summary>
    Public Overrides Sub Save(ByVal pData As Inspection)
        Dim t As New B23

        ' Select Case True takes the first case that is true, so if Result2 and Result3 were both
        ' checked, 2 would be stored.
        Select Case True
            Case Result1.Checked
                t.Result = 1
            Case Result2.Checked
                t.Result = 2
            Case Result3.Checked
                t.Result = 3
            Case Result4.Checked
                t.Result = 4
            Case Else
                t.Result = 0
        End Select
        '場所
        t.Check1_loc = Check1_loc.Text

        'aとbのチェック
        Select Case True
            Case Check1_1.Checked
                t.Check1 = 1
            ' The a and b text is saved only for choice 2, so with choice 1 or no choice, earlier
            ' text is not kept.
            Case Check1_2.Checked
                t.Check1 = 2
                t.Check1_a = Check1_a.Text
                t.Check1_b = Check1_b.Text
            Case Else
                t.Check1 = 0
        End Select

        Select Case True
            Case Check2_1.Checked
                t.Check2 = 1
            Case Check2_2.Checked
                t.Check2 = 2
                t.Check2_a = Check2_a.Text
                t.Check2_b = Check2_b.Text
            Case Else
                t.Check2 = 0
        End Select

        'カメラ
        If pData.B23 IsNot Nothing Then
            t.Photos = pData.B23.Photos
        End If

        '備考
        t.Bikou = Bikou.Text

        pData.B23 = t
    End Sub

    Public Overrides Sub Read(ByVal pData As Inspection)
        If pData Is Nothing OrElse pData.B23 Is Nothing Then Exit Sub
        With pData.B23

            '有りなしチェック
            Select Case .Result
                Case 1
                    Result1.Checked = True
                Case 2
                    Result2.Checked = True
                Case 3
                    Result3.Checked = True
                Case 4
                    Result4.Checked = True
                Case Else
                    ' Any stored value outside 1 to 4, including the 0 that Save writes when
                    ' nothing is selected, shows no result chosen, so reading then saving keeps 0.
                    Result1.Checked = False
                    Result2.Checked = False
                    Result3.Checked = False
                    Result4.Checked = False
            End Select

            '場所
            Check1_loc.Text = .Check1_loc

            'aとbのチェック
            Select Case .Check1
                Case 1
                    Check1_1.Checked = True
                Case 2
                    Check1_2.Checked = True
                    Check1_a.Text = .Check1_a
                    Check1_b.Text = .Check1_b
            End Select

            '判定
            Select Case .Check2
                Case 1
                    Check2_1.Checked = True
                Case 2
                    Check2_2.Checked = True
                    Check2_a.Text = .Check2_a
                    Check2_b.Text = .Check2_b
            End Select

            '備考
            Bikou.Text = .Bikou

        End With
    End Sub


End Class
