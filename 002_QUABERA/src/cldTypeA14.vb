''' <summary>
''' Binds one inspection form section to an `A14` record: `Save` copies the form's controls into a
''' new `A14`, and `Read` copies an existing one back into the controls. Each radio-button group is
''' stored as a number, 1 to 3 for the chosen button or 0 when none is chosen, and each checkbox is
''' stored as a Boolean. `Photos` has no control on this form, so `Save` carries it over from the
''' record already held in `pData`. The constructor passes the input type and caption to the base
''' class, builds the controls, and then calls `AddEvent`.
''' </summary>
Public Class cldTypeA14
    Inherits cldBase

#Region "初期化イベント"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Sub New()
        MyBase.New(clsConst.InputType.A, "【１４】 耐震性に関する書類の確認")
        InitializeComponent()       ' この呼び出しは、Windows フォーム デザイナで必要です。
        ' Runs after `InitializeComponent`, so any controls `AddEvent` references already exist.
        AddEvent()
    End Sub
#End Region

#Region "保存イベント"
    ''' <summary>
    ''' データの保存
    ''' </summary>
    ''' <param name="pData">出力データオブジェクト</param>
    Public Overrides Sub Save(ByVal pData As Inspection)
        ' A fresh record is built on every save, so every field is rewritten from the current
        ' control state rather than merged.
        Dim dat As New A14

        ' The first checked button in order wins; for example, if only `Result2` is checked this
        ' yields 2, and if none is checked it yields 0.
        If Result1.Checked Then
            dat.Result = 1
        ElseIf Result2.Checked Then
            dat.Result = 2
        ElseIf Result3.Checked Then
            dat.Result = 3
        Else
            dat.Result = 0
        End If
        ' This group has only two buttons, so `Check1` can only be 1, 2 or 0.
        If Select1_1.Checked Then
            dat.Check1 = 1
        ElseIf Select1_2.Checked Then
            dat.Check1 = 2
        Else
            dat.Check1 = 0
        End If
        dat.Check2_a = Check2_a.Checked
        dat.Check2_i = Check2_i.Checked
        dat.Check2_u = Check2_u.Checked
        dat.Check2_e = Check2_e.Checked
        dat.Check2_o = Check2_o.Checked
        dat.Check3_a = Check3_a.Checked
        dat.Check3_i = Check3_i.Checked
        dat.Check3_u = Check3_u.Checked
        dat.Check3_e = Check3_e.Checked
        dat.Check3_o = Check3_o.Checked
        If Check4_1.Checked Then
            dat.Check4 = 1
        ElseIf Check4_2.Checked Then
            dat.Check4 = 2
        ElseIf Check4_3.Checked Then
            dat.Check4 = 3
        Else
            dat.Check4 = 0
        End If
        dat.Check5_a = Check5_a.Checked
        dat.Check5_i = Check5_i.Checked
        dat.Check5_u = Check5_u.Checked
        dat.Check5_e = Check5_e.Checked
        dat.Check5_o = Check5_o.Checked
        dat.Check5_ka = Check5_ka.Checked
        dat.Check5_ki = Check5_ki.Checked
        dat.Check5_ke = Check5_ke.Checked

        dat.Check6_a = Check6_a.Checked
        dat.Check6_i = Check6_i.Checked
        dat.Check6_u = Check6_u.Checked
        dat.Check6_e = Check6_e.Checked

        If Check7_1.Checked Then
            dat.Check7 = 1
        ElseIf Check7_2.Checked Then
            dat.Check7 = 2
        ElseIf Check7_3.Checked Then
            dat.Check7 = 3
        Else
            dat.Check7 = 0
        End If

        ' Without this copy, replacing `pData.A14` below would drop the photos saved earlier; on a
        ' first save there is no earlier record, and `Photos` keeps whatever a new `A14` starts
        ' with.
        If pData.A14 IsNot Nothing Then
            dat.Photos = pData.A14.Photos
        End If
        dat.Bikou = Bikou.Text

        ' Replaces the whole section record in the inspection object.
        pData.A14 = dat

    End Sub

#End Region

    Public Overrides Sub Read(ByVal pData As Inspection)
        ' With no data to show, the controls are left exactly as they were.
        If pData Is Nothing Then Return
        If pData.A14 Is Nothing Then Return

        Dim dat As A14 = pData.A14

        Select Case dat.Result
            Case 1
                Result1.Checked = True
            Case 2
                Result2.Checked = True
            Case 3
                Result3.Checked = True
            ' Any other value, including the 0 that Save writes when nothing was chosen, shows as
            ' no button chosen on load.
            Case Else
                Result1.Checked = False
                Result2.Checked = False
                Result3.Checked = False
        End Select
        ' Unlike `Result`, a 0 or other value here matches no case, so a button checked earlier
        ' stays checked; the same holds for `Check4` and `Check7`.
        Select Case dat.Check1
            Case 1
                Select1_1.Checked = True
            Case 2
                Select1_2.Checked = True
        End Select

        ' Checkboxes take the stored value directly, so false values also clear them.
        Check2_a.Checked = dat.Check2_a
        Check2_i.Checked = dat.Check2_i
        Check2_u.Checked = dat.Check2_u
        Check2_e.Checked = dat.Check2_e
        Check2_o.Checked = dat.Check2_o

        Check3_a.Checked = dat.Check3_a
        Check3_i.Checked = dat.Check3_i
        Check3_u.Checked = dat.Check3_u
        Check3_e.Checked = dat.Check3_e
        Check3_o.Checked = dat.Check3_o
        Select Case dat.Check4
            Case 1
                Check4_1.Checked = True
            Case 2
                Check4_2.Checked = True
            Case 3
                Check4_3.Checked = True
        End Select

        Check5_a.Checked = dat.Check5_a
        Check5_i.Checked = dat.Check5_i
        Check5_u.Checked = dat.Check5_u
        Check5_e.Checked = dat.Check5_e
        Check5_o.Checked = dat.Check5_o
        Check5_ka.Checked = dat.Check5_ka
        Check5_ki.Checked = dat.Check5_ki
        Check5_ke.Checked = dat.Check5_ke

        Check6_a.Checked = dat.Check6_a
        Check6_i.Checked = dat.Check6_i
        Check6_u.Checked = dat.Check6_u
        Check6_e.Checked = dat.Check6_e

        Select Case dat.Check7
            Case 1
                Check7_1.Checked = True
            Case 2
                Check7_2.Checked = True
            Case 3
                Check7_3.Checked = True
        End Select

        ' Only the remarks text is restored; `Photos` has no control here and is read only by
        ' `Save`.
        Bikou.Text = dat.Bikou

    End Sub

End Class
