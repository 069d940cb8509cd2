''' <summary>
''' Copies one inspection item between this form's controls and the B09 record of an Inspection.
''' Save builds a new B09 from the checked options and text boxes, keeps any existing Photos, then
''' replaces pData.B09. Read does the reverse. Codes run 1–4 for Result and 1–2 for Check1, with 0
''' meaning nothing checked.
''' </summary>
Public Class cldTypeB09

    Public Sub New()
        MyBase.New(clsConst.InputType.B, "【 ９ 】 小屋組(下屋部分を含む)(構造)")
        Me.InitializeComponent()
        '初期イベントセット
        Me.AddEvent()
    End Sub

    Public Overrides Sub Save(ByVal pData As Inspection)
        Dim t As New B09

        'result
        If Result1.Checked = True Then
            t.Result = 1
        ElseIf Result2.Checked = True Then
            t.Result = 2
        ElseIf Result3.Checked = True Then
            t.Result = 3
        ElseIf Result4.Checked = True Then
            t.Result = 4
        Else
            t.Result = 0
        End If

        'Check1
        If Me.Check1_1.Checked = True Then
            t.Check1 = 1
        ElseIf Me.Check1_2.Checked = True Then
            t.Check1 = 2
            ' These two texts are stored only when option 2 is checked; otherwise they keep B09's
            ' defaults.
            t.Check1_a = Me.Check1_a.Text
            t.Check1_b = Me.Check1_b.Text
        Else
            t.Check1 = 0
        End If

        ' Photos are not edited here, so they are copied over; without this, replacing B09 would
        ' lose them.
        If pData.B09 IsNot Nothing Then
            t.Photos = pData.B09.Photos
        End If
        '備考
        t.Bikou = Me.Bikou.Text

        pData.B09 = t
    End Sub

    Public Overrides Sub Read(ByVal pData As Inspection)
        If pData Is Nothing OrElse pData.B09 Is Nothing Then
            Exit Sub
        End If
        Dim t As B09 = pData.B09
        'result
        Select Case t.Result
            Case 1
                Me.Result1.Checked = True
            Case 2
                Me.Result2.Checked = True
            Case 3
                Me.Result3.Checked = True
            Case 4
                Me.Result4.Checked = True
        End Select

        Select Case t.Check1
            Case Is = 1
                Me.Check1_1.Checked = True
            Case Is = 2
                Me.Check1_2.Checked = True
                Me.Check1_a.Text = t.Check1_a
                Me.Check1_b.Text = t.Check1_b
        End Select
        '備考
        Me.Bikou.Text = t.Bikou
    End Sub

End Class
