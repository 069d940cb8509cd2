' Copies one inspection section between this form's radio buttons and text boxes and the A02
' record of an Inspection. Save builds a new A02 from the controls and replaces pData.A02, keeping
' only the earlier photo list. Read copies a stored A02 back into the controls. Each group stores
' 0 when none of its buttons is checked, and the extra text is saved only with option 2 of its
' group.
Imports System.Windows.Forms

Public Class cldTypeA02

    Public Sub New()
        ' Passes the input type and heading text to the base class constructor.
        MyBase.New(clsConst.InputType.A, "【 ２ 】 床(構造)")

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

        AddEvent()

    End Sub

    Public Overrides Sub Save(ByVal pData As Inspection)

        Dim dat As New A02
        '-----------------------------------------------------------------------------------
        '   検査結果
        '-----------------------------------------------------------------------------------
        Select Case True
            ' Select Case True takes the first checked button in order, so if several were checked
            ' the lowest one wins.
            Case Result1.Checked : dat.Result = 1
            Case Result2.Checked : dat.Result = 2
            Case Result3.Checked : dat.Result = 3
            Case Result4.Checked : dat.Result = 4
            Case Else : dat.Result = 0
        End Select
        '-----------------------------------------------------------------------------------
        '   劣化事項等 1
        '-----------------------------------------------------------------------------------
        Select Case True
            Case Check1_1.Checked : dat.Check1 = 1
            Case Check1_2.Checked : dat.Check1 = 2
                ' These texts are set only under option 2, so under option 1 or none they keep
                ' A02's defaults.
                dat.Check1_a1 = Check1_a1.Text
                dat.Check1_a2 = Check1_a2.Text
            Case Else : dat.Check1 = 0
        End Select
        '-----------------------------------------------------------------------------------
        '   劣化事項等 2
        '-----------------------------------------------------------------------------------
        Select Case True
            Case Check2_1.Checked : dat.Check2 = 1
            Case Check2_2.Checked : dat.Check2 = 2
                dat.Check2_a = Check2_a.Text
                dat.Check2_b = Check2_b.Text
            Case Else : dat.Check2 = 0
        End Select
        ' Photos are not edited on this form, so they are carried over from the previous record;
        ' without this, replacing pData.A02 would drop them.
        If pData.A02 IsNot Nothing Then
            dat.Photos = pData.A02.Photos
        End If
        dat.Bikou = Bikou.Text

        pData.A02 = dat

    End Sub

    Public Overrides Sub Read(ByVal pData As Inspection)

        ' With no inspection or no stored section, the controls keep whatever they showed before.
        If pData Is Nothing Then Exit Sub

        If pData.A02 Is Nothing Then Exit Sub

        Dim wDat As A02 = pData.A02

        '-----------------------------------------------------------------------------------
        '   検査結果
        '-----------------------------------------------------------------------------------
        Select Case wDat.Result
            Case 1 : Result1.Checked = True
            Case 2 : Result2.Checked = True
            Case 3 : Result3.Checked = True
            Case 4 : Result4.Checked = True
            ' Any other value, including the 0 that Save writes when nothing was chosen, shows no
            ' result chosen.
            Case Else : Result1.Checked = False : Result2.Checked = False : Result3.Checked = False : Result4.Checked = False
        End Select
        '-----------------------------------------------------------------------------------
        '   劣化事項等 1
        '-----------------------------------------------------------------------------------
        Select Case wDat.Check1
            Case 1 : Check1_1.Checked = True
            Case 2
                Check1_2.Checked = True
                Check1_a1.Text = wDat.Check1_a1
                Check1_a2.Text = wDat.Check1_a2
            ' For 0 or any other value, this group's buttons and text boxes are left unchanged,
            ' unlike the result group, which is cleared.
            Case Else
        End Select
        '-----------------------------------------------------------------------------------
        '   劣化事項等 2
        '-----------------------------------------------------------------------------------
        Select Case wDat.Check2
            Case 1 : Check2_1.Checked = True
            Case 2
                Check2_2.Checked = True
                Check2_a.Text = wDat.Check2_a
                Check2_b.Text = wDat.Check2_b
            Case Else
        End Select
        Bikou.Text = wDat.Bikou

    End Sub

End Class
