''' <summary>
''' Form panel that moves one inspection item between its on-screen controls and the A09 record of
''' an Inspection. Save reads the controls and replaces pData.A09 with a newly built record, and
''' Read copies a stored record back into the controls. Each radio group is stored as a small
''' integer code: 1 to 4 for Result, 1 or 2 for the other groups, and 0 when nothing is selected.
''' Save and Read use the same codes and the same text fields, so a record can go through Read and
''' then Save again. Photos are never edited here; Save only carries them over from the record it
''' replaces.
''' </summary>
Public Class cldTypeA09
    Public Sub New()
        MyBase.New(clsConst.InputType.A, "【 ９ 】 鉄筋探査(構造)")
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        AddEvent()
    End Sub
    ''' <summary>
    ''' Select Case True picks the first checked button in the listed order. For example, with
    ''' Result3 checked, .Result becomes 3. If no button in a group is checked, the Case Else branch
    ''' stores 0.
    ''' </summary>
    Public Overrides Sub Save(ByVal pData As Inspection)
        Dim dat As New A09
        With dat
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
                Case Select1_1.Checked
                    .Check1 = 1
                Case Select1_2.Checked
                    .Check1 = 2
                Case Else
                    .Check1 = 0
            End Select
            ' The location text is saved whatever the selection is. The detail text is saved only
            ' for the selected option, so the other option's detail keeps its default value in the
            ' new record.
            .Check2_loc = Check2_loc.Text
            Select Case True
                Case Check2_1.Checked
                    .Check2 = 1
                    .Check2_1a = Check2_1a.Text
                Case Check2_2.Checked
                    .Check2 = 2
                    .Check2_2a = Check2_2a.Text
                ' Neither option is checked, so the group gets code 0 and no detail text is
                ' copied.
                Case Else
                    .Check2 = 0
            End Select
            .Check3_loc = Check3_loc.Text
            Select Case True
                Case Check3_1.Checked
                    .Check3 = 1
                    .Check3_1a = Check3_1a.Text
                Case Check3_2.Checked
                    .Check3 = 2
                    .Check3_2a = Check3_2a.Text
                Case Else
                    .Check3 = 0
            End Select
            ' Groups 4 to 7 repeat the same pattern. Each has its own location box and a detail
            ' box for each of its two options.
            .Check4_loc = Check4_loc.Text
            Select Case True
                Case Check4_1.Checked
                    .Check4 = 1
                    .Check4_1a = Check4_1a.Text
                Case Check4_2.Checked
                    .Check4 = 2
                    .Check4_2a = Check4_2a.Text
                Case Else
                    .Check4 = 0
            End Select
            .Check5_loc = Check5_loc.Text
            Select Case True
                Case Check5_1.Checked
                    .Check5 = 1
                    .Check5_1a = Check5_1a.Text
                Case Check5_2.Checked
                    .Check5 = 2
                    .Check5_2a = Check5_2a.Text
                Case Else
                    .Check5 = 0
            End Select
            .Check6_loc = Check6_loc.Text
            Select Case True
                Case Check6_1.Checked
                    .Check6 = 1
                    .Check6_1a = Check6_1a.Text
                Case Check6_2.Checked
                    .Check6 = 2
                    .Check6_2a = Check6_2a.Text
                Case Else
                    .Check6 = 0
            End Select
            .Check7_loc = Check7_loc.Text
            Select Case True
                Case Check7_1.Checked
                    .Check7 = 1
                    .Check7_1a = Check7_1a.Text
                Case Check7_2.Checked
                    .Check7 = 2
                    .Check7_2a = Check7_2a.Text
                Case Else
                    .Check7 = 0
            End Select
            ' dat is a new object, so the photos must be copied from the previous record or they
            ' would be lost on every save. On the first save, pData.A09 is Nothing and Photos
            ' keeps its default.
            If pData.A09 IsNot Nothing Then .Photos = pData.A09.Photos

            .Bikou = Bikou.Text
        End With
        ' The whole record is replaced, not merged with the old one.
        pData.A09 = dat
    End Sub

    ''' <summary>
    ''' If there is no data or no A09 record, the method returns before changing any control, so the
    ''' controls keep what they already show.
    ''' </summary>
    Public Overrides Sub Read(ByVal pData As Inspection)
        If pData Is Nothing OrElse pData.A09 Is Nothing Then Return
        With pData.A09
            Select Case .Result
                Case 1
                    Result1.Checked = True
                Case 2
                    Result2.Checked = True
                Case 3
                    Result3.Checked = True
                Case 4
                    Result4.Checked = True
                ' A stored 0 or any unknown code clears all four radios, so saving again after
                ' loading writes 0.
                Case Else
                    Result1.Checked = False
                    Result2.Checked = False
                    Result3.Checked = False
                    Result4.Checked = False
            End Select
            ' This group has no Case Else, unlike Result. A stored 0 or an unknown code leaves
            ' Select1_1 and Select1_2 as they currently are.
            Select Case .Check1
                Case 1
                    Select1_1.Checked = True
                Case 2
                    Select1_2.Checked = True
            End Select
            ' The location text is always restored. The detail text is restored only for the
            ' stored choice, which matches what Save writes. The same applies to groups 3 to 7.
            Check2_loc.Text = .Check2_loc
            Select Case .Check2
                Case 1
                    Check2_1.Checked = True
                    Check2_1a.Text = .Check2_1a
                Case 2
                    Check2_2.Checked = True
                    Check2_2a.Text = .Check2_2a
            End Select
            Check3_loc.Text = .Check3_loc
            Select Case .Check3
                Case 1
                    Check3_1.Checked = True
                    Check3_1a.Text = .Check3_1a
                Case 2
                    Check3_2.Checked = True
                    Check3_2a.Text = .Check3_2a
            End Select
            Check4_loc.Text = .Check4_loc
            Select Case .Check4
                Case 1
                    Check4_1.Checked = True
                    Check4_1a.Text = .Check4_1a
                Case 2
                    Check4_2.Checked = True
                    Check4_2a.Text = .Check4_2a
            End Select
            Check5_loc.Text = .Check5_loc
            Select Case .Check5
                Case 1
                    Check5_1.Checked = True
                    Check5_1a.Text = .Check5_1a
                Case 2
                    Check5_2.Checked = True
                    Check5_2a.Text = .Check5_2a
            End Select
            Check6_loc.Text = .Check6_loc
            Select Case .Check6
                Case 1
                    Check6_1.Checked = True
                    Check6_1a.Text = .Check6_1a
                Case 2
                    Check6_2.Checked = True
                    Check6_2a.Text = .Check6_2a
            End Select
            Check7_loc.Text = .Check7_loc
            Select Case .Check7
                Case 1
                    Check7_1.Checked = True
                    Check7_1a.Text = .Check7_1a
                Case 2
                    Check7_2.Checked = True
                    Check7_2a.Text = .Check7_2a
            End Select
            ' The remarks text is restored last and is not tied to any radio group.
            Bikou.Text = .Bikou
        End With
    End Sub

End Class
