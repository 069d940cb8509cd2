' Binds a Windows Forms inspection page to a B01 record: Save reads the page's radio buttons,
' check boxes and text boxes into a new B01 and attaches it to the passed Inspection, and Read
' writes a stored B01 back onto the same controls. Each radio group is stored as an integer: 1 to
' 4 for Result, 1 to 3 for Check1, 1 or 2 for the others, and 0 when nothing is selected.
' Direction check boxes (E, W, S, N), text boxes and sub-groups are recorded only when their
' group's option 2 is chosen, and Read restores them only in that case, so the two methods must
' keep the same mapping.
Option Explicit On
'Function:B01 基礎（構造）

Public Class cldTypeB01

    ''' <summary>
    ''' AddEvent is called after InitializeComponent, so the designer-built controls already exist
    ''' when it runs.
    ''' </summary>
    Public Sub New()
        MyBase.New(clsConst.InputType.B, "【 １ 】 基礎(構造)")

        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        AddEvent()
    End Sub

    ''' <summary>
    ''' Builds a fresh B01 rather than editing the existing one, so any field not set below keeps
    ''' whatever a new B01 starts with. For example, with Check2_1 selected, the Check2 direction
    ''' flags and Check2_b text from an earlier save are not carried over.
    ''' </summary>
    Public Overrides Sub Save(pData As Inspection)
        Dim aData As New B01

        ' Select Case True takes the first checked button in listed order, so the result depends
        ' on the buttons in a group being exclusive; with none checked the group is saved as 0.
        Select Case True
            Case Result1.Checked : aData.Result = 1
            Case Result2.Checked : aData.Result = 2
            Case Result3.Checked : aData.Result = 3
            Case Result4.Checked : aData.Result = 4
            Case Else : aData.Result = 0
        End Select

        Select Case True
            Case Select1_1.Checked : aData.Check1 = 1
            Case Select1_2.Checked : aData.Check1 = 2
            Case Select1_3.Checked : aData.Check1 = 3
            Case Else : aData.Check1 = 0
        End Select

        Select Case True
            Case Check2_1.Checked : aData.Check2 = 1
            Case Check2_2.Checked : aData.Check2 = 2
                ' These detail values are copied only in this option 2 branch and are dropped when
                ' option 1 or nothing is selected.
                aData.Check2_a_E = Check2_a_E.Checked
                aData.Check2_a_W = Check2_a_W.Checked
                aData.Check2_a_S = Check2_a_S.Checked
                aData.Check2_a_N = Check2_a_N.Checked
                aData.Check2_b = Check2_b.Text
            Case Else : aData.Check2 = 0
        End Select

        Select Case True
            Case Check3_1.Checked : aData.Check3 = 1
            Case Check3_2.Checked : aData.Check3 = 2
                aData.Check3_a_E = Check3_a_E.Checked
                aData.Check3_a_W = Check3_a_W.Checked
                aData.Check3_a_S = Check3_a_S.Checked
                aData.Check3_a_N = Check3_a_N.Checked
                aData.Check3_b = Check3_b.Text
            Case Else : aData.Check3 = 0
        End Select

        Select Case True
            Case Check4_1.Checked : aData.Check4 = 1
            Case Check4_2.Checked : aData.Check4 = 2
                aData.Check4_a_E = Check4_a_E.Checked
                aData.Check4_a_W = Check4_a_W.Checked
                aData.Check4_a_S = Check4_a_S.Checked
                aData.Check4_a_N = Check4_a_N.Checked
                ' Check4 holds two nested radio sub-groups, each encoded as 1, 2 or 0 in the same
                ' way and saved only under option 2.
                Select Case True
                    Case Check4_b_1.Checked : aData.Check4_b = 1
                    Case Check4_b_2.Checked : aData.Check4_b = 2
                    Case Else : aData.Check4_b = 0
                End Select
                Select Case True
                    Case Check4_c_1.Checked : aData.Check4_c = 1
                    Case Check4_c_2.Checked : aData.Check4_c = 2
                    Case Else : aData.Check4_c = 0
                End Select
            Case Else : aData.Check4 = 0
        End Select

        Select Case True
            Case Check5_1.Checked : aData.Check5 = 1
            Case Check5_2.Checked : aData.Check5 = 2
                aData.Check5_a_E = Check5_a_E.Checked
                aData.Check5_a_W = Check5_a_W.Checked
                aData.Check5_a_S = Check5_a_S.Checked
                aData.Check5_a_N = Check5_a_N.Checked
            Case Else : aData.Check5 = 0
        End Select

        Select Case True
            Case Check6_1.Checked : aData.Check6 = 1
            Case Check6_2.Checked : aData.Check6 = 2
                aData.Check6_a_E = Check6_a_E.Checked
                aData.Check6_a_W = Check6_a_W.Checked
                aData.Check6_a_S = Check6_a_S.Checked
                aData.Check6_a_N = Check6_a_N.Checked
            Case Else : aData.Check6 = 0
        End Select


        ' 代入
        If pData.B01 IsNot Nothing Then
            ' Photos are not edited on this page, so the list from the previous B01 is moved onto
            ' the new object; without this, replacing pData.B01 would lose it. When there was no
            ' earlier record, Photos stays as the new B01 leaves it.
            aData.Photos = pData.B01.Photos
        End If
        aData.Bikou = Bikou.Text
        pData.B01 = aData
    End Sub

    ''' <summary>
    ''' Restores the page from pData.B01. A stored value outside the listed cases, including 0,
    ''' checks no button and leaves that group as it already was.
    ''' </summary>
    Public Overrides Sub Read(pData As Inspection)
        ' With no inspection or no B01 record, the page defaults to Result4 and jumps to the end,
        ' leaving every other control untouched.
        If pData Is Nothing OrElse pData.B01 Is Nothing Then
            Result4.Checked = True
            GoTo Ending
        End If

        With pData.B01
            Select Case .Result
                Case 1 : Result1.Checked = True
                Case 2 : Result2.Checked = True
                Case 3 : Result3.Checked = True
                Case 4 : Result4.Checked = True
            End Select

            Select Case .Check1
                Case 1 : Select1_1.Checked = True
                Case 2 : Select1_2.Checked = True
                Case 3 : Select1_3.Checked = True
            End Select

            Select Case .Check2
                Case 1 : Check2_1.Checked = True
                Case 2 : Check2_2.Checked = True
                    Check2_a_E.Checked = .Check2_a_E
                    Check2_a_W.Checked = .Check2_a_W
                    Check2_a_S.Checked = .Check2_a_S
                    Check2_a_N.Checked = .Check2_a_N
                    Check2_b.Text = .Check2_b
            End Select

            Select Case .Check3
                Case 1 : Check3_1.Checked = True
                Case 2 : Check3_2.Checked = True
                    Check3_a_E.Checked = .Check3_a_E
                    Check3_a_W.Checked = .Check3_a_W
                    Check3_a_S.Checked = .Check3_a_S
                    Check3_a_N.Checked = .Check3_a_N
                    Check3_b.Text = .Check3_b
            End Select

            Select Case .Check4
                Case 1 : Check4_1.Checked = True
                ' Detail controls are restored only for option 2, mirroring Save, which stores
                ' them only in that case.
                Case 2 : Check4_2.Checked = True
                    Check4_a_E.Checked = .Check4_a_E
                    Check4_a_W.Checked = .Check4_a_W
                    Check4_a_S.Checked = .Check4_a_S
                    Check4_a_N.Checked = .Check4_a_N
                    Select Case .Check4_b
                        Case 1 : Check4_b_1.Checked = True
                        Case 2 : Check4_b_2.Checked = True
                    End Select
                    Select Case .Check4_c
                        Case 1 : Check4_c_1.Checked = True
                        Case 2 : Check4_c_2.Checked = True
                    End Select
            End Select

            Select Case .Check5
                Case 1 : Check5_1.Checked = True
                Case 2 : Check5_2.Checked = True
                    Check5_a_E.Checked = .Check5_a_E
                    Check5_a_W.Checked = .Check5_a_W
                    Check5_a_S.Checked = .Check5_a_S
                    Check5_a_N.Checked = .Check5_a_N
            End Select

            Select Case .Check6
                Case 1 : Check6_1.Checked = True
                Case 2 : Check6_2.Checked = True
                    Check6_a_E.Checked = .Check6_a_E
                    Check6_a_W.Checked = .Check6_a_W
                    Check6_a_S.Checked = .Check6_a_S
                    Check6_a_N.Checked = .Check6_a_N
            End Select
            ' The remarks text is restored whenever a record exists, whatever the group selections
            ' are.
            Bikou.Text = .Bikou
        End With

' Both the empty case and the normal path leave the method through this label.
Ending:
    End Sub

End Class
