' Moves the B13 section of an inspection record between this panel's controls and its data object,
' in both directions. Save builds a fresh B13 from the radio buttons, direction check boxes and
' remarks text, then replaces pData.B13, keeping only the existing photo list. Read writes a
' stored B13 back into the controls. Both methods use 0 for no selection and otherwise the 1-based
' position of the checked button.
Imports QUABERA.clsConst

Public Class cldTypeB13
    Inherits cldBase

    Public Sub New()
        ' Passes the input type and heading text to the base class before the designer builds the
        ' controls.
        MyBase.New(InputType.B, "【１４】 外壁(雨水)")

        ' この呼び出しは、Windows フォーム デザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        AddEvent()
    End Sub

    ''' <summary>
    ''' データをデータクラスに設定する。
    ''' </summary>
    ''' <param name="pData"></param>
    ''' <remarks>pData.B13 に設定する</remarks>
    Public Overrides Sub Save(pData As Inspection)
        ' A new object replaces the old one, so stored B13 fields not set here are lost, except
        ' Photos, which is copied below.
        Dim Data As New B13
        ' 判定結果を読み込む
        Select Case True
            ' Select Case True takes the first checked button in the listed order. With none
            ' checked, the code is 0.
            Case Result1.Checked
                Data.Result = 1
            Case Result2.Checked
                Data.Result = 2
            Case Result3.Checked
                Data.Result = 3
            Case Result4.Checked
                Data.Result = 4
            Case Else
                Data.Result = 0
        End Select

        ' 有りの場所１　
        Select Case True
            Case Check1_1.Checked
                Data.Check1 = 1
            Case Check1_2.Checked
                Data.Check1 = 2
                ' The direction flags are saved only for option 2. Option 1 leaves them at the new
                ' object's defaults.
                Data.Check1_a_E = Check1_a_E.Checked
                Data.Check1_a_W = Check1_a_W.Checked
                Data.Check1_a_S = Check1_a_S.Checked
                Data.Check1_a_N = Check1_a_N.Checked
            Case Else
                Data.Check1 = 0
        End Select

        ' 有りの場所２　
        Select Case True
            Case Check2_1.Checked
                Data.Check2 = 1
            Case Check2_2.Checked
                Data.Check2 = 2
                Data.Check2_a_E = Check2_a_E.Checked
                Data.Check2_a_W = Check2_a_W.Checked
                Data.Check2_a_S = Check2_a_S.Checked
                Data.Check2_a_N = Check2_a_N.Checked
            Case Else
                Data.Check2 = 0
        End Select

        ' 写真は項目クラスで管理
        If pData.B13 IsNot Nothing Then Data.Photos = pData.B13.Photos

        Data.Bikou = Bikou.Text

        pData.B13 = Data
    End Sub
    ''' <summary>
    ''' データをデータクラスから読み込む
    ''' </summary>
    ''' <param name="pData"></param>
    ''' <remarks>pData.B13 を読み込む</remarks>
    Public Overrides Sub Read(pData As Inspection)
        ' With no data, the method returns without touching the controls, so the panel keeps its
        ' current state.
        If pData Is Nothing OrElse pData.B13 Is Nothing Then Exit Sub
        Dim Data As B13 = pData.B13

        ' 判定結果を書き込む
        Select Case Data.Result
            ' A code of 0, or any value outside 1 to 4, checks no button and leaves the earlier
            ' selection in place.
            Case 1
                Result1.Checked = True
            Case 2
                Result2.Checked = True
            Case 3
                Result3.Checked = True
            Case 4
                Result4.Checked = True
        End Select

        ' 有りの場所１
        Select Case Data.Check1
            Case 1
                Check1_1.Checked = True
            Case 2
                Check1_2.Checked = True
                ' The direction boxes are filled only for code 2, matching Save.
                Check1_a_E.Checked = Data.Check1_a_E
                Check1_a_W.Checked = Data.Check1_a_W
                Check1_a_S.Checked = Data.Check1_a_S
                Check1_a_N.Checked = Data.Check1_a_N
        End Select

        ' 有りの場所２
        Select Case Data.Check2
            Case 1
                Check2_1.Checked = True
            Case 2
                Check2_2.Checked = True
                Check2_a_E.Checked = Data.Check2_a_E
                Check2_a_W.Checked = Data.Check2_a_W
                Check2_a_S.Checked = Data.Check2_a_S
                Check2_a_N.Checked = Data.Check2_a_N
        End Select

        Bikou.Text = Data.Bikou
    End Sub

End Class
