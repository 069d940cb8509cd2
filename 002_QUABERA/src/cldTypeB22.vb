' Moves the answers for inspection item 22 between this form's option buttons and text boxes and
' the B22 record held on an Inspection. Save builds a new B22 from the controls and replaces
' pData.B22 with it. Read copies a stored B22 back onto the controls. The photo list is the only
' part not edited here, so Save carries it over from the record it replaces.
Imports QUABERA.clsConst

Public Class cldTypeB22
    Inherits cldBase

    Public Sub New()
        ' The base class gets the input type and page title first; InitializeComponent then runs
        ' before AddEvent, so the form's controls exist by the time AddEvent runs.
        Call MyBase.New(InputType.B, "【２２】 オプション設備配管【給水・給湯管】【排水管】【換気ダクト】")
        Call InitializeComponent()
        Call AddEvent()
    End Sub

    ''' <summary>
    ''' A fresh B22 is filled on every save, so any field not set below is not kept from the earlier
    ''' record, except Photos.
    ''' </summary>
    Public Overrides Sub Save(ByVal pData As Inspection)
        Dim o As New B22
        ' Select Case True takes the first Case whose button is checked, testing in order; if no
        ' button is checked, the value is set to Nothing.
        Select Case True
            '（基本事項）
            Case Result1.Checked
                o.Result = 1      '有り
            Case Result2.Checked
                o.Result = 2      '無し
            Case Result3.Checked
                o.Result = 3      '調査できなかった
            Case Result4.Checked
                o.Result = 4      '対象部位なし
            Case Else
                o.Result = Nothing
        End Select

        Select Case True
            '（１）発錆による赤水の有無
            Case Check1_1.Checked
                o.Check1 = 1      'ア　無い
            Case Check1_2.Checked
                ' Detail text is stored only with answer 2; choosing answer 1 drops any earlier
                ' detail text, because the new record never receives it.
                o.Check1 = 2      'イ　有り（下表に記入）
                o.Check1_a = Check1_a.Text
            Case Else
                o.Check1 = Nothing
        End Select

        Select Case True
            '（２）給水管等からの漏水の有無
            Case Check2_1.Checked
                o.Check2 = 1      'ア　無い
            Case Check2_2.Checked
                o.Check2 = 2      'イ　有り（下表に記入）
                o.Check2_a = Check2_a.Text
            Case Else
                o.Check2 = Nothing
        End Select

        Select Case True
            '（３）排水の滞留の有無
            Case Check3_1.Checked
                o.Check3 = 1      'ア　無い
            Case Check3_2.Checked
                o.Check3 = 2      'イ　有り（下表に記入）
                o.Check3_a = Check3_a.Text
            Case Else
                o.Check3 = Nothing
        End Select

        Select Case True
            '（４）排水管からの漏水の有無
            Case Check4_1.Checked
                o.Check4 = 1      'ア　無い
            Case Check4_2.Checked
                o.Check4 = 2      'イ　有り（下表に記入）
                o.Check4_a = Check4_a.Text
            Case Else
                o.Check4 = Nothing
        End Select

        Select Case True
            '（５）換気ダクトの脱落の有無
            Case Check5_1.Checked
                o.Check5 = 1      'ア　無い
            Case Check5_2.Checked
                o.Check5 = 2      'イ　有り（下表に記入）
                o.Check5_a = Check5_a.Text
            Case Else
                o.Check5 = Nothing
        End Select
        ' Photos are copied so that replacing the record does not lose them; on the first save
        ' there is no earlier record, so none are copied.
        If pData.B22 IsNot Nothing Then o.Photos = pData.B22.Photos   '写真

        o.Bikou = Bikou.Text
        pData.B22 = o
    End Sub

    Public Overrides Sub Read(ByVal pData As Inspection)
        ' With no data or no B22 record, the controls are left exactly as they are.
        If pData Is Nothing OrElse pData.B22 Is Nothing Then Exit Sub
        With pData.B22     '22、オプション設備配管【給水・給湯管】【排水管】【換気ダクト】
            Select Case .Result
                '（基本事項）
                Case 1
                    Result1.Checked = True
                Case 2
                    Result2.Checked = True
                Case 3
                    Result3.Checked = True
                Case 4
                    Result4.Checked = True
                ' Any value other than 1 to 4 loads with no result button selected, so a result
                ' saved as Nothing comes back empty.
                Case Else
                    Result1.Checked = False
                    Result2.Checked = False
                    Result3.Checked = False
                    Result4.Checked = False
            End Select

            ' Unlike Result, these Selects have no Case Else, so a value other than 1 or 2 leaves
            ' both buttons and the text box as they already were.
            Select Case .Check1
                '（１）発錆による赤水の有無
                Case 1
                    Check1_1.Checked = True
                Case 2
                    Check1_2.Checked = True
                    Check1_a.Text = .Check1_a
            End Select

            Select Case .Check2
                '（２）給水管等からの漏水の有無
                Case 1
                    Check2_1.Checked = True
                Case 2
                    Check2_2.Checked = True
                    Check2_a.Text = .Check2_a
            End Select

            Select Case .Check3
                '（３）排水の滞留の有無
                Case 1
                    Check3_1.Checked = True
                Case 2
                    Check3_2.Checked = True
                    Check3_a.Text = .Check3_a
            End Select

            Select Case .Check4
                '（４）排水管からの漏水の有無
                Case 1
                    Check4_1.Checked = True
                Case 2
                    Check4_2.Checked = True
                    Check4_a.Text = .Check4_a
            End Select

            Select Case .Check5
                '（５）換気ダクトの脱落の有無
                Case 1
                    Check5_1.Checked = True
                Case 2
                    Check5_2.Checked = True
                    Check5_a.Text = .Check5_a
            End Select

            ' The remarks text is always copied back, even when the answers above matched no case.
            Bikou.Text = .Bikou
        End With
    End Sub

End Class
