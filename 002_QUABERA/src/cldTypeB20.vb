''' <summary>
''' Moves one inspection section between its form controls and the B20 record held on an Inspection.
''' Save builds a new B20 from the current control states and replaces pData.B20. It carries over
''' the earlier record's Photos, which no control on this form holds. Read does the reverse and
''' returns without touching the controls when there is no record. Each radio-button group is stored
''' as an integer code where 0 means nothing selected, and each check box maps to one Boolean field
''' of the same name.
''' </summary>
Public Class cldTypeB20
    Inherits cldBase

    Public Sub New()
        MyBase.New(clsConst.InputType.B, "【２１】 耐震性に関する書類の確認")

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Call AddEvent()

    End Sub

#Region "データ作成処理"

    ''' <summary>
    ''' Every field is rebuilt from the controls on each call, so a value stored in the old record
    ''' survives only if it is copied explicitly, as Photos is below.
    ''' </summary>
    Public Overrides sub Save(pData As Inspection)
        Dim b20 As New B20
        With b20
            ' The first checked button in the chain sets the code; for example, Result2 checked
            ' gives 2, and no button checked gives 0.
            If Result1.Checked Then
                .Result = 1
            ElseIf Result2.Checked Then
                .Result = 2
            ElseIf Result3.Checked Then
                .Result = 3
            Else
                .Result = 0
            End If


            ' This group has only two choices, so Check1 is always 0, 1 or 2.
            If Select1_1.Checked Then
                .Check1 = 1
            ElseIf Select1_2.checked Then
                .Check1 = 2
            Else
                .check1 = 0
            End If

            ' Check boxes map one to one onto Boolean fields, with no code conversion.
            .Check2_a = Check2_a.Checked
            .Check2_i = Check2_i.Checked
            .Check2_u = Check2_u.Checked
            .Check2_e = Check2_e.Checked
            .Check2_o = Check2_o.Checked

            .Check3_a = Check3_a.Checked
            .Check3_i = Check3_i.Checked
            .Check3_u = Check3_u.Checked
            .Check3_e = Check3_e.Checked
            .Check3_o = Check3_o.Checked

            If Check4_1.Checked Then
                .Check4 = 1
            ElseIf Check4_2.Checked Then
                .Check4 = 2
            ElseIf Check4_3.Checked Then
                .Check4 = 3
            Else
                .Check4 = 0
            End If

            .Check5_a = Check5_a.Checked
            .Check5_i = Check5_i.Checked
            .Check5_u = Check5_u.Checked
            .Check5_e = Check5_e.Checked
            .Check5_o = Check5_o.Checked

            .Check5_ka = Check5_ka.Checked
            .Check5_ki = Check5_ki.Checked
            .Check5_ke = Check5_ke.Checked

            .Check6_a = Check6_a.Checked
            .Check6_i = Check6_i.Checked
            .Check6_u = Check6_u.Checked
            .Check6_e = Check6_e.Checked

            If Check7_1.Checked Then
                .Check7 = 1
            ElseIf Check7_2.Checked Then
                .Check7 = 2
            ElseIf Check7_3.Checked Then
                .Check7 = 3
            Else
                .Check7 = 0
            End If

            ' Photos is taken from the record being replaced; on a first save there is none, so
            ' the new B20 keeps its own default for Photos.
            If pData.B20 IsNot Nothing Then
                .Photos = pData.B20.Photos
            End If
            .Bikou = Bikou.Text
        End With
        ' The whole record is swapped in at once, so pData.B20 never holds a half-filled object.
        pData.B20 = b20

    End Sub

#End Region

#Region "データ読込処理"

    Public Overrides Sub Read(pData As Inspection)

        ' With no data the method exits early and leaves every control as it was.
        If pData Is Nothing OrElse pData.B20 Is Nothing Then
            Exit Sub
        End If

        With pData.B20
            ' A code of 0, or any value without a Case, checks no button, so a button that was
            ' already checked stays checked.
            Select Case .Result
                Case 1
                    Result1.Checked = True
                Case 2
                    Result2.Checked = True
                Case 3
                    Result3.Checked = True
            End Select
            Select Case .Check1
                Case 1
                    Select1_1.Checked = True
                Case 2
                    Select1_2.Checked = True
            End Select

            Check2_a.Checked = .Check2_a
            Check2_i.Checked = .Check2_i
            Check2_u.Checked = .Check2_u
            Check2_e.Checked = .Check2_e
            Check2_o.Checked = .Check2_o

            Check3_a.Checked = .Check3_a
            Check3_i.Checked = .Check3_i
            Check3_u.Checked = .Check3_u
            Check3_e.Checked = .Check3_e
            Check3_o.Checked = .Check3_o

            Select Case .Check4
                Case 1
                    Check4_1.Checked = True
                Case 2
                    Check4_2.Checked = True
                Case 3
                    Check4_3.Checked = True
            End Select

            Check5_a.Checked = .Check5_a
            Check5_i.Checked = .Check5_i
            Check5_u.Checked = .Check5_u
            Check5_e.Checked = .Check5_e
            Check5_o.Checked = .Check5_o

            Check5_ka.Checked = .Check5_ka
            Check5_ki.Checked = .Check5_ki
            Check5_ke.Checked = .Check5_ke

            Check6_a.Checked = .Check6_a
            Check6_i.Checked = .Check6_i
            Check6_u.Checked = .Check6_u
            Check6_e.Checked = .Check6_e

            Select Case .Check7
                Case 1
                    Check7_1.Checked = True
                Case 2
                    Check7_2.Checked = True
                Case 3
                    Check7_3.Checked = True
            End Select

            ' Bikou is restored as text, matching the assignment in Save.
            Bikou.Text = .Bikou

        End With
    End Sub

#End Region

End Class
