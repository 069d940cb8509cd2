''' <summary>
''' Edits one inspection item of input type B, moving it between a B12 record and the form's radio
''' buttons and text boxes. The constructor hands the type and caption to the base class, then
''' builds the controls before AddEvent runs. Save encodes each radio group as a number (0 when
''' nothing is checked) and replaces pData.B12 with a fresh record. Read reverses this mapping from
''' an existing record.
''' </summary>
Public Class cldTypeB12

    Public Sub New()
        MyBase.New(clsConst.InputType.B, "【１３】 コンクリート圧縮強度(構造)")

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Call Me.AddEvent()

    End Sub

    Public Overrides Sub Save(ByVal pData As Inspection)

        Dim newData As New B12

        ' Select Case True takes the first checked button in order: if Result3 is checked, Result
        ' becomes 3, and if none is checked it becomes 0.
        Select Case True
            Case Me.Result1.Checked
                newData.Result = 1
            Case Me.Result2.Checked
                newData.Result = 2
            Case Me.Result3.Checked
                newData.Result = 3
            Case Me.Result4.Checked
                newData.Result = 4
            Case Else
                newData.Result = 0
        End Select

        Select Case True
            Case Me.Select1_1.Checked
                newData.Check1 = 1
            Case Me.Select1_2.Checked
                newData.Check1 = 2
            Case Else
                newData.Check1 = 0
        End Select

        newData.Check2_loc = Me.Check2_loc.Text

        Select Case True
            Case Me.Check2_1.Checked
                newData.Check2 = 1
            Case Me.Check2_2.Checked
                newData.Check2 = 2
                ' The Check2_a text is stored only when option 2 is chosen; otherwise the new
                ' record keeps its default value.
                newData.Check2_a = Me.Check2_a.Text
            Case Else
                newData.Check2 = 0
        End Select

        newData.Check3_loc = Me.Check3_loc.Text

        Select Case True
            Case Me.Check3_1.Checked
                newData.Check3 = 1
            Case Me.Check3_2.Checked
                newData.Check3 = 2
                newData.Check3_a = Me.Check3_a.Text
            Case Else
                newData.Check3 = 0
        End Select

        ' Photos are not edited on this form, so they are copied from the previous record to
        ' survive the replacement below.
        If pData.B12 IsNot Nothing Then newData.Photos = pData.B12.Photos

        newData.Bikou = Me.Bikou.Text

        pData.B12 = newData

    End Sub

    Public Overrides Sub Read(ByVal pData As Inspection)

        ' With no record, the method returns at once and the controls keep their current state.
        If pData Is Nothing OrElse pData.B12 Is Nothing Then Exit Sub

        With pData.B12
            ' A code of 0 or any other unlisted value checks no button, so an earlier selection
            ' stays checked.
            Select Case .Result
                Case 1
                    Me.Result1.Checked = True
                Case 2
                    Me.Result2.Checked = True
                Case 3
                    Me.Result3.Checked = True
                Case 4
                    Me.Result4.Checked = True
            End Select

            Select Case .Check1
                Case 1
                    Me.Select1_1.Checked = True
                Case 2
                    Me.Select1_2.Checked = True
            End Select

            Me.Check2_loc.Text = .Check2_loc


            Select Case .Check2
                Case 1
                    Me.Check2_1.Checked = True
                Case 2
                    Me.Check2_2.Checked = True
                    Me.Check2_a.Text = .Check2_a
            End Select

            Me.Check3_loc.Text = .Check3_loc

            Select Case .Check3
                Case 1
                    Me.Check3_1.Checked = True
                Case 2
                    Me.Check3_2.Checked = True
                    Me.Check3_a.Text = .Check3_a
            End Select

            Me.Bikou.Text = .Bikou

        End With
    End Sub

End Class
