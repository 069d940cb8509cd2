Public Class cldTypeA05
    Inherits QUABERA.cldBase

    Public Sub New()
        MyBase.New(clsConst.InputType.A, "【 ５ 】 バルコニー(及び共用廊下)(構造)")

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。
        Call Me.AddEvent()
    End Sub

    ''' <summary>
    ''' Builds a new A05 from the controls and replaces pData.A05 with it, so the only earlier value
    ''' kept is Photos, which this form does not edit.
    ''' </summary>
    Public Overrides Sub Save(ByVal pData As Inspection)
        '部位毎の入力項目をセーブする
        Dim wMyData As New A05
        With wMyData

            ' Select Case True takes the first checked option in order, so Result3 checked stores
            ' 3, and no checked option stores 0.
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

            ' The three Check1_a texts are stored only when option 2 is checked; otherwise those
            ' fields keep the new object's defaults.
            Select Case True
                Case Check1_1.Checked
                    .Check1 = 1
                Case Check1_2.Checked
                    .Check1 = 2
                    .Check1_a1 = Check1_a1.Text
                    .Check1_a2 = Check1_a2.Text
                    .Check1_a3 = Check1_a3.Text
                Case Else
                    .Check1 = 0
            End Select

            ' On the first save there is no earlier record, so Photos keeps its default.
            If Not pData.A05 Is Nothing Then
                .Photos = pData.A05.Photos
            End If

            '備考
            .Bikou = Bikou.Text

        End With

        pData.A05 = wMyData

    End Sub

    ''' <summary>
    ''' With no data at all, the controls keep whatever state they already had.
    ''' </summary>
    Public Overrides Sub Read(ByVal pData As Inspection)
        '部位毎の入力項目を表示する
        If pData Is Nothing Then Exit Sub
        If pData.A05 Is Nothing Then Exit Sub

        With pData.A05

            Select Case .Result
                Case 1 : Result1.Checked = True
                Case 2 : Result2.Checked = True
                Case 3 : Result3.Checked = True
                Case 4 : Result4.Checked = True
                ' A result saved as 0 (nothing selected) reloads with no result option selected.
                Case Else
                    Result1.Checked = False
                    Result2.Checked = False
                    Result3.Checked = False
                    Result4.Checked = False
            End Select

            ' Unlike Result, a Check1 of 0 changes no option controls, and the a1 to a3 texts are
            ' filled only for value 2.
            Select Case .Check1
                Case 1 : Check1_1.Checked = True
                Case 2
                    Check1_2.Checked = True
                    Check1_a1.Text = .Check1_a1
                    Check1_a2.Text = .Check1_a2
                    Check1_a3.Text = .Check1_a3
            End Select

            '備考
            Bikou.Text = .Bikou


        End With
    End Sub

End Class
