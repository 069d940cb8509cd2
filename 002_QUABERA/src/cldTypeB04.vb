''' <summary>
''' A panel for one inspection item (columns and beams, structural) that copies radio-button choices
''' and text boxes into a B04 record and back. Save builds a fresh B04 from the controls and
''' replaces pData.B04, keeping only the earlier record's Photos. Read reverses this when a record
''' exists. Each check stores 1 or 2 for its first or second option and 0 when neither is checked.
''' Its detail texts are kept only for option 2.
''' </summary>
Public Class cldTypeB04

#Region "コンストラクター"

  Public Sub New()
    ' The base constructor receives input type B and this item's caption before the designer
    ' controls are created.
    MyBase.New(clsConst.InputType.B, "【 ４ 】 柱及び梁(構造)")
    InitializeComponent()
    AddEvent()
  End Sub

#End Region

#Region "継承メソッド"

  Public Overrides Sub Save(ByVal pData As Inspection)
    Dim data As New B04

    '調査結果の有無
    Select Case True
      ' Select Case True takes the first checked button in this order, so Result is 0 only when
      ' none is checked.
      Case Result1.Checked : data.Result = 1
      Case Result2.Checked : data.Result = 2
      Case Result3.Checked : data.Result = 3
      Case Result4.Checked : data.Result = 4
      Case Else : data.Result = 0
    End Select

    '著しいひび割れの有無
    Select Case True
      Case Check1_1.Checked
        data.Check1 = 1
      Case Check1_2.Checked
        data.Check1 = 2
        ' Detail texts are copied only for option 2, so choosing option 1 drops any text typed
        ' earlier from the saved record.
        data.Check1_a = Check1_a.Text
        data.Check1_b = Check1_b.Text
      Case Else : data.Check1 = 0
    End Select

    '傾斜の有無
    Select Case True
      Case Check2_1.Checked
        data.Check2 = 1

      Case Check2_2.Checked
        data.Check2 = 2
        data.Check2_a = Check2_a.Text
        data.Check2_b = Check2_b.Text
      Case Else : data.Check2 = 0
    End Select

    '梁の著しいひび割れの有無
    Select Case True
      Case Check3_1.Checked
        data.Check3 = 1
      Case Check3_2.Checked
        data.Check3 = 2
        data.Check3_a = Check3_a.Text
        data.Check3_b = Check3_b.Text
      Case Else : data.Check3 = 0
    End Select

    '梁の著しいたわみ
    Select Case True
      Case Check4_1.Checked
        data.Check4 = 1
      Case Check4_2.Checked
        data.Check4 = 2
        data.Check4_a = Check4_a.Text
      Case Else : data.Check4 = 0
    End Select


    ' Photos are not edited here, so they are carried over from the previous record; without this,
    ' every Save would discard them.
    If Not pData.B04 Is Nothing Then
      data.Photos = pData.B04.Photos
    End If
    data.Bikou = Bikou.Text

    '格納
    pData.B04 = data
  End Sub

  Public Overrides Sub Read(ByVal pData As Inspection)
    ' With no inspection or no B04 record the controls are left unchanged.
    If pData Is Nothing OrElse pData.B04 Is Nothing Then Exit Sub
    Dim data As B04 = pData.B04

    ' A stored 0 matches no case, so no Result button is set.
    Select Case data.Result
      Case 1 : Result1.Checked = True
      Case 2 : Result2.Checked = True
      Case 3 : Result3.Checked = True
      Case 4 : Result4.Checked = True
    End Select

    '著しいひび割れの有無
    Select Case data.Check1
      Case 1
        Check1_1.Checked = True
      Case 2
        Check1_2.Checked = True
        Check1_a.Text = data.Check1_a
        Check1_b.Text = data.Check1_b
    End Select

    '傾斜の有無
    Select Case data.Check2
      Case 1
        Check2_1.Checked = True
      Case 2
        Check2_2.Checked = True
        Check2_a.Text = data.Check2_a
        Check2_b.Text = data.Check2_b
    End Select

    '梁の著しいひび割れの有無
    Select Case data.Check3
      Case 1
        Check3_1.Checked = True
      Case 2
        Check3_2.Checked = True
        Check3_a.Text = data.Check3_a
        Check3_b.Text = data.Check3_b
    End Select

    '梁の著しいたわみ
    Select Case data.Check4
      Case 1
        Check4_1.Checked = True
      Case 2
        Check4_2.Checked = True
        Check4_a.Text = data.Check4_a
    End Select


    Bikou.Text = data.Bikou
  End Sub

#End Region

End Class
