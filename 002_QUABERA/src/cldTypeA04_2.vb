''' <summary>
''' A panel for one inspection section that copies answers between its option buttons and text boxes
''' and the A04_2 record held on an Inspection. The constructor passes input type A and the section
''' title to cldBase, builds the designer controls, then calls AddEvent, so the controls exist
''' before events are attached. Save builds a new A04_2 from the controls and replaces pData.A04_2,
''' keeping only the existing Photos. Read does the reverse and does nothing when pData or its A04_2
''' is Nothing. Each group is stored as 0 for no selection and 1 or 2 for the chosen button, or 1 to
''' 4 for the result.
''' </summary>
Public Class cldTypeA04_2
    Inherits cldBase
#Region "宣言"

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' VB requires the base constructor call to come first, before any control is built.
        MyBase.New(clsConst.InputType.A, "【 ４ 】 外壁２(構造)")

        ' この呼び出しはデザイナで必要です。
        InitializeComponent()

        '各入力項目にイベントを登録する
        AddEvent()

    End Sub

#End Region

#Region "継承したメソッド"

    ''' <summary>
    ''' 画面の情報をデータオブジェクトに格納する
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub Save(ByVal pData As Inspection)

        ' A fresh object is built on every save, so a field not assigned below is left at its
        ' default rather than keeping its earlier value.
        Dim a_04_2 As New A04_2

        '調査結果
        Select Case True
            ' Select Case True takes the first checked button in the listed order, and no checked
            ' button gives 0.
            Case Result1.Checked
                a_04_2.Result = 1
            Case Result2.Checked
                a_04_2.Result = 2
            Case Result3.Checked
                a_04_2.Result = 3
            Case Result4.Checked
                a_04_2.Result = 4
            Case Else
                a_04_2.Result = 0
        End Select

        'ひび割れ
        Select Case True
            Case Check1_1.Checked
                a_04_2.Check1 = 1
            Case Check1_2.Checked
                a_04_2.Check1 = 2
                ' Detail texts are stored only under the second button, so choosing Check1_1 saves
                ' Check1 = 1 and drops any text typed in Check1_a and Check1_b.
                a_04_2.Check1_a = Check1_a.Text
                a_04_2.Check1_b = Check1_b.Text
            Case Else
                a_04_2.Check1 = 0
        End Select

        'ひび割れ2
        Select Case True
            Case Check2_1.Checked
                a_04_2.Check2 = 1
            Case Check2_2.Checked
                a_04_2.Check2 = 2
                a_04_2.Check2_a = Check2_a.Text
                a_04_2.Check2_b = Check2_b.Text
            Case Else
                a_04_2.Check2 = 0
        End Select

        '著しい浮き
        Select Case True
            Case Check3_1.Checked
                a_04_2.Check3 = 1
            Case Check3_2.Checked
                a_04_2.Check3 = 2
                ' This group has only one detail text, as does Check5.
                a_04_2.Check3_a = Check3_a.Text
            Case Else
                a_04_2.Check3 = 0
        End Select

        'ひび割れ(塗壁仕上げ)
        Select Case True
            Case Check4_1.Checked
                a_04_2.Check4 = 1
            Case Check4_2.Checked
                a_04_2.Check4 = 2
                a_04_2.Check4_a = Check4_a.Text
                a_04_2.Check4_b = Check4_b.Text
            Case Else
                a_04_2.Check4 = 0
        End Select

        '著しい浮き(塗壁仕上げ)
        Select Case True
            Case Check5_1.Checked
                a_04_2.Check5 = 1
            Case Check5_2.Checked
                a_04_2.Check5 = 2
                a_04_2.Check5_a = Check5_a.Text
            Case Else
                a_04_2.Check5 = 0
        End Select

        If pData.A04_2 IsNot Nothing Then
            ' Photos are not edited on this panel, so they are carried over from the record being
            ' replaced; on a first save there is none to copy.
            a_04_2.Photos = pData.A04_2.Photos
        End If
        a_04_2.Bikou = Bikou.Text

        ' The whole record is swapped in at once, replacing any earlier A04_2.
        pData.A04_2 = a_04_2
    End Sub

    ''' <summary>
    ''' データオブジェクトの情報を画面に設定する
    ''' </summary>
    ''' <param name="pData">対象データオブジェクト</param>
    ''' <remarks></remarks>
    Public Overrides Sub Read(ByVal pData As Inspection)

        'データが設定されていない場合はなにもしない
        If (pData Is Nothing) OrElse (pData.A04_2 Is Nothing) Then
            Exit Sub
        End If

        With pData.A04_2

            '調査結果
            Select Case .Result
                Case 1
                    Result1.Checked = True
                Case 2
                    Result2.Checked = True
                Case 3
                    Result3.Checked = True
                Case 4
                    Result4.Checked = True
                Case Else
                    ' Any stored value outside 1 to 4, including the 0 that Save writes when
                    ' nothing is chosen, reloads with no button selected, so an unanswered result
                    ' round-trips.
                    Result1.Checked = False
                    Result2.Checked = False
                    Result3.Checked = False
                    Result4.Checked = False
            End Select

            'ひび割れ
            Select Case .Check1
                ' Unlike the result, these groups have no Case Else, so a stored 0 leaves the
                ' buttons and text boxes as they already are on screen.
                Case 1
                    Check1_1.Checked = True
                Case 2
                    Check1_2.Checked = True
                    Check1_a.Text = .Check1_a
                    Check1_b.Text = .Check1_b
            End Select
            'ひび割れ
            Select Case .Check2
                Case 1
                    Check2_1.Checked = True
                Case 2
                    Check2_2.Checked = True
                    Check2_a.Text = .Check2_a
                    Check2_b.Text = .Check2_b
            End Select
            '著しい浮き
            Select Case .Check3
                Case 1
                    Check3_1.Checked = True
                Case 2
                    Check3_2.Checked = True
                    Check3_a.Text = .Check3_a
            End Select
            'ひび割れ
            Select Case .Check4
                Case 1
                    Check4_1.Checked = True
                Case 2
                    Check4_2.Checked = True
                    Check4_a.Text = .Check4_a
                    Check4_b.Text = .Check4_b
            End Select
            '著しい浮き
            Select Case .Check5
                Case 1
                    Check5_1.Checked = True
                Case 2
                    Check5_2.Checked = True
                    Check5_a.Text = .Check5_a
            End Select

            ' The remark is restored whatever the check values are.
            Bikou.Text = .Bikou
        End With

    End Sub
#End Region
End Class
