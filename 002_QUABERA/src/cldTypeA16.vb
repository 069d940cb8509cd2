' Shows one inspection item as radio-button pairs and text boxes and moves it to and from the A16
' record of an Inspection. The constructor passes input type A and the item's label to the base
' class before building the controls. Save builds a fresh A16 from the controls, carries over the
' photos of any earlier record, and replaces pData.A16. Read does the reverse, filling the
' controls from an existing record.
Option Explicit On

Public Class cldTypeA16
#Region "発生装置"
    '************************************************************************************************
    '機能：コンストラクタ
    '　備：
    '************************************************************************************************
    Public Sub New()
        '種別ラベルの設定
        MyBase.New(clsConst.InputType.A, "【１５】 オプション設備配管【給水・給湯管】【排水管】【換気ダクト】")

        ' この呼び出しは、デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        AddEvent()
    End Sub
#End Region

#Region "データの反映・格納処理"
    '************************************************************************************************
    '機能：データの格納処理
    '　備：
    '************************************************************************************************
    Public Overrides Sub Save(ByVal pData As Inspection)
        'データクラスの生成
        Dim dat As New A16

        ' The first checked button of Result1 to Result4 sets the code 1 to 4, and none checked
        ' gives 0; for example, Result3 checked alone stores 3.
        With dat
            If Result1.Checked = True Then
                .Result = 1
            ElseIf Result2.Checked = True Then
                .Result = 2
            ElseIf Result3.Checked = True Then
                .Result = 3
            ElseIf Result4.Checked = True Then
                .Result = 4
            Else
                .Result = 0
            End If

            ' Each CheckN pair maps the first button to 1, the second to 2 and neither to 0.
            If Check1_1.Checked = True Then
                .Check1 = 1
            ElseIf Check1_2.Checked = True Then
                .Check1 = 2
                ' The free text is stored only with the second button, so with 1 or 0 the field
                ' keeps whatever value a new A16 starts with.
                .Check1_a = Check1_a.Text
            Else
                .Check1 = 0
            End If

            If Check2_1.Checked = True Then
                .Check2 = 1
            ElseIf Check2_2.Checked = True Then
                .Check2 = 2
                .Check2_a = Check2_a.Text
            Else
                .Check2 = 0
            End If

            If Check3_1.Checked = True Then
                .Check3 = 1
            ElseIf Check3_2.Checked = True Then
                .Check3 = 2
                .Check3_a = Check3_a.Text
            Else
                .Check3 = 0
            End If

            If Check4_1.Checked = True Then
                .Check4 = 1
            ElseIf Check4_2.Checked = True Then
                .Check4 = 2
                .Check4_a = Check4_a.Text
            Else
                .Check4 = 0
            End If

            If Check5_1.Checked = True Then
                .Check5 = 1
            ElseIf Check5_2.Checked = True Then
                .Check5 = 2
                .Check5_a = Check5_a.Text
            Else
                .Check5 = 0
            End If

            ' No control here edits photos, and dat is a new object, so without this copy every
            ' save would drop the photos already taken; on the first save there is no old record
            ' and Photos stays at its initial value.
            If pData.A16 IsNot Nothing Then
                .Photos = pData.A16.Photos
            End If

            .Bikou = Bikou.Text
        End With

        ' The whole record is swapped, so any A16 field not set above is lost.
        pData.A16 = dat
    End Sub


    '************************************************************************************************
    '機能：データの読込処理
    '　備：
    '************************************************************************************************
    Public Overrides Sub Read(ByVal pData As Inspection)
        'データクラスの宣言
        Dim dat As A16

        ' With no record to read, the controls keep their current state.
        If pData Is Nothing OrElse pData.A16 Is Nothing Then Exit Sub

        dat = pData.A16

        With dat
            Select Case .Result
                Case 1
                    Result1.Checked = True
                Case 2
                    Result2.Checked = True
                Case 3
                    Result3.Checked = True
                Case 4
                    Result4.Checked = True
                ' An unset value (0) or any other value clears the result buttons, so reading and
                ' then saving keeps 0.
                Case Else
                    Result1.Checked = False
                    Result2.Checked = False
                    Result3.Checked = False
                    Result4.Checked = False
            End Select

            ' Unlike Result, a CheckN value other than 1 or 2 sets no button, so the pair keeps
            ' whatever state it already had.
            Select Case .Check1
                Case 1
                    Check1_1.Checked = True
                Case 2
                    Check1_2.Checked = True
                    ' Text is restored only for code 2, matching Save, which writes CheckN_a only
                    ' in that case.
                    Check1_a.Text = .Check1_a
            End Select
            Select Case .Check2
                Case 1
                    Check2_1.Checked = True
                Case 2
                    Check2_2.Checked = True
                    Check2_a.Text = .Check2_a
            End Select
            Select Case .Check3
                Case 1
                    Check3_1.Checked = True
                Case 2
                    Check3_2.Checked = True
                    Check3_a.Text = .Check3_a
            End Select
            Select Case .Check4
                Case 1
                    Check4_1.Checked = True
                Case 2
                    Check4_2.Checked = True
                    Check4_a.Text = .Check4_a
            End Select
            Select Case .Check5
                Case 1
                    Check5_1.Checked = True
                Case 2
                    Check5_2.Checked = True
                    Check5_a.Text = .Check5_a
            End Select

            ' The remarks text is restored whatever the other codes are, just as Save always
            ' stores it.
            Bikou.Text = .Bikou
        End With

    End Sub
#End Region

End Class
