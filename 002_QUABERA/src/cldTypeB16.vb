''' <summary>
''' Moves one inspection item between the form and the Inspection data. Save builds a fresh B16
''' record from the controls, and Read puts a stored record back onto them. Each radio group becomes
''' an integer code, with 0 when no button in the group is checked. The text of Check1_a is kept
''' only when Check1_2 is selected.
''' </summary>
Public Class cldTypeB16
    Inherits QUABERA.cldBase

    ''' <summary>
    ''' Passes input type B and the caption to the base first, and AddEvent runs after
    ''' InitializeComponent so that the controls it uses already exist.
    ''' </summary>
    Public Sub New()
        MyBase.New(clsConst.InputType.B, "【１７】 内壁(雨水)")

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        AddEvent()

    End Sub

    ''' <summary>
    ''' 画面情報を入力情報(クラスinspection)へ転記する
    ''' </summary>
    ''' <param name="pData">Inspectionクラス</param>
    Public Overrides Sub Save(ByVal pData As QUABERA.Inspection)
        Dim p As New QUABERA.B16

        ' Select Case True takes the first checked button in order, so if only Result3 is checked,
        ' Result becomes 3.
        Select Case True
            Case Result1.Checked
                p.Result = 1
            Case Result2.Checked
                p.Result = 2
            Case Result3.Checked
                p.Result = 3
            Case Result4.Checked
                p.Result = 4
            Case Else
                p.Result = 0
        End Select

        Select Case True
            Case Check1_1.Checked
                p.Check1 = 1
            Case Check1_2.Checked
                p.Check1 = 2
                p.Check1_a = Check1_a.Text
            Case Else
                p.Check1 = 0
        End Select

        ' The controls never edit Photos, so the new record copies them from any existing B16;
        ' otherwise saving would drop them.
        If pData.B16 IsNot Nothing Then
            p.Photos = pData.B16.Photos
        End If

        p.Bikou = Bikou.Text
        pData.B16 = p
    End Sub
    Public Overrides Sub Read(ByVal pData As QUABERA.Inspection)
        If pData Is Nothing OrElse pData.B16 Is Nothing Then Exit Sub
        Dim inp As QUABERA.B16 = pData.B16

        ' A code of 0 or outside 1 to 4 checks no button and leaves the group as it was.
        Select Case inp.Result
            Case 1
                Result1.Checked = True
            Case 2
                Result2.Checked = True
            Case 3
                Result3.Checked = True
            Case 4
                Result4.Checked = True
        End Select

        Select Case inp.Check1
            Case 1
                Check1_1.Checked = True
            Case 2
                Check1_2.Checked = True
                Check1_a.Text = inp.Check1_a
        End Select

        Bikou.Text = inp.Bikou
    End Sub

End Class
