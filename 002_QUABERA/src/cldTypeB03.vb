''' <summary>
''' Moves one section of an inspection record, a `B03`, between the form's controls and the
''' `Inspection` data. `Save` reads each group of option buttons as a code from 0 to 4 and the
''' matching text boxes into a new `B03`, then replaces `pData.B03`. `Read` does the reverse,
''' checking the button that matches each stored code and filling its text boxes. The constructor
''' passes input type B and a caption to the base class, then builds the controls before calling
''' `AddEvent`.
''' </summary>
Public Class cldTypeB03

    Sub New()
        MyBase.New(clsConst.InputType.B, "【 ３ 】 床(構造)")

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        AddEvent()
    End Sub

    ''' <summary>
    ''' 画面から値の取得
    ''' </summary>
    ''' <param name="pData"></param>
    ''' <remarks></remarks>
    Public Overrides Sub Save(pData As Inspection)
        ' A new `B03` is built on every save, so any field not set below keeps its default; for
        ' example, choosing `Check1_1` leaves `Check1_a` and `Check1_b` unsaved.
        Dim sData As New B03

        ' `Select Case True` takes the first checked button in order, and if none is checked the
        ' code is 0.
        Select Case True
            Case Result1.Checked
                sData.Result = 1
            Case Result2.Checked
                sData.Result = 2
            Case Result3.Checked
                sData.Result = 3
            Case Result4.Checked
                sData.Result = 4
            Case Else
                sData.Result = 0
        End Select

        Select Case True
            Case Check1_1.Checked
                sData.Check1 = 1
            Case Check1_2.Checked
                sData.Check1 = 2
                ' Detail text is kept only when option 2 is chosen.
                sData.Check1_a = Check1_a.Text
                sData.Check1_b = Check1_b.Text
            Case Else
                sData.Check1 = 0
        End Select

        Select Case True
            Case Check2_1.Checked
                sData.Check2 = 1
            Case Check2_2.Checked
                sData.Check2 = 2
                sData.Check2_a = Check2_a.Text
            Case Else
                sData.Check2 = 0
        End Select

        Select Case True
            Case Check3_1.Checked
                sData.Check3 = 1
            Case Check3_2.Checked
                sData.Check3 = 2
                sData.Check3_a = Check3_a.Text
                sData.Check3_b = Check3_b.Text
            Case Else
                sData.Check3 = 0
        End Select

        ' Photos are not edited on this form, so they are carried over from the existing `B03`; on
        ' a first save there is nothing to copy.
        If pData.B03 IsNot Nothing Then
            sData.Photos = pData.B03.Photos
        End If
        sData.Bikou = Bikou.Text

        pData.B03 = sData
    End Sub

    ''' <summary>
    ''' 取得した値を画面にセット
    ''' </summary>
    ''' <param name="pData">調査データ</param>
    ''' <remarks></remarks>
    Public Overrides Sub Read(pData As Inspection)
        ' With no data, the controls are left as they are.
        If pData Is Nothing OrElse pData.B03 Is Nothing Then
            Exit Sub
        End If
        Dim sData As B03 = pData.B03

        ' A code of 0 or any value not listed checks no button, so the earlier state of the
        ' control stays.
        Select Case sData.Result
            Case 1 : Result1.Checked = True
            Case 2 : Result2.Checked = True
            Case 3 : Result3.Checked = True
            Case 4 : Result4.Checked = True
        End Select

        Select Case sData.Check1
            Case 1 : Check1_1.Checked = True
            Case 2
                Check1_2.Checked = True
                Check1_a.Text = sData.Check1_a
                Check1_b.Text = sData.Check1_b
        End Select

        Select Case sData.Check2
            Case 1 : Check2_1.Checked = True
            Case 2
                Check2_2.Checked = True
                Check2_a.Text = sData.Check2_a
        End Select

        Select Case sData.Check3
            Case 1 : Check3_1.Checked = True
            Case 2
                Check3_2.Checked = True
                Check3_a.Text = sData.Check3_a
                Check3_b.Text = sData.Check3_b
        End Select

        Bikou.Text = sData.Bikou
    End Sub

End Class
