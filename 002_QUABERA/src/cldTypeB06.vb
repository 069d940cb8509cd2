''' <summary>
''' Moves a balcony-structure inspection between this form's controls and an Inspection's B06
''' record. Save builds a fresh record and replaces pData.B06, and Read fills the controls from it.
''' Both use codes 1 to 4 for Result, 1 or 2 for Check1, and 0 for none.
''' </summary>
Public Class cldTypeB06
    Inherits QUABERA.cldBase

    '初期処理
    Public Sub New()
        MyBase.New(clsConst.InputType.B, "【 ６ 】 バルコニー(構造)")
        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Call AddEvent()
    End Sub

    '保存
    Public Overrides Sub Save(ByVal pData As Inspection)
        ' Fields not set below keep the new record's defaults, not older saved values.
        Dim buff As New B06
        ' The first checked option in the listed order wins; if none is checked, 0 is stored.
        Select Case True
            Case Result1.Checked
                buff.Result = 1
            Case Result2.Checked
                buff.Result = 2
            Case Result3.Checked
                buff.Result = 3
            Case Result4.Checked
                buff.Result = 4
            Case Else
                buff.Result = 0
        End Select
        Select Case True
            Case Check1_1.Checked
                buff.Check1 = 1
            Case Check1_2.Checked
                buff.Check1 = 2
                ' The direction flags and the text are saved only with option 2.
                buff.Check1_a_E = Check1_a_E.Checked
                buff.Check1_a_W = Check1_a_W.Checked
                buff.Check1_a_S = Check1_a_S.Checked
                buff.Check1_a_N = Check1_a_N.Checked
                buff.Check1_b = Check1_b.Text
            Case Else
                buff.Check1 = 0
        End Select
        ' Photos are not edited on this form, so they are carried over before the record is
        ' replaced.
        If Not pData.B06 Is Nothing Then
            buff.Photos = pData.B06.Photos
        End If
        buff.Bikou = Bikou.Text
        pData.B06 = buff
    End Sub

    '読込
    Public Overrides Sub Read(ByVal pData As Inspection)
        If pData Is Nothing OrElse pData.B06 Is Nothing Then Exit Sub
        With pData.B06
            ' Any other code checks nothing, which leaves the buttons as they were.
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
                    Check1_1.Checked = True
                Case 2
                    Check1_2.Checked = True
                    Check1_a_E.Checked = .Check1_a_E
                    Check1_a_W.Checked = .Check1_a_W
                    Check1_a_S.Checked = .Check1_a_S
                    Check1_a_N.Checked = .Check1_a_N
                    Check1_b.Text = .Check1_b
            End Select
            Bikou.Text = .Bikou
        End With
    End Sub

End Class
