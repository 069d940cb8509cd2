' Transfers inspection item A17 between the form's radio buttons and text boxes and the Inspection
' data object. Save builds a fresh A17 from the controls and replaces pData.A17, and Read pushes a
' stored A17 back into the same controls. Result is stored as 1 to 4, or 0 when nothing is chosen.
' Check1 and Check2 are stored as 1 or 2, and their two detail texts travel only with option 2.
Option Strict On
Option Explicit On
Public Class cldTypeA17
    Inherits QUABERA.cldBase
    Sub New()
        ' The base constructor receives input type A and the section heading text.
        MyBase.New(clsConst.InputType.A, "【１６】 オプション給排水設備・電気設備・ガス設備")
        '↓この初期化関数を呼ばないと落ちます
        InitializeComponent()
        AddEvent()
    End Sub
    Public Overrides Sub Save(pData As Inspection)
        Dim A17 As New A17

        '現地調査
        If True = Result1.Checked Then
            A17.Result = 1
        ElseIf True = Result2.Checked Then
            A17.Result = 2
        ElseIf True = Result3.Checked Then
            A17.Result = 3
        ElseIf True = Result4.Checked Then
            A17.Result = 4
        Else
            A17.Result = 0  '無選択'
        End If

        'チェック1'
        A17.Check1_loc = Check1_loc.Text
        If True = Check1_1.Checked Then
            A17.Check1 = 1
        ElseIf True = Check1_2.Checked Then
            A17.Check1 = 2
            ' With option 1 or no choice, the detail fields keep the new object's defaults, so
            ' earlier text is not saved.
            A17.Check1_a = Check1_a.Text
            A17.Check1_b = Check1_b.Text
        Else
            'No_sel'
        End If

        'チェック2'
        If True = Check2_1.Checked Then
            A17.Check2 = 1
        ElseIf True = Check2_2.Checked Then
            A17.Check2 = 2
            A17.Check2_a = Check2_a.Text
            A17.Check2_b = Check2_b.Text
        Else
            'No_sel'
        End If

        ' Photos are not edited on this form, so they are copied from the old record; without
        ' this, replacing pData.A17 below would drop them.
        If pData.A17 IsNot Nothing Then A17.Photos = pData.A17.Photos

        A17.Bikou = Bikou.Text
        pData.A17 = A17

    End Sub
    Public Overrides Sub Read(pData As QUABERA.Inspection)
        ' When there is no stored record, the controls keep their current state.
        If pData Is Nothing OrElse pData.A17 Is Nothing Then Exit Sub
        With pData.A17

            '現地'
            Select Case .Result
                Case 1
                    Result1.Checked = True
                Case 2
                    Result2.Checked = True
                Case 3
                    Result3.Checked = True
                Case 4
                    Result4.Checked = True
                ' Any other value, including 0 saved for no selection, clears all four, so the next
                ' save stores 0.
                Case Else
                    Result1.Checked = False
                    Result2.Checked = False
                    Result3.Checked = False
                    Result4.Checked = False
            End Select

            '調査内容'
            Check1_loc.Text = .Check1_loc
            ' Unlike Result, an unmatched value such as an unset Check1 leaves both radio buttons
            ' as they were instead of clearing them.
            Select Case .Check1
                Case 1
                    Check1_1.Checked = True
                Case 2
                    Check1_2.Checked = True
                    Check1_a.Text = .Check1_a
                    Check1_b.Text = .Check1_b
            End Select

            '作動時不良'
            Select Case .Check2
                Case 1
                    Check2_1.Checked = True
                Case 2
                    Check2_2.Checked = True
                    Check2_a.Text = .Check2_a
                    Check2_b.Text = .Check2_b
            End Select

            Bikou.Text = .Bikou

        End With
    End Sub
End Class
