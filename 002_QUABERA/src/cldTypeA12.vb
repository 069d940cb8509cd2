''' <summary>
''' Moves one inspection item's state between this form and an Inspection's A12 record. Save builds
''' a new A12 from the selected options and the remarks text, keeps the photos of any earlier
''' record, and then replaces pData.A12 with it. Read reverses this and does nothing when the
''' inspection or its A12 is missing.
''' </summary>
Public Class cldTypeA12
    Inherits cldBase
    Public Sub New()
        Call MyBase.New(clsConst.InputType.A, "【１２】 天井(雨水)")

        '画面デザイン初期化
        InitializeComponent()
        'イベント登録
        AddEvent()
    End Sub
    Public Overrides Sub Save(ByVal pData As Inspection)
        Dim _A12 As New A12

        ' Select Case True takes the first checked option in order, so only Result3 checked gives
        ' 3, and none checked gives 0.
        Select Case True
            Case Result1.Checked
                _A12.Result = 1
            Case Result2.Checked
                _A12.Result = 2
            Case Result3.Checked
                _A12.Result = 3
            Case Result4.Checked
                _A12.Result = 4
            Case Else
                _A12.Result = 0
        End Select

        Select Case True
            Case Check1_1.Checked
                _A12.Check1 = 1
            Case Check1_2.Checked
                _A12.Check1 = 2
                ' The Check1_a text is stored only when option 2 is chosen.
                _A12.Check1_a = Check1_a.Text
            Case Else
                _A12.Check1 = 0
        End Select
        ' This form does not edit photos, so they are copied over; otherwise saving would drop
        ' them.
        If (Not pData.A12 Is Nothing) Then
            _A12.Photos = pData.A12.Photos
        End If

        _A12.Bikou = Bikou.Text

        pData.A12 = _A12
    End Sub
    Public Overrides Sub Read(ByVal pData As Inspection)
        If (pData Is Nothing OrElse pData.A12 Is Nothing) Then Exit Sub
        Dim _A12 As A12 = pData.A12

        Select Case _A12.Result
            Case 1
                Result1.Checked = True
            Case 2
                Result2.Checked = True
            Case 3
                Result3.Checked = True
            Case 4
                Result4.Checked = True
            Case Else
                ' Any stored value other than 1 to 4, including 0 for nothing chosen, leaves
                ' every result unselected, so saving again stores 0.
                Result1.Checked = False
                Result2.Checked = False
                Result3.Checked = False
                Result4.Checked = False
        End Select

        ' With no Case Else, a Check1 of 0 leaves both options as they were.
        Select Case _A12.Check1
            Case 1
                Check1_1.Checked = True
            Case 2
                Check1_2.Checked = True
                Check1_a.Text = _A12.Check1_a
        End Select


        Bikou.Text = _A12.Bikou
    End Sub
End Class
