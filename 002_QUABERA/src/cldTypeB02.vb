''' <summary>
''' Copies a form's option buttons and text boxes into a B02 record on an Inspection, and back
''' again. Save builds a fresh B02, keeps any existing Photos, then replaces pData.B02. Read fills
''' the controls only when pData.B02 exists. Result and Check1 are stored as the number of the
''' checked button, or 0 when none is checked.
''' </summary>
Public Class cldTypeB02

    Public Sub New()
        MyBase.New(clsConst.InputType.B, "【 ２ 】 土台・床組(構造)")
        InitializeComponent()

        AddEvent()
    End Sub

    Public Overrides Sub Save(pData As Inspection)
        Dim B02 = New B02()

        With B02
            ' Select Case True takes the first checked button in listed order.
            Select Case True
                Case Result1.Checked : .Result = 1
                Case Result2.Checked : .Result = 2
                Case Result3.Checked : .Result = 3
                Case Result4.Checked : .Result = 4
                Case Else : .Result = 0
            End Select

            ' B(1)
            Select Case True
                Case Check1_1.Checked : .Check1 = 1
                ' Check1_a and Check1_b are stored only when option 2 is chosen.
                Case Check1_2.Checked : .Check1 = 2 : .Check1_a = Check1_a.Text : .Check1_b = Check1_b.Text
                Case Else : .Check1 = 0
            End Select

            ' The new B02 replaces the old one, so without this line the earlier photos would be
            ' dropped.
            If pData.B02 IsNot Nothing Then .Photos = pData.B02.Photos

            .Bikou = Bikou.Text
        End With

        pData.B02 = B02
    End Sub

    Public Overrides Sub Read(pData As Inspection)
        If pData Is Nothing OrElse pData.B02 Is Nothing Then Exit Sub

        With pData.B02
            ' A stored 0 matches no case, and neither does any other unlisted value, so the
            ' buttons keep their current state.
            Select Case .Result
                Case 1 : Result1.Checked = True
                Case 2 : Result2.Checked = True
                Case 3 : Result3.Checked = True
                Case 4 : Result4.Checked = True
            End Select

            ' B(1)
            Select Case .Check1
                Case 1 : Check1_1.Checked = True
                Case 2 : Check1_2.Checked = True : Check1_a.Text = .Check1_a : Check1_b.Text = .Check1_b
            End Select

            Bikou.Text = .Bikou
        End With
    End Sub
End Class
