''' <summary>
''' Inspection input form of type B that copies its radio buttons and text boxes into a B10 record
''' on the shared Inspection, and back again. Save builds a new B10 each time, keeps only the photos
''' from the previous record, and replaces pData.B10. Read restores the controls from that record
''' and does nothing if there is none.
''' </summary>
Public Class cldTypeB10
    Inherits cldBase


#Region "初期処理"

    Public Sub New()
        MyBase.New(clsConst.InputType.B, "【１０】 蟻害(構造)")
        InitializeComponent()

        'イベント追加
        Me.AddEvent()
    End Sub
#End Region

#Region "オーバーライドメソッド"

    Public Overrides Sub Save(ByVal pData As Inspection)
        Dim Pb10 As New B10

        '点検結果
        Select Case True
            ' Select Case True takes the first checked button in order; if none is checked, the
            ' value is stored as 0.
            Case Result1.Checked : Pb10.Result = 1
            Case Result2.Checked : Pb10.Result = 2
            Case Result3.Checked : Pb10.Result = 3
            Case Result4.Checked : Pb10.Result = 4
            Case Else : Pb10.Result = 0
        End Select

        '項目①
        Select Case True
            Case Select1_1.Checked : Pb10.Check1 = 1
            Case Select1_2.Checked : Pb10.Check1 = 2
            Case Select1_3.Checked : Pb10.Check1 = 3
            Case Else : Pb10.Check1 = 0
        End Select

        '項目②
        Select Case True
            Case Check2_1.Checked : Pb10.Check2 = 1
            ' The Check2_a text is stored only when the second option is chosen; otherwise it is
            ' not carried into the new record.
            Case Check2_2.Checked : Pb10.Check2 = 2 : Pb10.Check2_a = Check2_a.Text
            Case Else : Pb10.Check2 = 0
        End Select

        '写真
        If pData.B10 IsNot Nothing Then Pb10.Photos = pData.B10.Photos

        '備考
        Pb10.Bikou = Bikou.Text

        pData.B10 = Pb10
    End Sub

    Public Overrides Sub Read(ByVal pData As Inspection)
        ' An early return leaves every control exactly as it was.
        If pData Is Nothing OrElse pData.B10 Is Nothing Then Return

        Dim Pb10 = pData.B10

        '点検結果
        Select Case Pb10.Result
            ' A stored 0 or any other value matches no case, so no button is checked here and the
            ' current selection stays.
            Case 1 : Result1.Checked = True
            Case 2 : Result2.Checked = True
            Case 3 : Result3.Checked = True
            Case 4 : Result4.Checked = True
        End Select

        '項目①
        Select Case Pb10.Check1
            Case 1 : Select1_1.Checked = True
            Case 2 : Select1_2.Checked = True
            Case 3 : Select1_3.Checked = True
        End Select

        '項目②
        Select Case Pb10.Check2
            Case 1 : Check2_1.Checked = True
            Case 2 : Check2_2.Checked = True : Check2_a.Text = Pb10.Check2_a
        End Select

        '備考
        Bikou.Text = Pb10.Bikou
    End Sub

#End Region

End Class
