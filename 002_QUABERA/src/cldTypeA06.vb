''' <summary>
''' Moves the answers for item 6 (inner wall, structural) between this screen's radio buttons and
''' text boxes and the A06 record held on an Inspection. Save turns each radio group into a numeric
''' code and replaces pData.A06 with a fresh record. Read does the reverse, checking the button that
''' matches each stored code. Both methods use the same codes: 1 and 2 for the 無し/有り pairs, 0 for
''' nothing chosen, and the detail text fields are stored only with code 2. A code changed in one
''' method must change in the other.
''' </summary>
Public Class cldTypeA06

    Public Sub New()
        ' The base receives input type A and the caption shown for this item.
        MyBase.New(clsConst.InputType.A, "【 ６ 】 内壁(構造)")

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.AddEvent()
    End Sub
    ''' <summary>
    ''' A new A06 is built instead of editing the old one, so any field not set below keeps its
    ''' default. Only Photos is carried over from the previous record.
    ''' </summary>
    Public Overrides Sub Save(pData As Inspection)
        Dim dt As New A06
        ' Select Case True takes the first Case whose Checked is True, so the codes follow button
        ' order; for example, Result3 checked gives Result = 3.
        Select Case True
            Case Result1.Checked
                '  有り
                dt.Result = 1
            Case Result2.Checked
                '  無し
                dt.Result = 2
            Case Result3.Checked
                '  調査できなかった
                dt.Result = 3
            Case Result4.Checked
                '  対象部位なし
                dt.Result = 4
            Case Else
                '  未設定
                dt.Result = 0
        End Select
        Select Case True
            Case Check1_1.Checked
                '  無し
                dt.Check1 = 1
            Case Check1_2.Checked
                '  有り
                dt.Check1 = 2
                ' The text boxes are saved only with code 2; with code 1 they stay at their
                ' defaults even if they hold text.
                dt.Check1_a = Check1_a.Text
                dt.Check1_b = Check1_b.Text
            Case Else
                '  未選択
                dt.Check1 = 0
        End Select
        Select Case True
            Case Check2_1.Checked
                '  無し
                dt.Check2 = 1
            Case Check2_2.Checked
                '  有り
                dt.Check2 = 2
                dt.Check2_a = Check2_a.Text
                dt.Check2_b = Check2_b.Text
            Case Else
                '  未選択
                dt.Check2 = 0
        End Select
        Select Case True
            Case Check3_1.Checked
                '  無し
                dt.Check3 = 1
            Case Check3_2.Checked
                '  有り
                dt.Check3 = 2
                dt.Check3_a = Check3_a.Text
                ' The sub-choices b and c are stored only when Check3 is 2, each as 1 or 2, or 0
                ' when neither button is checked.
                Select Case True
                    Case Check3_b1.Checked
                        dt.Check3_b = 1
                    Case Check3_b2.Checked
                        dt.Check3_b = 2
                    Case Else
                        dt.Check3_b = 0
                End Select
                Select Case True
                    Case Check3_c1.Checked
                        dt.Check3_c = 1
                    Case Check3_c2.Checked
                        dt.Check3_c = 2
                    Case Else
                        dt.Check3_c = 0
                End Select
            Case Else
                '  未選択
        End Select
        Select Case True
            Case Check4_1.Checked
                '  無し
                dt.Check4 = 1
            Case Check4_2.Checked
                '  有り
                dt.Check4 = 2
                dt.Check4_a = Check4_a.Text
            Case Else
                '  未選択
                dt.Check4 = 0
        End Select
        Select Case True
            Case Check5_1.Checked
                '  無し
                dt.Check5 = 1
            Case Check5_2.Checked
                '  有り
                dt.Check5 = 2
                dt.Check5_a = Check6_a.Text
            Case Else
                '  未選択
        End Select

        ' Photos are not edited on this screen, so they are copied from the existing record before
        ' it is replaced. On a first save there is no record, and Photos keeps its default.
        If pData.A06 IsNot Nothing Then
            dt.Photos = pData.A06.Photos
        End If

        dt.Bikou = Bikou.Text

        pData.A06 = dt
    End Sub
    ''' <summary>
    ''' Only ever sets Checked to True or fills text, and never clears a control. A stored 0
    ''' therefore leaves that group as it already was on the form.
    ''' </summary>
    Public Overrides Sub Read(pData As Inspection)
        ' With no inspection or no saved item 6, every control is left untouched.
        If pData Is Nothing OrElse pData.A06 Is Nothing Then
            Exit Sub
        End If
        With pData.A06
            '  劣化事象
            Select Case .Result
                Case 1
                    '  有り
                    Result1.Checked = True
                Case 2
                    '  無し
                    Result2.Checked = True
                Case 3
                    '  調査できなかった
                    Result3.Checked = True
                Case 4
                    '  対象部位なし
                    Result4.Checked = True
                ' Any code below 0 or above 4 comes back as "no target part". 0, saved when
                ' nothing was chosen, leaves the result unchosen.
                Case Is < 0, Is > 4
                    '  対象部位なし
                    Result4.Checked = True
            End Select
            Select Case .Check1
                Case 1
                    '  ない
                    Check1_1.Checked = True
                Case 2
                    '  ある
                    Check1_2.Checked = True
                    ' Text is filled only for code 2, matching how Save stores it.
                    Check1_a.Text = .Check1_a
                    Check1_b.Text = .Check1_b
            End Select
            Select Case .Check2
                Case 1
                    '  ない
                    Check2_1.Checked = True
                Case 2
                    '  ある
                    Check2_2.Checked = True
                    Check2_a.Text = .Check2_a
                    Check2_b.Text = .Check2_b
            End Select
            Select Case .Check3
                Case 1
                    '  ない
                    Check3_1.Checked = True
                Case 2
                    '  ある
                    Check3_2.Checked = True
                    Check3_a.Text = .Check3_a
                    ' These nested codes are read only under Check3 = 2, since Save writes them
                    ' only there; 0 checks neither sub-button.
                    Select Case .Check3_b
                        Case 1
                            '  ない
                            Check3_b1.Checked = True
                        Case 2
                            '  ある
                            Check3_b2.Checked = True
                    End Select
                    Select Case .Check3_c
                        Case 1
                            '  ない
                            Check3_c1.Checked = True
                        Case 2
                            '  ある
                            Check3_c2.Checked = True
                    End Select
            End Select
            Select Case .Check4
                Case 1
                    '  ない
                    Check4_1.Checked = True
                Case 2
                    '  ある
                    Check4_2.Checked = True
                    Check4_a.Text = .Check4_a
            End Select
            Select Case .Check5
                Case 1
                    '  ない
                    Check5_1.Checked = True
                Case 2
                    '  ある
                    Check5_2.Checked = True
                    Check6_a.Text = .Check5_a
            End Select
            '  備考
            Bikou.Text = .Bikou
        End With
    End Sub
End Class
