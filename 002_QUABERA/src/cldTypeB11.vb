''' <summary>
''' Edits one inspection record of type B11 on a form built on cldBase, created with input type B
''' and a fixed title. Save reads the radio buttons and text boxes into a new B11 and replaces
''' pData.B11 with it. Read does the reverse, setting the controls from the stored codes. For each
''' group of buttons, 1 to 4 is the checked button and 0 means none is checked.
''' </summary>
Public Class cldTypeB11
    Inherits cldBase

    Public Sub New()
        MyBase.New(clsConst.InputType.B, "【１２】 鉄筋探査(構造)")

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Call AddEvent()
    End Sub
    Public Overrides Sub Save(ByVal pData As Inspection)
        ' A fresh B11 is built on each save, so any field not set below, other than Photos, does
        ' not carry over from the previous record.
        Dim pB11 As New B11
        With pB11
            ' Select Case True takes the first checked button in order; if none of Result1 to
            ' Result4 is checked, Result is stored as 0.
            Select Case True
                Case Result1.Checked : .Result = 1
                Case Result2.Checked : .Result = 2
                Case Result3.Checked : .Result = 3
                Case Result4.Checked : .Result = 4
                Case Else : .Result = 0
            End Select
            Select Case True
                Case Select1_1.Checked : .Check1 = 1
                Case Select1_2.Checked : .Check1 = 2
                Case Else : .Check1 = 0
            End Select

            .Check2_loc = Check2_loc.Text
            Select Case True
                Case Check2_1.Checked : .Check2 = 1
                    ' Only the text box of the chosen option is saved; with Check2_2 checked,
                    ' Check2_1a is left unset.
                    .Check2_1a = Check2_1a.Text
                Case Check2_2.Checked : .Check2 = 2
                    .Check2_2a = Check2_2a.Text
                Case Else : .Check2 = 0
            End Select
            Select Case True
                Case Check3_1.Checked : .Check3 = 1
                    .Check3_1a = Check3_1a.Text
                Case Check3_2.Checked : .Check3 = 2
                    .Check3_2a = Check3_2a.Text
                Case Else : .Check3 = 0
            End Select

            ' Photos are not edited on this form, so they are copied from the existing record
            ' before it is replaced.
            If pData.B11 IsNot Nothing Then .Photos = pData.B11.Photos

            .Bikou = Bikou.Text


        End With

        pData.B11 = pB11
    End Sub
    Public Overrides Sub Read(ByVal pData As Inspection)
        ' With no stored record the controls keep whatever state they already have.
        If pData Is Nothing OrElse pData.B11 Is Nothing Then Exit Sub

        Dim pB11 As B11 = pData.B11
        With pB11
            ' For a code of 0 or out of range, no button is checked and none is cleared, so an
            ' earlier selection on the form stays.
            Select Case .Result
                Case 1 : Result1.Checked = True
                Case 2 : Result2.Checked = True
                Case 3 : Result3.Checked = True
                Case 4 : Result4.Checked = True
            End Select

            Select Case .Check1
                Case 1 : Select1_1.Checked = True
                Case 2 : Select1_2.Checked = True
            End Select
            Check2_loc.Text = .Check2_loc

            Select Case .Check2
                Case 1 : Check2_1.Checked = True : Check2_1a.Text = .Check2_1a
                Case 2 : Check2_2.Checked = True : Check2_2a.Text = .Check2_2a
            End Select
            Select Case .Check3
                Case 1 : Check3_1.Checked = True : Check3_1a.Text = .Check3_1a
                Case 2 : Check3_2.Checked = True : Check3_2a.Text = .Check3_2a
            End Select

            Bikou.Text = .Bikou
        End With
    End Sub
End Class
