''' <summary>
''' Form for one inspection item that moves radio-button choices and remark text between its
''' controls and the B18 record of an Inspection. Save builds a new B18 from the controls and
''' replaces pData.B18, carrying over only the existing photos. Read puts a stored B18 back into the
''' controls.
''' </summary>
Public Class cldTypeB18
    Public Sub New()
        MyBase.New(clsConst.InputType.B, "【１９】 小屋組(雨水)")

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        AddEvent()
    End Sub

    Public Overrides Sub Save(ByVal pData As Inspection)
        Dim pB18 As New B18
        ' Select Case True takes the first checked button in this order, and gives 0 when none is
        ' checked.
        Select Case True
            Case Me.Result1.Checked
                pB18.Result = 1
            Case Me.Result2.Checked
                pB18.Result = 2
            Case Me.Result3.Checked
                pB18.Result = 3
            Case Me.Result4.Checked
                pB18.Result = 4
            Case Else
                pB18.Result = 0
        End Select

        Select Case True
            Case Me.Check1_1.Checked
                pB18.Check1 = 1
            Case Me.Check1_2.Checked
                pB18.Check1 = 2
                ' The Check1_a text is saved only when the second option is chosen; otherwise it
                ' is not set.
                pB18.Check1_a = Me.Check1_a.Text
            Case Else
                pB18.Check1 = 0
        End Select

        ' The controls do not hold photos, so they are copied from the previous record.
        If pData.B18 IsNot Nothing Then
            pB18.Photos = pData.B18.Photos
        End If

        pB18.Bikou = Me.Bikou.Text

        pData.B18 = pB18

    End Sub


    Public Overrides Sub Read(ByVal pData As Inspection)
        ' With no stored record the controls are left unchanged, and a value such as 0 selects no
        ' button.
        If pData Is Nothing OrElse pData.B18 Is Nothing Then
            Return
        End If
        Dim pB18 As B18 = pData.B18
        '1 該当有無
        Select Case pB18.Result
            Case 1
                Me.Result1.Checked = True
            Case 2
                Me.Result2.Checked = True
            Case 3
                Me.Result3.Checked = True
            Case 4
                Me.Result4.Checked = True
        End Select
        '1 (1) 雨漏りの跡
        Select Case pB18.Check1
            Case 1
                Me.Check1_1.Checked = True
            Case 2
                Me.Check1_2.Checked = True
                Me.Check1_a.Text = pB18.Check1_a
        End Select

        Me.Bikou.Text = pB18.Bikou
    End Sub

End Class
