''' <summary>
''' A Windows Forms input panel for section B05 of an inspection. It passes input type B and a
''' section heading to the base constructor, then wires events through AddEvent. Save turns the
''' checked state of grouped radio buttons into integer codes on a new B05 object, along with the
''' direction checkboxes, text boxes and Bikou. That object replaces pData.B05, and Save carries
''' over the existing Photos. Read does the reverse and restores the controls from pData.B05.
''' </summary>
Public Class cldTypeB05

    Sub New()
        ' MyBase.New must be the first statement in a VB constructor, so the base class receives
        ' the type and heading before the designer controls are built.
        MyBase.New(clsConst.InputType.B, "【 ５ 】 外壁及び軒裏(構造)")
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Call AddEvent()
    End Sub
    ''' <summary>
    ''' Save builds a new B05 every time instead of editing the existing one. Any field it does not
    ''' assign keeps its default, so detail fields for an option that is not chosen are stored as
    ''' False or Nothing rather than as their old values.
    ''' </summary>
    Public Overrides Sub Save(ByVal pData As Inspection)

        Dim wB05 As B05 = New B05

        ' Select Case True tests the cases from top to bottom and takes the first one whose
        ' Checked is True. If no button in the group is checked, the code is 0. For example, with
        ' only Result3 checked, Result becomes 3.
        Select Case True
            Case Result1.Checked
                wB05.Result = 1
            Case Result2.Checked
                wB05.Result = 2
            Case Result3.Checked
                wB05.Result = 3
            Case Result4.Checked
                wB05.Result = 4
            Case Else
                wB05.Result = 0
        End Select

        ' Check1 has four choices, stored as codes 1 to 4, with 0 meaning nothing is selected.
        Select Case True
            Case Select1_1.Checked
                wB05.Check1 = 1
            Case Select1_2.Checked
                wB05.Check1 = 2
            Case Select1_3.Checked
                wB05.Check1 = 3
            Case Select1_4.Checked
                wB05.Check1 = 4
            Case Else
                wB05.Check1 = 0
        End Select

        ' Groups 2 to 7 each have two choices. Choosing code 2 also stores the E/W/S/N checkboxes,
        ' and for groups 2, 3 and 5 a text box as well. For example, with Check2_2, E and N
        ' ticked, the result is Check2 = 2, Check2_a_E = True, Check2_a_N = True, and W and S =
        ' False.
        Select Case True
            Case Check2_1.Checked
                wB05.Check2 = 1
            Case Check2_2.Checked
                wB05.Check2 = 2
                wB05.Check2_a_E = Check2_a_E.Checked
                wB05.Check2_a_W = Check2_a_W.Checked
                wB05.Check2_a_S = Check2_a_S.Checked
                wB05.Check2_a_N = Check2_a_N.Checked
                wB05.Check2_b = Check2_b.Text
            Case Else
                wB05.Check2 = 0
        End Select

        Select Case True
            Case Check3_1.Checked
                wB05.Check3 = 1
            Case Check3_2.Checked
                wB05.Check3 = 2
                wB05.Check3_a_E = Check3_a_E.Checked
                wB05.Check3_a_W = Check3_a_W.Checked
                wB05.Check3_a_S = Check3_a_S.Checked
                wB05.Check3_a_N = Check3_a_N.Checked
                wB05.Check3_b = Check3_b.Text
            Case Else
                wB05.Check3 = 0
        End Select

        Select Case True
            Case Check4_1.Checked
                wB05.Check4 = 1
            Case Check4_2.Checked
                wB05.Check4 = 2
                wB05.Check4_a_E = Check4_a_E.Checked
                wB05.Check4_a_W = Check4_a_W.Checked
                wB05.Check4_a_S = Check4_a_S.Checked
                wB05.Check4_a_N = Check4_a_N.Checked
            Case Else
                wB05.Check4 = 0
        End Select

        Select Case True
            Case Check5_1.Checked
                wB05.Check5 = 1
            Case Check5_2.Checked
                wB05.Check5 = 2
                wB05.Check5_a_E = Check5_a_E.Checked
                wB05.Check5_a_W = Check5_a_W.Checked
                wB05.Check5_a_S = Check5_a_S.Checked
                wB05.Check5_a_N = Check5_a_N.Checked
                wB05.Check5_b = Check5_b.Text
            Case Else
                wB05.Check5 = 0
        End Select

        Select Case True
            Case Check6_1.Checked
                wB05.Check6 = 1
            Case Check6_2.Checked
                wB05.Check6 = 2
                wB05.Check6_a_E = Check6_a_E.Checked
                wB05.Check6_a_W = Check6_a_W.Checked
                wB05.Check6_a_S = Check6_a_S.Checked
                wB05.Check6_a_N = Check6_a_N.Checked
            Case Else
                wB05.Check6 = 0
        End Select

        Select Case True
            Case Check7_1.Checked
                wB05.Check7 = 1
            Case Check7_2.Checked
                wB05.Check7 = 2
                wB05.Check7_a_E = Check7_a_E.Checked
                wB05.Check7_a_W = Check7_a_W.Checked
                wB05.Check7_a_S = Check7_a_S.Checked
                wB05.Check7_a_N = Check7_a_N.Checked
            Case Else
                wB05.Check7 = 0
        End Select

        ' This panel does not edit Photos, so Save copies them from the previous B05 so that
        ' replacing the object does not lose them. On the first save there is no previous object,
        ' and Photos keeps its default.
        If Not pData.B05 Is Nothing Then
            wB05.Photos = pData.B05.Photos
        End If
        wB05.Bikou = Bikou.Text

        ' This assignment comes last because the Photos copy above still needs to read the old
        ' pData.B05.
        pData.B05 = wB05
    End Sub
    ''' <summary>
    ''' Read maps each stored code back to its radio button, mirroring Save. It only ever sets
    ''' controls to True. A code of 0 or any value without a case leaves that group's controls as
    ''' they already were, instead of clearing them.
    ''' </summary>
    Public Overrides Sub Read(ByVal pData As Inspection)

        ' Read returns without touching any control when there is nothing to restore.
        If pData Is Nothing OrElse pData.B05 Is Nothing Then Exit Sub

        With pData.B05
            Select Case .Result
                Case 1
                    Result1.Checked = True
                Case 2
                    Result2.Checked = True
                Case 3
                    Result3.Checked = True
                Case 4
                    Result4.Checked = True
            End Select

            Select Case .Check1
                Case 1
                    Select1_1.Checked = True
                Case 2
                    Select1_2.Checked = True
                Case 3
                    Select1_3.Checked = True
                Case 4
                    Select1_4.Checked = True
            End Select

            ' The direction checkboxes and text are restored only for code 2, which matches when
            ' Save writes them. For code 1 they keep their current on-screen values.
            Select Case .Check2
                Case 1
                    Check2_1.Checked = True
                Case 2
                    Check2_2.Checked = True
                    Check2_a_E.Checked = .Check2_a_E
                    Check2_a_W.Checked = .Check2_a_W
                    Check2_a_S.Checked = .Check2_a_S
                    Check2_a_N.Checked = .Check2_a_N
                    Check2_b.Text = .Check2_b
            End Select

            Select Case .Check3
                Case 1
                    Check3_1.Checked = True
                Case 2
                    Check3_2.Checked = True
                    Check3_a_E.Checked = .Check3_a_E
                    Check3_a_W.Checked = .Check3_a_W
                    Check3_a_S.Checked = .Check3_a_S
                    Check3_a_N.Checked = .Check3_a_N
                    Check3_b.Text = .Check3_b
            End Select

            Select Case .Check4
                Case 1
                    Check4_1.Checked = True
                Case 2
                    Check4_2.Checked = True
                    Check4_a_E.Checked = .Check4_a_E
                    Check4_a_W.Checked = .Check4_a_W
                    Check4_a_S.Checked = .Check4_a_S
                    Check4_a_N.Checked = .Check4_a_N
            End Select

            Select Case .Check5
                Case 1
                    Check5_1.Checked = True
                Case 2
                    Check5_2.Checked = True
                    Check5_a_E.Checked = .Check5_a_E
                    Check5_a_W.Checked = .Check5_a_W
                    Check5_a_S.Checked = .Check5_a_S
                    Check5_a_N.Checked = .Check5_a_N
                    Check5_b.Text = .Check5_b
            End Select

            Select Case .Check6
                Case 1
                    Check6_1.Checked = True
                Case 2
                    Check6_2.Checked = True
                    Check6_a_E.Checked = .Check6_a_E
                    Check6_a_W.Checked = .Check6_a_W
                    Check6_a_S.Checked = .Check6_a_S
                    Check6_a_N.Checked = .Check6_a_N
            End Select

            Select Case .Check7
                Case 1
                    Check7_1.Checked = True
                Case 2
                    Check7_2.Checked = True
                    Check7_a_E.Checked = .Check7_a_E
                    Check7_a_W.Checked = .Check7_a_W
                    Check7_a_S.Checked = .Check7_a_S
                    Check7_a_N.Checked = .Check7_a_N
            End Select

            ' Bikou is restored whatever codes were stored, just as Save always writes it.
            Bikou.Text = .Bikou

        End With


    End Sub
End Class
