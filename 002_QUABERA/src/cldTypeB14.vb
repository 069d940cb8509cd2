''' <summary>
''' Moves one inspection item between the form's radio buttons, check boxes and remarks box and a
''' B14 record on an Inspection. Save builds a new B14 from the current control states and replaces
''' pData.B14. Read does the reverse from an existing record. The result is coded 1–4 and each of
''' the two checks is coded 1–2. The E/W/S/N boxes are stored and restored only when the check's
''' second option is chosen. The constructor passes input type B and a caption to the base before
''' InitializeComponent, and AddEvent runs only after the controls exist.
''' </summary>
Public Class cldTypeB14
    Inherits cldBase

    Public Sub New()

        MyBase.New(clsConst.InputType.B, "【１５】 軒裏(雨水)")

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        AddEvent()

    End Sub
    Public Overrides Sub Save(pData As Inspection)
        Dim data As New B14

        'B14_R
        Select Case True
            Case Result1.Checked
                data.Result = 1
            Case Result2.Checked
                data.Result = 2
            Case Result3.Checked
                data.Result = 3
            Case Result4.Checked
                data.Result = 4
            Case Else
                data.Result = Nothing
        End Select

        'B14_1
        Select Case True
            Case Check1_1.Checked
                data.Check1 = 1
            Case Check1_2.Checked
                data.Check1 = 2
                ' The direction flags are copied only under option 2; under any other code they
                ' keep the new record's defaults.
                data.Check1_a_E = Check1_a_E.Checked
                data.Check1_a_W = Check1_a_W.Checked
                data.Check1_a_S = Check1_a_S.Checked
                data.Check1_a_N = Check1_a_N.Checked
            Case Else
                data.Check1 = Nothing
        End Select

        'B14_2
        Select Case True
            Case Check2_1.Checked
                data.Check2 = 1
            Case Check2_2.Checked
                data.Check2 = 2
                data.Check2_a_E = Check2_a_E.Checked
                data.Check2_a_W = Check2_a_W.Checked
                data.Check2_a_S = Check2_a_S.Checked
                data.Check2_a_N = Check2_a_N.Checked
            Case Else
                data.Check2 = Nothing
        End Select

        'B14_5
        If pData.B14 IsNot Nothing Then data.Photos = pData.B14.Photos
        data.Bikou = Bikou.Text

        pData.B14 = data

    End Sub
    Public Overrides Sub Read(pData As Inspection)

        ' When there is no record, the controls are left exactly as they are.
        If pData Is Nothing OrElse pData.B14 Is Nothing Then Exit Sub

        With pData.B14

            'B14_R
            Select Case .Result
                Case 1 : Result1.Checked = True
                Case 2 : Result2.Checked = True
                Case 3 : Result3.Checked = True
                Case 4 : Result4.Checked = True
            End Select

            'B14_1
            Select Case .Check1
                Case 1 : Check1_1.Checked = True
                Case 2
                    Check1_2.Checked = True
                    Check1_a_E.Checked = .Check1_a_E
                    Check1_a_W.Checked = .Check1_a_W
                    Check1_a_S.Checked = .Check1_a_S
                    Check1_a_N.Checked = .Check1_a_N
            End Select

            'B14_2
            Select Case .Check2
                Case 1 : Check2_1.Checked = True
                Case 2
                    Check2_2.Checked = True
                    Check2_a_E.Checked = .Check2_a_E
                    Check2_a_W.Checked = .Check2_a_W
                    Check2_a_S.Checked = .Check2_a_S
                    Check2_a_N.Checked = .Check2_a_N
            End Select

            'B14_5
            Bikou.Text = .Bikou

        End With

    End Sub

End Class
