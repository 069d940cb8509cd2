''' <summary>
''' Copies the answers for inspection item A03 between this form's controls and the A03 record on an
''' Inspection. Save builds a fresh A03 from the radio buttons and text boxes. It carries over only
''' the photo list from any earlier record, then replaces pData.A03. Read does the reverse and
''' leaves the controls untouched when there is no record. Each radio group maps to a code: 0 for
''' none, 1 to 4 for the result, and 1 or 2 for each check.
''' </summary>
Public Class cldTypeA03
    Inherits cldBase

    Public Sub New()
        ' Passes input type A and this item's section title to the base form before the designer
        ' builds the controls.
        MyBase.New(clsConst.InputType.A, "【 ３ 】 柱及び梁(構造)")
        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        AddEvent()
    End Sub
    Public Overrides Sub Save(ByVal pData As Inspection)
        Dim cData As New A03
        With cData
            ' Select Case True takes the first checked button in order, so if Result1 and Result3
            ' were both checked, Result would be 1; nothing checked gives 0.
            Select Case True
                Case Result1.Checked
                    .Result = 1
                Case Result2.Checked
                    .Result = 2
                Case Result3.Checked
                    .Result = 3
                Case Result4.Checked
                    .Result = 4
                Case Else
                    .Result = 0
            End Select
            Select Case True
                Case Check1_1.Checked
                    .Check1 = 1
                ' The four detail texts are stored only for option 2; with option 1 or none they
                ' stay unset in the new record.
                Case Check1_2.Checked
                    .Check1 = 2
                    .Check1_a1 = Check1_a1.Text
                    .Check1_a2 = Check1_a2.Text
                    .Check1_a3 = Check1_a3.Text
                    .Check1_a4 = Check1_a4.Text
                Case Else
                    .Check1 = 0
            End Select
            Select Case True
                Case Check2_1.Checked
                    .Check2 = 1
                Case Check2_2.Checked
                    .Check2 = 2
                    .Check2_a1 = Check2_a1.Text
                    .Check2_a2 = Check2_a2.Text
                    .Check2_a3 = Check2_a3.Text
                    .Check2_a4 = Check2_a4.Text
                Case Else
                    .Check2 = 0
            End Select

            ' Photos are not edited on this form, so they come from the previous record; on a
            ' first save there is none and Photos keeps its default.
            If pData.A03 IsNot Nothing Then
                .Photos = pData.A03.Photos
            End If
            .Bikou = Bikou.Text
        End With
        ' The whole record is replaced, so any A03 field not set above is not kept.
        pData.A03 = cData
    End Sub
    Public Overrides Sub Read(ByVal pData As Inspection)
        ' A missing Inspection or A03 record ends Read at once.
        If pData Is Nothing OrElse pData.A03 Is Nothing Then
            Exit Sub
        End If
        With pData.A03
            Select Case .Result
                Case 1
                    Result1.Checked = True
                Case 2
                    Result2.Checked = True
                Case 3
                    Result3.Checked = True
                Case 4
                    Result4.Checked = True
                ' A Result of 0 or any unknown value shows no result chosen, so saving again stores 0.
                Case Else
                    Result1.Checked = False
                    Result2.Checked = False
                    Result3.Checked = False
                    Result4.Checked = False
            End Select
            Select Case .Check1
                Case 1
                    Check1_1.Checked = True
                ' Detail texts are shown only for code 2, matching how Save stores them.
                Case 2
                    Check1_2.Checked = True
                    Check1_a1.Text = .Check1_a1
                    Check1_a2.Text = .Check1_a2
                    Check1_a3.Text = .Check1_a3
                    Check1_a4.Text = .Check1_a4
            End Select
            Select Case .Check2
                Case 1
                    Check2_1.Checked = True
                Case 2
                    Check2_2.Checked = True
                    Check2_a1.Text = .Check2_a1
                    Check2_a2.Text = .Check2_a2
                    Check2_a3.Text = .Check2_a3
                    Check2_a4.Text = .Check2_a4
            End Select

            Bikou.Text = .Bikou
        End With
    End Sub
End Class
