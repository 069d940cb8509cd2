''' <summary>
''' Copies one inspection item between this form's controls and the A10 record on an Inspection.
''' Save builds a new A10 from the radio groups, coding each group as its option number or 0 when
''' none is checked, and then replaces pData.A10. Read does the reverse and returns early when there
''' is no record.
''' </summary>
Public Class cldTypeA10
    Public Sub New()
        MyBase.New(clsConst.InputType.A, "【１０】 外壁(雨水)")
        InitializeComponent()
        Call AddEvent()
    End Sub

    Public Overrides Sub Save(ByVal pData As Inspection)
        ' Starting from a fresh object means that any field not set below keeps its default,
        ' including any detail text typed under an option that is no longer chosen.
        Dim A10 As New A10

        '調査結果
        If Result1.Checked Then
            A10.Result = 1
        ElseIf Result2.Checked Then
            A10.Result = 2
        ElseIf Result3.Checked Then
            A10.Result = 3
        ElseIf Result4.Checked Then
            A10.Result = 4
        Else
            A10.Result = 0
        End If

        'チェック項目１
        If Check1_1.Checked Then
            A10.Check1 = 1
        ElseIf Check1_2.Checked Then
            A10.Check1 = 2
            ' The two detail texts are kept only when the second option is chosen, so choosing
            ' option 1 discards them.
            A10.Check1_a1 = Check1_a1.Text
            A10.Check1_a2 = Check1_a2.Text
        Else
            A10.Check1 = 0
        End If

        'チェック項目２
        If Check2_1.Checked Then
            A10.Check2 = 1
        ElseIf Check2_2.Checked Then
            A10.Check2 = 2
            A10.Check2_a = Check2_a.Text
        Else
            A10.Check2 = 0
        End If

        If Not pData.A10 Is Nothing Then '調査写真があるときは保存する
            ' pData.A10 is replaced at the end, so photos would be lost unless they are carried
            ' across from the old record.
            A10.Photos = pData.A10.Photos
        End If

        '備考
        A10.Bikou = Bikou.Text

        pData.A10 = A10
    End Sub

    Public Overrides Sub Read(ByVal pData As Inspection)
        If pData Is Nothing OrElse pData.A10 Is Nothing Then Exit Sub

        Dim A10 As A10 = pData.A10

        '調査結果
        Select Case A10.Result
            Case 1
                Result1.Checked = True
            Case 2
                Result2.Checked = True
            Case 3
                Result3.Checked = True
            Case 4
                Result4.Checked = True
            Case Else
                ' A stored 0 (nothing chosen on save) or any unknown value reloads with no result chosen.
                Result1.Checked = False
                Result2.Checked = False
                Result3.Checked = False
                Result4.Checked = False
        End Select

        'チェック項目１
        Select Case A10.Check1
            ' Unlike Result, any value other than 1 or 2 leaves these controls as they were rather
            ' than clearing them.
            Case 1
                Check1_1.Checked = True
            Case 2
                Check1_2.Checked = True
                Check1_a1.Text = A10.Check1_a1
                Check1_a2.Text = A10.Check1_a2
        End Select

        'チェック項目２
        Select Case A10.Check2
            Case 1
                Check2_1.Checked = True
            Case 2
                Check2_2.Checked = True
                Check2_a.Text = A10.Check2_a
        End Select

        '備考
        Bikou.Text = A10.Bikou
    End Sub
End Class
