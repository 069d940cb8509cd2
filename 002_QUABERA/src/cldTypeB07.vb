' Binds the inspection's B07 record to this input screen. Save reads the radio buttons and text
' boxes into a new B07 and replaces pData.B07, and Read copies a stored B07 back into the same
' controls. Each radio group maps to a code: 1 to 4 for the result, 1 or 2 for each check, and 0
' when nothing is selected. The screen does not edit photos, so Save carries them over from the
' previous record.
Imports QUABERA.clsConst

Public Class cldTypeB07

    Public Sub New()
        MyBase.New(InputType.B, "【 ７ 】 内壁(構造)")

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        AddEvent()

    End Sub

    ''' <summary>
    ''' 入力画面の情報を保存する
    ''' </summary>
    ''' <param name="pData"></param>
    ''' <remarks></remarks>
    Public Overrides Sub Save(ByVal pData As Inspection)

        ' A fresh object is built on every save, so any field not assigned below keeps its default
        ' value.
        Dim data As New B07

        ' 調査結果
        If Result1.Checked Then
            data.Result = 1
        ElseIf Result2.Checked Then
            data.Result = 2
        ElseIf Result3.Checked Then
            data.Result = 3
        ElseIf Result4.Checked Then
            data.Result = 4
        Else
            data.Result = 0
        End If

        ' 有無(1)
        If Check1_1.Checked Then
            data.Check1 = 1
        ElseIf Check1_2.Checked Then
            data.Check1 = 2
            ' The detail texts are kept only when option 2 is chosen; choosing option 1 leaves
            ' Check1_a and Check1_b at their defaults.
            data.Check1_a = Check1_a.Text
            data.Check1_b = Check1_b.Text
        Else
            data.Check1 = 0
        End If

        ' 有無(2)
        If Check2_1.Checked Then
            data.Check2 = 1
        ElseIf Check2_2.Checked Then
            data.Check2 = 2
            data.Check2_a = Check2_a.Text
            data.Check2_b = Check2_b.Text
        Else
            data.Check2 = 0
        End If

        ' 写真
        If pData.B07 IsNot Nothing Then
            ' Without this copy, replacing pData.B07 would drop the photos already attached.
            data.Photos = pData.B07.Photos
        End If

        ' 備考
        data.Bikou = Bikou.Text

        ' セット
        pData.B07 = data

    End Sub

    ''' <summary>
    ''' 入力画面に情報を復元する
    ''' </summary>
    ''' <param name="pData"></param>
    ''' <remarks></remarks>
    Public Overrides Sub Read(ByVal pData As Inspection)

        If pData Is Nothing OrElse pData.B07 Is Nothing Then
            Exit Sub
        End If

        With pData.B07

            ' 調査結果
            Select Case .Result
                ' A stored 0 matches no case, so every result button keeps its current state.
                Case 1
                    Result1.Checked = True
                Case 2
                    Result2.Checked = True
                Case 3
                    Result3.Checked = True
                Case 4
                    Result4.Checked = True
            End Select

            ' 有無(1)
            Select Case .Check1
                Case 1
                    Check1_1.Checked = True
                Case 2
                    Check1_2.Checked = True
                    Check1_a.Text = .Check1_a
                    Check1_b.Text = .Check1_b
            End Select

            ' 有無(2)
            Select Case .Check2
                Case 1
                    Check2_1.Checked = True
                Case 2
                    Check2_2.Checked = True
                    Check2_a.Text = .Check2_a
                    Check2_b.Text = .Check2_b
            End Select

            ' 備考
            Bikou.Text = .Bikou

        End With

    End Sub

End Class
