<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cldTypeB05
    Inherits QUABERA.cldBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pUmu5 = New System.Windows.Forms.Panel()
        Me.Check6_1 = New System.Windows.Forms.RadioButton()
        Me.Check6_2 = New System.Windows.Forms.RadioButton()
        Me.pCheck5_1 = New System.Windows.Forms.Label()
        Me.Check5_b = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Check5_a_N = New System.Windows.Forms.CheckBox()
        Me.Check5_a_S = New System.Windows.Forms.CheckBox()
        Me.Check5_a_W = New System.Windows.Forms.CheckBox()
        Me.Check5_a_E = New System.Windows.Forms.CheckBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.pUmu4 = New System.Windows.Forms.Panel()
        Me.Check5_1 = New System.Windows.Forms.RadioButton()
        Me.Check5_2 = New System.Windows.Forms.RadioButton()
        Me.pCheck4_2 = New System.Windows.Forms.Label()
        Me.pCheck4_1 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Check4_a_N = New System.Windows.Forms.CheckBox()
        Me.Check4_a_S = New System.Windows.Forms.CheckBox()
        Me.Check4_a_W = New System.Windows.Forms.CheckBox()
        Me.Check4_a_E = New System.Windows.Forms.CheckBox()
        Me.Result4 = New System.Windows.Forms.RadioButton()
        Me.Result3 = New System.Windows.Forms.RadioButton()
        Me.Result1 = New System.Windows.Forms.RadioButton()
        Me.pResult = New System.Windows.Forms.Panel()
        Me.Result2 = New System.Windows.Forms.RadioButton()
        Me.Bikou = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Check7_a_N = New System.Windows.Forms.CheckBox()
        Me.Check7_a_S = New System.Windows.Forms.CheckBox()
        Me.Check7_a_W = New System.Windows.Forms.CheckBox()
        Me.Check7_a_E = New System.Windows.Forms.CheckBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Check7_1 = New System.Windows.Forms.RadioButton()
        Me.Check7_2 = New System.Windows.Forms.RadioButton()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.pUmu6 = New System.Windows.Forms.Panel()
        Me.pCheck6_1 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Check6_a_N = New System.Windows.Forms.CheckBox()
        Me.Check6_a_S = New System.Windows.Forms.CheckBox()
        Me.Check6_a_W = New System.Windows.Forms.CheckBox()
        Me.Check6_a_E = New System.Windows.Forms.CheckBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.pUmu3 = New System.Windows.Forms.Panel()
        Me.Check4_1 = New System.Windows.Forms.RadioButton()
        Me.Check4_2 = New System.Windows.Forms.RadioButton()
        Me.pCheck3_2 = New System.Windows.Forms.Label()
        Me.pCheck3_1 = New System.Windows.Forms.Label()
        Me.Check3_a_N = New System.Windows.Forms.CheckBox()
        Me.Check3_a_S = New System.Windows.Forms.CheckBox()
        Me.Check3_a_W = New System.Windows.Forms.CheckBox()
        Me.Check3_a_E = New System.Windows.Forms.CheckBox()
        Me.Check3_b = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.pUmu2 = New System.Windows.Forms.Panel()
        Me.Check3_1 = New System.Windows.Forms.RadioButton()
        Me.Check3_2 = New System.Windows.Forms.RadioButton()
        Me.pCheck2_2 = New System.Windows.Forms.Label()
        Me.pCheck2_1 = New System.Windows.Forms.Label()
        Me.Check2_b = New System.Windows.Forms.TextBox()
        Me.Check2_a_S = New System.Windows.Forms.CheckBox()
        Me.Select1_1 = New System.Windows.Forms.RadioButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Check2_a_W = New System.Windows.Forms.CheckBox()
        Me.Select1_3 = New System.Windows.Forms.RadioButton()
        Me.Check2_a_N = New System.Windows.Forms.CheckBox()
        Me.Check2_a_E = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.pCheck1_3 = New System.Windows.Forms.Label()
        Me.pUmu1 = New System.Windows.Forms.Panel()
        Me.Check2_1 = New System.Windows.Forms.RadioButton()
        Me.Check2_2 = New System.Windows.Forms.RadioButton()
        Me.pCheck1_2 = New System.Windows.Forms.Label()
        Me.pCheck1_1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Select1_4 = New System.Windows.Forms.RadioButton()
        Me.Select1_2 = New System.Windows.Forms.RadioButton()
        Me.label = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pCheck1_4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pSel6 = New System.Windows.Forms.Panel()
        Me.pSel5 = New System.Windows.Forms.Panel()
        Me.pSel4 = New System.Windows.Forms.Panel()
        Me.pSel3 = New System.Windows.Forms.Panel()
        Me.pSel2 = New System.Windows.Forms.Panel()
        Me.pSel1 = New System.Windows.Forms.Panel()
        Me.pUmu5.SuspendLayout()
        Me.pUmu4.SuspendLayout()
        Me.pResult.SuspendLayout()
        Me.pUmu6.SuspendLayout()
        Me.pUmu3.SuspendLayout()
        Me.pUmu2.SuspendLayout()
        Me.pUmu1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.pSel6.SuspendLayout()
        Me.pSel5.SuspendLayout()
        Me.pSel4.SuspendLayout()
        Me.pSel3.SuspendLayout()
        Me.pSel2.SuspendLayout()
        Me.pSel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pUmu5
        '
        Me.pUmu5.Controls.Add(Me.Check6_1)
        Me.pUmu5.Controls.Add(Me.Check6_2)
        Me.pUmu5.Location = New System.Drawing.Point(216, 8)
        Me.pUmu5.Name = "pUmu5"
        Me.pUmu5.Size = New System.Drawing.Size(576, 40)
        Me.pUmu5.TabIndex = 261
        '
        'Check6_1
        '
        Me.Check6_1.Location = New System.Drawing.Point(0, 0)
        Me.Check6_1.Name = "Check6_1"
        Me.Check6_1.Size = New System.Drawing.Size(344, 19)
        Me.Check6_1.TabIndex = 3
        Me.Check6_1.TabStop = True
        Me.Check6_1.Text = "ア　　無し"
        Me.Check6_1.UseVisualStyleBackColor = True
        '
        'Check6_2
        '
        Me.Check6_2.Location = New System.Drawing.Point(0, 16)
        Me.Check6_2.Name = "Check6_2"
        Me.Check6_2.Size = New System.Drawing.Size(344, 19)
        Me.Check6_2.TabIndex = 2
        Me.Check6_2.TabStop = True
        Me.Check6_2.Text = "イ　　有り（下表に記入）"
        Me.Check6_2.UseVisualStyleBackColor = True
        '
        'pCheck5_1
        '
        Me.pCheck5_1.Location = New System.Drawing.Point(8, 8)
        Me.pCheck5_1.Name = "pCheck5_1"
        Me.pCheck5_1.Size = New System.Drawing.Size(200, 16)
        Me.pCheck5_1.TabIndex = 260
        Me.pCheck5_1.Text = "（３）仕上げ材の著しい浮き"
        Me.pCheck5_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check5_b
        '
        Me.Check5_b.Location = New System.Drawing.Point(280, 104)
        Me.Check5_b.Name = "Check5_b"
        Me.Check5_b.Size = New System.Drawing.Size(224, 19)
        Me.Check5_b.TabIndex = 259
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(504, 104)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(48, 19)
        Me.Label29.TabIndex = 258
        Me.Label29.Text = "）㎜"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(272, 104)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(16, 19)
        Me.Label30.TabIndex = 257
        Me.Label30.Text = "（"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(256, 88)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(536, 19)
        Me.Label28.TabIndex = 256
        Me.Label28.Text = "ｂ．最大のひび割れ幅又は最大欠損の深さ"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check5_a_N
        '
        Me.Check5_a_N.Location = New System.Drawing.Point(464, 64)
        Me.Check5_a_N.Name = "Check5_a_N"
        Me.Check5_a_N.Size = New System.Drawing.Size(56, 19)
        Me.Check5_a_N.TabIndex = 255
        Me.Check5_a_N.Text = "北面"
        Me.Check5_a_N.UseVisualStyleBackColor = True
        '
        'Check5_a_S
        '
        Me.Check5_a_S.Location = New System.Drawing.Point(400, 64)
        Me.Check5_a_S.Name = "Check5_a_S"
        Me.Check5_a_S.Size = New System.Drawing.Size(56, 19)
        Me.Check5_a_S.TabIndex = 254
        Me.Check5_a_S.Text = "南面"
        Me.Check5_a_S.UseVisualStyleBackColor = True
        '
        'Check5_a_W
        '
        Me.Check5_a_W.Location = New System.Drawing.Point(336, 64)
        Me.Check5_a_W.Name = "Check5_a_W"
        Me.Check5_a_W.Size = New System.Drawing.Size(56, 19)
        Me.Check5_a_W.TabIndex = 253
        Me.Check5_a_W.Text = "西面"
        Me.Check5_a_W.UseVisualStyleBackColor = True
        '
        'Check5_a_E
        '
        Me.Check5_a_E.Location = New System.Drawing.Point(272, 64)
        Me.Check5_a_E.Name = "Check5_a_E"
        Me.Check5_a_E.Size = New System.Drawing.Size(56, 19)
        Me.Check5_a_E.TabIndex = 252
        Me.Check5_a_E.Text = "東面"
        Me.Check5_a_E.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(256, 48)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(536, 19)
        Me.Label27.TabIndex = 251
        Me.Label27.Text = "ａ．ひび割れが確認された場所"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pUmu4
        '
        Me.pUmu4.Controls.Add(Me.Check5_1)
        Me.pUmu4.Controls.Add(Me.Check5_2)
        Me.pUmu4.Location = New System.Drawing.Point(216, 8)
        Me.pUmu4.Name = "pUmu4"
        Me.pUmu4.Size = New System.Drawing.Size(576, 40)
        Me.pUmu4.TabIndex = 250
        '
        'Check5_1
        '
        Me.Check5_1.Location = New System.Drawing.Point(0, 0)
        Me.Check5_1.Name = "Check5_1"
        Me.Check5_1.Size = New System.Drawing.Size(344, 19)
        Me.Check5_1.TabIndex = 3
        Me.Check5_1.TabStop = True
        Me.Check5_1.Text = "ア　　無し"
        Me.Check5_1.UseVisualStyleBackColor = True
        '
        'Check5_2
        '
        Me.Check5_2.Location = New System.Drawing.Point(0, 16)
        Me.Check5_2.Name = "Check5_2"
        Me.Check5_2.Size = New System.Drawing.Size(344, 19)
        Me.Check5_2.TabIndex = 2
        Me.Check5_2.TabStop = True
        Me.Check5_2.Text = "イ　　有り（下表に記入）"
        Me.Check5_2.UseVisualStyleBackColor = True
        '
        'pCheck4_2
        '
        Me.pCheck4_2.Location = New System.Drawing.Point(8, 24)
        Me.pCheck4_2.Name = "pCheck4_2"
        Me.pCheck4_2.Size = New System.Drawing.Size(200, 16)
        Me.pCheck4_2.TabIndex = 249
        Me.pCheck4_2.Text = "　　 ひび割れ又は欠損  "
        Me.pCheck4_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck4_1
        '
        Me.pCheck4_1.Location = New System.Drawing.Point(8, 8)
        Me.pCheck4_1.Name = "pCheck4_1"
        Me.pCheck4_1.Size = New System.Drawing.Size(200, 16)
        Me.pCheck4_1.TabIndex = 248
        Me.pCheck4_1.Text = "（２）複数の仕上げ材にまたがる"
        Me.pCheck4_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(8, 496)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(200, 19)
        Me.Label24.TabIndex = 247
        Me.Label24.Text = "Ⅱ．タイル仕上げ（湿式工法）の場合"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Location = New System.Drawing.Point(8, 488)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(784, 1)
        Me.Label23.TabIndex = 246
        '
        'Check4_a_N
        '
        Me.Check4_a_N.Location = New System.Drawing.Point(464, 64)
        Me.Check4_a_N.Name = "Check4_a_N"
        Me.Check4_a_N.Size = New System.Drawing.Size(56, 19)
        Me.Check4_a_N.TabIndex = 245
        Me.Check4_a_N.Text = "北面"
        Me.Check4_a_N.UseVisualStyleBackColor = True
        '
        'Check4_a_S
        '
        Me.Check4_a_S.Location = New System.Drawing.Point(400, 64)
        Me.Check4_a_S.Name = "Check4_a_S"
        Me.Check4_a_S.Size = New System.Drawing.Size(56, 19)
        Me.Check4_a_S.TabIndex = 244
        Me.Check4_a_S.Text = "南面"
        Me.Check4_a_S.UseVisualStyleBackColor = True
        '
        'Check4_a_W
        '
        Me.Check4_a_W.Location = New System.Drawing.Point(336, 64)
        Me.Check4_a_W.Name = "Check4_a_W"
        Me.Check4_a_W.Size = New System.Drawing.Size(56, 19)
        Me.Check4_a_W.TabIndex = 243
        Me.Check4_a_W.Text = "西面"
        Me.Check4_a_W.UseVisualStyleBackColor = True
        '
        'Check4_a_E
        '
        Me.Check4_a_E.Location = New System.Drawing.Point(272, 64)
        Me.Check4_a_E.Name = "Check4_a_E"
        Me.Check4_a_E.Size = New System.Drawing.Size(56, 19)
        Me.Check4_a_E.TabIndex = 242
        Me.Check4_a_E.Text = "東面"
        Me.Check4_a_E.UseVisualStyleBackColor = True
        '
        'Result4
        '
        Me.Result4.Location = New System.Drawing.Point(240, 0)
        Me.Result4.Name = "Result4"
        Me.Result4.Size = New System.Drawing.Size(104, 19)
        Me.Result4.TabIndex = 3
        Me.Result4.TabStop = True
        Me.Result4.Text = "対象部位なし"
        Me.Result4.UseVisualStyleBackColor = True
        '
        'Result3
        '
        Me.Result3.Location = New System.Drawing.Point(112, 0)
        Me.Result3.Name = "Result3"
        Me.Result3.Size = New System.Drawing.Size(112, 19)
        Me.Result3.TabIndex = 2
        Me.Result3.TabStop = True
        Me.Result3.Text = "調査できなかった"
        Me.Result3.UseVisualStyleBackColor = True
        '
        'Result1
        '
        Me.Result1.Location = New System.Drawing.Point(0, 0)
        Me.Result1.Name = "Result1"
        Me.Result1.Size = New System.Drawing.Size(48, 19)
        Me.Result1.TabIndex = 0
        Me.Result1.TabStop = True
        Me.Result1.Text = "有り"
        Me.Result1.UseVisualStyleBackColor = True
        '
        'pResult
        '
        Me.pResult.Controls.Add(Me.Result4)
        Me.pResult.Controls.Add(Me.Result3)
        Me.pResult.Controls.Add(Me.Result2)
        Me.pResult.Controls.Add(Me.Result1)
        Me.pResult.Location = New System.Drawing.Point(216, 14)
        Me.pResult.Name = "pResult"
        Me.pResult.Size = New System.Drawing.Size(576, 19)
        Me.pResult.TabIndex = 279
        '
        'Result2
        '
        Me.Result2.Location = New System.Drawing.Point(56, 0)
        Me.Result2.Name = "Result2"
        Me.Result2.Size = New System.Drawing.Size(48, 19)
        Me.Result2.TabIndex = 1
        Me.Result2.TabStop = True
        Me.Result2.Text = "無し"
        Me.Result2.UseVisualStyleBackColor = True
        '
        'Bikou
        '
        Me.Bikou.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bikou.Location = New System.Drawing.Point(216, 856)
        Me.Bikou.Multiline = True
        Me.Bikou.Name = "Bikou"
        Me.Bikou.Size = New System.Drawing.Size(576, 144)
        Me.Bikou.TabIndex = 278
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(8, 856)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(200, 19)
        Me.Label38.TabIndex = 277
        Me.Label38.Text = "備考"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label37.Location = New System.Drawing.Point(8, 848)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(784, 1)
        Me.Label37.TabIndex = 276
        '
        'Check7_a_N
        '
        Me.Check7_a_N.Location = New System.Drawing.Point(464, 64)
        Me.Check7_a_N.Name = "Check7_a_N"
        Me.Check7_a_N.Size = New System.Drawing.Size(56, 19)
        Me.Check7_a_N.TabIndex = 275
        Me.Check7_a_N.Text = "北面"
        Me.Check7_a_N.UseVisualStyleBackColor = True
        '
        'Check7_a_S
        '
        Me.Check7_a_S.Location = New System.Drawing.Point(400, 64)
        Me.Check7_a_S.Name = "Check7_a_S"
        Me.Check7_a_S.Size = New System.Drawing.Size(56, 19)
        Me.Check7_a_S.TabIndex = 274
        Me.Check7_a_S.Text = "南面"
        Me.Check7_a_S.UseVisualStyleBackColor = True
        '
        'Check7_a_W
        '
        Me.Check7_a_W.Location = New System.Drawing.Point(336, 64)
        Me.Check7_a_W.Name = "Check7_a_W"
        Me.Check7_a_W.Size = New System.Drawing.Size(56, 19)
        Me.Check7_a_W.TabIndex = 273
        Me.Check7_a_W.Text = "西面"
        Me.Check7_a_W.UseVisualStyleBackColor = True
        '
        'Check7_a_E
        '
        Me.Check7_a_E.Location = New System.Drawing.Point(272, 64)
        Me.Check7_a_E.Name = "Check7_a_E"
        Me.Check7_a_E.Size = New System.Drawing.Size(56, 19)
        Me.Check7_a_E.TabIndex = 272
        Me.Check7_a_E.Text = "東面"
        Me.Check7_a_E.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(256, 48)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(536, 19)
        Me.Label32.TabIndex = 262
        Me.Label32.Text = "ａ．著しい劣化が確認された場所"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check7_1
        '
        Me.Check7_1.Location = New System.Drawing.Point(0, 0)
        Me.Check7_1.Name = "Check7_1"
        Me.Check7_1.Size = New System.Drawing.Size(344, 19)
        Me.Check7_1.TabIndex = 3
        Me.Check7_1.TabStop = True
        Me.Check7_1.Text = "ア　　無し"
        Me.Check7_1.UseVisualStyleBackColor = True
        '
        'Check7_2
        '
        Me.Check7_2.Location = New System.Drawing.Point(0, 16)
        Me.Check7_2.Name = "Check7_2"
        Me.Check7_2.Size = New System.Drawing.Size(344, 19)
        Me.Check7_2.TabIndex = 2
        Me.Check7_2.TabStop = True
        Me.Check7_2.Text = "イ　　有り（下表に記入）"
        Me.Check7_2.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(256, 48)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(536, 19)
        Me.Label36.TabIndex = 271
        Me.Label36.Text = "ａ．著しい劣化が確認された場所"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pUmu6
        '
        Me.pUmu6.Controls.Add(Me.Check7_1)
        Me.pUmu6.Controls.Add(Me.Check7_2)
        Me.pUmu6.Location = New System.Drawing.Point(216, 8)
        Me.pUmu6.Name = "pUmu6"
        Me.pUmu6.Size = New System.Drawing.Size(576, 40)
        Me.pUmu6.TabIndex = 270
        '
        'pCheck6_1
        '
        Me.pCheck6_1.Location = New System.Drawing.Point(8, 8)
        Me.pCheck6_1.Name = "pCheck6_1"
        Me.pCheck6_1.Size = New System.Drawing.Size(200, 16)
        Me.pCheck6_1.TabIndex = 269
        Me.pCheck6_1.Text = "（２）仕上げ材の著しい浮き "
        Me.pCheck6_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(8, 736)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(200, 19)
        Me.Label34.TabIndex = 268
        Me.Label34.Text = "Ⅲ．塗壁仕上げ等の場合"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label33.Location = New System.Drawing.Point(8, 728)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(784, 1)
        Me.Label33.TabIndex = 267
        '
        'Check6_a_N
        '
        Me.Check6_a_N.Location = New System.Drawing.Point(464, 64)
        Me.Check6_a_N.Name = "Check6_a_N"
        Me.Check6_a_N.Size = New System.Drawing.Size(56, 19)
        Me.Check6_a_N.TabIndex = 266
        Me.Check6_a_N.Text = "北面"
        Me.Check6_a_N.UseVisualStyleBackColor = True
        '
        'Check6_a_S
        '
        Me.Check6_a_S.Location = New System.Drawing.Point(400, 64)
        Me.Check6_a_S.Name = "Check6_a_S"
        Me.Check6_a_S.Size = New System.Drawing.Size(56, 19)
        Me.Check6_a_S.TabIndex = 265
        Me.Check6_a_S.Text = "南面"
        Me.Check6_a_S.UseVisualStyleBackColor = True
        '
        'Check6_a_W
        '
        Me.Check6_a_W.Location = New System.Drawing.Point(336, 64)
        Me.Check6_a_W.Name = "Check6_a_W"
        Me.Check6_a_W.Size = New System.Drawing.Size(56, 19)
        Me.Check6_a_W.TabIndex = 264
        Me.Check6_a_W.Text = "西面"
        Me.Check6_a_W.UseVisualStyleBackColor = True
        '
        'Check6_a_E
        '
        Me.Check6_a_E.Location = New System.Drawing.Point(272, 64)
        Me.Check6_a_E.Name = "Check6_a_E"
        Me.Check6_a_E.Size = New System.Drawing.Size(56, 19)
        Me.Check6_a_E.TabIndex = 263
        Me.Check6_a_E.Text = "東面"
        Me.Check6_a_E.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(256, 48)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(536, 19)
        Me.Label22.TabIndex = 241
        Me.Label22.Text = "ａ．ひび割れが確認された場所"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pUmu3
        '
        Me.pUmu3.Controls.Add(Me.Check4_1)
        Me.pUmu3.Controls.Add(Me.Check4_2)
        Me.pUmu3.Location = New System.Drawing.Point(216, 8)
        Me.pUmu3.Name = "pUmu3"
        Me.pUmu3.Size = New System.Drawing.Size(576, 40)
        Me.pUmu3.TabIndex = 240
        '
        'Check4_1
        '
        Me.Check4_1.Location = New System.Drawing.Point(0, 0)
        Me.Check4_1.Name = "Check4_1"
        Me.Check4_1.Size = New System.Drawing.Size(344, 19)
        Me.Check4_1.TabIndex = 3
        Me.Check4_1.TabStop = True
        Me.Check4_1.Text = "ア　　無し"
        Me.Check4_1.UseVisualStyleBackColor = True
        '
        'Check4_2
        '
        Me.Check4_2.Location = New System.Drawing.Point(0, 16)
        Me.Check4_2.Name = "Check4_2"
        Me.Check4_2.Size = New System.Drawing.Size(344, 19)
        Me.Check4_2.TabIndex = 2
        Me.Check4_2.TabStop = True
        Me.Check4_2.Text = "イ　　有り（下表に記入）"
        Me.Check4_2.UseVisualStyleBackColor = True
        '
        'pCheck3_2
        '
        Me.pCheck3_2.Location = New System.Drawing.Point(8, 24)
        Me.pCheck3_2.Name = "pCheck3_2"
        Me.pCheck3_2.Size = New System.Drawing.Size(200, 16)
        Me.pCheck3_2.TabIndex = 239
        Me.pCheck3_2.Text = "　　 又は化学的侵食"
        Me.pCheck3_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck3_1
        '
        Me.pCheck3_1.Location = New System.Drawing.Point(8, 8)
        Me.pCheck3_1.Name = "pCheck3_1"
        Me.pCheck3_1.Size = New System.Drawing.Size(200, 16)
        Me.pCheck3_1.TabIndex = 238
        Me.pCheck3_1.Text = "（３）金属の著しい錆び"
        Me.pCheck3_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check3_a_N
        '
        Me.Check3_a_N.Location = New System.Drawing.Point(464, 64)
        Me.Check3_a_N.Name = "Check3_a_N"
        Me.Check3_a_N.Size = New System.Drawing.Size(56, 19)
        Me.Check3_a_N.TabIndex = 237
        Me.Check3_a_N.Text = "北面"
        Me.Check3_a_N.UseVisualStyleBackColor = True
        '
        'Check3_a_S
        '
        Me.Check3_a_S.Location = New System.Drawing.Point(400, 64)
        Me.Check3_a_S.Name = "Check3_a_S"
        Me.Check3_a_S.Size = New System.Drawing.Size(56, 19)
        Me.Check3_a_S.TabIndex = 236
        Me.Check3_a_S.Text = "南面"
        Me.Check3_a_S.UseVisualStyleBackColor = True
        '
        'Check3_a_W
        '
        Me.Check3_a_W.Location = New System.Drawing.Point(328, 64)
        Me.Check3_a_W.Name = "Check3_a_W"
        Me.Check3_a_W.Size = New System.Drawing.Size(56, 19)
        Me.Check3_a_W.TabIndex = 235
        Me.Check3_a_W.Text = "西面"
        Me.Check3_a_W.UseVisualStyleBackColor = True
        '
        'Check3_a_E
        '
        Me.Check3_a_E.Location = New System.Drawing.Point(272, 64)
        Me.Check3_a_E.Name = "Check3_a_E"
        Me.Check3_a_E.Size = New System.Drawing.Size(56, 19)
        Me.Check3_a_E.TabIndex = 234
        Me.Check3_a_E.Text = "東面"
        Me.Check3_a_E.UseVisualStyleBackColor = True
        '
        'Check3_b
        '
        Me.Check3_b.Location = New System.Drawing.Point(280, 104)
        Me.Check3_b.Name = "Check3_b"
        Me.Check3_b.Size = New System.Drawing.Size(224, 19)
        Me.Check3_b.TabIndex = 233
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(504, 104)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 19)
        Me.Label16.TabIndex = 232
        Me.Label16.Text = "）㎜"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(272, 104)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(16, 19)
        Me.Label17.TabIndex = 231
        Me.Label17.Text = "（"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(256, 88)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(536, 19)
        Me.Label18.TabIndex = 230
        Me.Label18.Text = "ｂ．最大のひび割れ幅又は最大欠損の深さ"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(256, 48)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(536, 19)
        Me.Label19.TabIndex = 229
        Me.Label19.Text = "ａ．ひび割れが確認された場所"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pUmu2
        '
        Me.pUmu2.Controls.Add(Me.Check3_1)
        Me.pUmu2.Controls.Add(Me.Check3_2)
        Me.pUmu2.Location = New System.Drawing.Point(216, 8)
        Me.pUmu2.Name = "pUmu2"
        Me.pUmu2.Size = New System.Drawing.Size(576, 40)
        Me.pUmu2.TabIndex = 228
        '
        'Check3_1
        '
        Me.Check3_1.Location = New System.Drawing.Point(0, 0)
        Me.Check3_1.Name = "Check3_1"
        Me.Check3_1.Size = New System.Drawing.Size(344, 19)
        Me.Check3_1.TabIndex = 3
        Me.Check3_1.TabStop = True
        Me.Check3_1.Text = "ア　　無し"
        Me.Check3_1.UseVisualStyleBackColor = True
        '
        'Check3_2
        '
        Me.Check3_2.Location = New System.Drawing.Point(0, 16)
        Me.Check3_2.Name = "Check3_2"
        Me.Check3_2.Size = New System.Drawing.Size(344, 19)
        Me.Check3_2.TabIndex = 2
        Me.Check3_2.TabStop = True
        Me.Check3_2.Text = "イ　　有り（下表に記入）"
        Me.Check3_2.UseVisualStyleBackColor = True
        '
        'pCheck2_2
        '
        Me.pCheck2_2.Location = New System.Drawing.Point(8, 24)
        Me.pCheck2_2.Name = "pCheck2_2"
        Me.pCheck2_2.Size = New System.Drawing.Size(200, 16)
        Me.pCheck2_2.TabIndex = 227
        Me.pCheck2_2.Text = "　　 ひび割れ又は欠損 "
        Me.pCheck2_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck2_1
        '
        Me.pCheck2_1.Location = New System.Drawing.Point(8, 8)
        Me.pCheck2_1.Name = "pCheck2_1"
        Me.pCheck2_1.Size = New System.Drawing.Size(200, 16)
        Me.pCheck2_1.TabIndex = 226
        Me.pCheck2_1.Text = "（２）複数の仕上げ材にまたがる"
        Me.pCheck2_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check2_b
        '
        Me.Check2_b.Location = New System.Drawing.Point(280, 104)
        Me.Check2_b.Name = "Check2_b"
        Me.Check2_b.Size = New System.Drawing.Size(224, 19)
        Me.Check2_b.TabIndex = 223
        '
        'Check2_a_S
        '
        Me.Check2_a_S.Location = New System.Drawing.Point(400, 64)
        Me.Check2_a_S.Name = "Check2_a_S"
        Me.Check2_a_S.Size = New System.Drawing.Size(56, 19)
        Me.Check2_a_S.TabIndex = 218
        Me.Check2_a_S.Text = "南面"
        Me.Check2_a_S.UseVisualStyleBackColor = True
        '
        'Select1_1
        '
        Me.Select1_1.Location = New System.Drawing.Point(0, 0)
        Me.Select1_1.Name = "Select1_1"
        Me.Select1_1.Size = New System.Drawing.Size(344, 19)
        Me.Select1_1.TabIndex = 3
        Me.Select1_1.TabStop = True
        Me.Select1_1.Text = "ア　　乾式仕上げ（サイディングボードその他）（Ⅰに記入）"
        Me.Select1_1.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 256)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(200, 19)
        Me.Label13.TabIndex = 225
        Me.Label13.Text = "Ⅰ．乾式仕上げの場合"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Location = New System.Drawing.Point(8, 240)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(784, 1)
        Me.Label12.TabIndex = 224
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(504, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 19)
        Me.Label5.TabIndex = 222
        Me.Label5.Text = "）㎜"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(272, 104)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 19)
        Me.Label7.TabIndex = 221
        Me.Label7.Text = "（"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(256, 88)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(536, 19)
        Me.Label10.TabIndex = 220
        Me.Label10.Text = "ｂ．最大のひび割れ幅又は最大欠損の深さ"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check2_a_W
        '
        Me.Check2_a_W.Location = New System.Drawing.Point(336, 64)
        Me.Check2_a_W.Name = "Check2_a_W"
        Me.Check2_a_W.Size = New System.Drawing.Size(56, 19)
        Me.Check2_a_W.TabIndex = 217
        Me.Check2_a_W.Text = "西面"
        Me.Check2_a_W.UseVisualStyleBackColor = True
        '
        'Select1_3
        '
        Me.Select1_3.Location = New System.Drawing.Point(0, 32)
        Me.Select1_3.Name = "Select1_3"
        Me.Select1_3.Size = New System.Drawing.Size(344, 19)
        Me.Select1_3.TabIndex = 4
        Me.Select1_3.TabStop = True
        Me.Select1_3.Text = "ウ　　塗壁仕上げ等（Ⅲに記入）"
        Me.Select1_3.UseVisualStyleBackColor = True
        '
        'Check2_a_N
        '
        Me.Check2_a_N.Location = New System.Drawing.Point(464, 64)
        Me.Check2_a_N.Name = "Check2_a_N"
        Me.Check2_a_N.Size = New System.Drawing.Size(56, 19)
        Me.Check2_a_N.TabIndex = 219
        Me.Check2_a_N.Text = "北面"
        Me.Check2_a_N.UseVisualStyleBackColor = True
        '
        'Check2_a_E
        '
        Me.Check2_a_E.Location = New System.Drawing.Point(272, 64)
        Me.Check2_a_E.Name = "Check2_a_E"
        Me.Check2_a_E.Size = New System.Drawing.Size(56, 19)
        Me.Check2_a_E.TabIndex = 216
        Me.Check2_a_E.Text = "東面"
        Me.Check2_a_E.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(256, 48)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(536, 19)
        Me.Label11.TabIndex = 215
        Me.Label11.Text = "ａ．ひび割れが確認された場所"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck1_3
        '
        Me.pCheck1_3.Location = New System.Drawing.Point(8, 40)
        Me.pCheck1_3.Name = "pCheck1_3"
        Me.pCheck1_3.Size = New System.Drawing.Size(200, 19)
        Me.pCheck1_3.TabIndex = 213
        Me.pCheck1_3.Text = "　　 はらみ又は剥落"
        Me.pCheck1_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pUmu1
        '
        Me.pUmu1.Controls.Add(Me.Check2_1)
        Me.pUmu1.Controls.Add(Me.Check2_2)
        Me.pUmu1.Location = New System.Drawing.Point(216, 8)
        Me.pUmu1.Name = "pUmu1"
        Me.pUmu1.Size = New System.Drawing.Size(576, 40)
        Me.pUmu1.TabIndex = 212
        '
        'Check2_1
        '
        Me.Check2_1.Location = New System.Drawing.Point(0, 0)
        Me.Check2_1.Name = "Check2_1"
        Me.Check2_1.Size = New System.Drawing.Size(344, 19)
        Me.Check2_1.TabIndex = 3
        Me.Check2_1.TabStop = True
        Me.Check2_1.Text = "ア　　無し"
        Me.Check2_1.UseVisualStyleBackColor = True
        '
        'Check2_2
        '
        Me.Check2_2.Location = New System.Drawing.Point(0, 16)
        Me.Check2_2.Name = "Check2_2"
        Me.Check2_2.Size = New System.Drawing.Size(344, 19)
        Me.Check2_2.TabIndex = 2
        Me.Check2_2.TabStop = True
        Me.Check2_2.Text = "イ　　有り（下表に記入）"
        Me.Check2_2.UseVisualStyleBackColor = True
        '
        'pCheck1_2
        '
        Me.pCheck1_2.Location = New System.Drawing.Point(8, 24)
        Me.pCheck1_2.Name = "pCheck1_2"
        Me.pCheck1_2.Size = New System.Drawing.Size(200, 19)
        Me.pCheck1_2.TabIndex = 211
        Me.pCheck1_2.Text = "　　 ひび割れ、欠損、浮き、 "
        Me.pCheck1_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck1_1
        '
        Me.pCheck1_1.Location = New System.Drawing.Point(8, 8)
        Me.pCheck1_1.Name = "pCheck1_1"
        Me.pCheck1_1.Size = New System.Drawing.Size(200, 16)
        Me.pCheck1_1.TabIndex = 210
        Me.pCheck1_1.Text = "（１）外壁等下地材まで到達する"
        Me.pCheck1_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Select1_4)
        Me.Panel2.Controls.Add(Me.Select1_3)
        Me.Panel2.Controls.Add(Me.Select1_1)
        Me.Panel2.Controls.Add(Me.Select1_2)
        Me.Panel2.Location = New System.Drawing.Point(216, 48)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(576, 72)
        Me.Panel2.TabIndex = 209
        '
        'Select1_4
        '
        Me.Select1_4.Location = New System.Drawing.Point(0, 48)
        Me.Select1_4.Name = "Select1_4"
        Me.Select1_4.Size = New System.Drawing.Size(344, 19)
        Me.Select1_4.TabIndex = 5
        Me.Select1_4.TabStop = True
        Me.Select1_4.Text = "エ　　その他の仕上げ（Ⅰ～Ⅲに記入）"
        Me.Select1_4.UseVisualStyleBackColor = True
        '
        'Select1_2
        '
        Me.Select1_2.Location = New System.Drawing.Point(0, 16)
        Me.Select1_2.Name = "Select1_2"
        Me.Select1_2.Size = New System.Drawing.Size(344, 19)
        Me.Select1_2.TabIndex = 2
        Me.Select1_2.TabStop = True
        Me.Select1_2.Text = "イ　　タイル仕上げ（湿式工法）（Ⅱに記入）"
        Me.Select1_2.UseVisualStyleBackColor = True
        '
        'label
        '
        Me.label.Location = New System.Drawing.Point(8, 48)
        Me.label.Name = "label"
        Me.label.Size = New System.Drawing.Size(200, 19)
        Me.label.TabIndex = 208
        Me.label.Text = "仕上げの種類の確認"
        Me.label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Location = New System.Drawing.Point(8, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(784, 1)
        Me.Label2.TabIndex = 207
        '
        'pCheck1_4
        '
        Me.pCheck1_4.Location = New System.Drawing.Point(8, 56)
        Me.pCheck1_4.Name = "pCheck1_4"
        Me.pCheck1_4.Size = New System.Drawing.Size(200, 19)
        Me.pCheck1_4.TabIndex = 214
        Me.pCheck1_4.Text = "　　 【各仕上げ共通】 "
        Me.pCheck1_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 19)
        Me.Label1.TabIndex = 206
        Me.Label1.Text = "劣化事象等"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pSel6
        '
        Me.pSel6.Controls.Add(Me.Check7_a_N)
        Me.pSel6.Controls.Add(Me.Check7_a_S)
        Me.pSel6.Controls.Add(Me.Check7_a_W)
        Me.pSel6.Controls.Add(Me.Check7_a_E)
        Me.pSel6.Controls.Add(Me.Label36)
        Me.pSel6.Controls.Add(Me.pUmu6)
        Me.pSel6.Controls.Add(Me.pCheck6_1)
        Me.pSel6.Location = New System.Drawing.Point(0, 752)
        Me.pSel6.Name = "pSel6"
        Me.pSel6.Size = New System.Drawing.Size(800, 88)
        Me.pSel6.TabIndex = 280
        '
        'pSel5
        '
        Me.pSel5.Controls.Add(Me.Check6_a_N)
        Me.pSel5.Controls.Add(Me.Check6_a_S)
        Me.pSel5.Controls.Add(Me.Check6_a_W)
        Me.pSel5.Controls.Add(Me.Check6_a_E)
        Me.pSel5.Controls.Add(Me.pUmu5)
        Me.pSel5.Controls.Add(Me.pCheck5_1)
        Me.pSel5.Controls.Add(Me.Label32)
        Me.pSel5.Location = New System.Drawing.Point(0, 640)
        Me.pSel5.Name = "pSel5"
        Me.pSel5.Size = New System.Drawing.Size(800, 88)
        Me.pSel5.TabIndex = 281
        '
        'pSel4
        '
        Me.pSel4.Controls.Add(Me.Check5_b)
        Me.pSel4.Controls.Add(Me.Label29)
        Me.pSel4.Controls.Add(Me.Label30)
        Me.pSel4.Controls.Add(Me.Label28)
        Me.pSel4.Controls.Add(Me.Check5_a_N)
        Me.pSel4.Controls.Add(Me.Check5_a_S)
        Me.pSel4.Controls.Add(Me.Check5_a_W)
        Me.pSel4.Controls.Add(Me.Check5_a_E)
        Me.pSel4.Controls.Add(Me.Label27)
        Me.pSel4.Controls.Add(Me.pUmu4)
        Me.pSel4.Controls.Add(Me.pCheck4_2)
        Me.pSel4.Controls.Add(Me.pCheck4_1)
        Me.pSel4.Location = New System.Drawing.Point(0, 512)
        Me.pSel4.Name = "pSel4"
        Me.pSel4.Size = New System.Drawing.Size(800, 128)
        Me.pSel4.TabIndex = 282
        '
        'pSel3
        '
        Me.pSel3.Controls.Add(Me.Check4_a_N)
        Me.pSel3.Controls.Add(Me.Check4_a_S)
        Me.pSel3.Controls.Add(Me.Check4_a_W)
        Me.pSel3.Controls.Add(Me.Check4_a_E)
        Me.pSel3.Controls.Add(Me.Label22)
        Me.pSel3.Controls.Add(Me.pUmu3)
        Me.pSel3.Controls.Add(Me.pCheck3_2)
        Me.pSel3.Controls.Add(Me.pCheck3_1)
        Me.pSel3.Location = New System.Drawing.Point(0, 400)
        Me.pSel3.Name = "pSel3"
        Me.pSel3.Size = New System.Drawing.Size(800, 88)
        Me.pSel3.TabIndex = 283
        '
        'pSel2
        '
        Me.pSel2.Controls.Add(Me.Check3_a_N)
        Me.pSel2.Controls.Add(Me.Check3_a_S)
        Me.pSel2.Controls.Add(Me.Check3_a_W)
        Me.pSel2.Controls.Add(Me.Check3_a_E)
        Me.pSel2.Controls.Add(Me.Check3_b)
        Me.pSel2.Controls.Add(Me.Label16)
        Me.pSel2.Controls.Add(Me.Label17)
        Me.pSel2.Controls.Add(Me.Label18)
        Me.pSel2.Controls.Add(Me.Label19)
        Me.pSel2.Controls.Add(Me.pUmu2)
        Me.pSel2.Controls.Add(Me.pCheck2_2)
        Me.pSel2.Controls.Add(Me.pCheck2_1)
        Me.pSel2.Location = New System.Drawing.Point(0, 272)
        Me.pSel2.Name = "pSel2"
        Me.pSel2.Size = New System.Drawing.Size(800, 128)
        Me.pSel2.TabIndex = 284
        '
        'pSel1
        '
        Me.pSel1.Controls.Add(Me.Check2_b)
        Me.pSel1.Controls.Add(Me.Check2_a_S)
        Me.pSel1.Controls.Add(Me.Label5)
        Me.pSel1.Controls.Add(Me.Label7)
        Me.pSel1.Controls.Add(Me.Label10)
        Me.pSel1.Controls.Add(Me.Check2_a_W)
        Me.pSel1.Controls.Add(Me.Check2_a_N)
        Me.pSel1.Controls.Add(Me.Check2_a_E)
        Me.pSel1.Controls.Add(Me.Label11)
        Me.pSel1.Controls.Add(Me.pCheck1_3)
        Me.pSel1.Controls.Add(Me.pUmu1)
        Me.pSel1.Controls.Add(Me.pCheck1_2)
        Me.pSel1.Controls.Add(Me.pCheck1_1)
        Me.pSel1.Controls.Add(Me.pCheck1_4)
        Me.pSel1.Location = New System.Drawing.Point(0, 120)
        Me.pSel1.Name = "pSel1"
        Me.pSel1.Size = New System.Drawing.Size(800, 128)
        Me.pSel1.TabIndex = 285
        '
        'cldTypeB05
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(800, 1020)
        Me.Controls.Add(Me.pSel1)
        Me.Controls.Add(Me.pSel2)
        Me.Controls.Add(Me.pSel3)
        Me.Controls.Add(Me.pSel4)
        Me.Controls.Add(Me.pSel5)
        Me.Controls.Add(Me.pSel6)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.pResult)
        Me.Controls.Add(Me.Bikou)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.label)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "cldTypeB05"
        Me.pUmu5.ResumeLayout(False)
        Me.pUmu4.ResumeLayout(False)
        Me.pResult.ResumeLayout(False)
        Me.pUmu6.ResumeLayout(False)
        Me.pUmu3.ResumeLayout(False)
        Me.pUmu2.ResumeLayout(False)
        Me.pUmu1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.pSel6.ResumeLayout(False)
        Me.pSel5.ResumeLayout(False)
        Me.pSel4.ResumeLayout(False)
        Me.pSel4.PerformLayout()
        Me.pSel3.ResumeLayout(False)
        Me.pSel2.ResumeLayout(False)
        Me.pSel2.PerformLayout()
        Me.pSel1.ResumeLayout(False)
        Me.pSel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pUmu5 As System.Windows.Forms.Panel
    Friend WithEvents Check6_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check6_2 As System.Windows.Forms.RadioButton
    Friend WithEvents pCheck5_1 As System.Windows.Forms.Label
    Friend WithEvents Check5_b As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Check5_a_N As System.Windows.Forms.CheckBox
    Friend WithEvents Check5_a_S As System.Windows.Forms.CheckBox
    Friend WithEvents Check5_a_W As System.Windows.Forms.CheckBox
    Friend WithEvents Check5_a_E As System.Windows.Forms.CheckBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents pUmu4 As System.Windows.Forms.Panel
    Friend WithEvents Check5_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check5_2 As System.Windows.Forms.RadioButton
    Friend WithEvents pCheck4_2 As System.Windows.Forms.Label
    Friend WithEvents pCheck4_1 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Check4_a_N As System.Windows.Forms.CheckBox
    Friend WithEvents Check4_a_S As System.Windows.Forms.CheckBox
    Friend WithEvents Check4_a_W As System.Windows.Forms.CheckBox
    Friend WithEvents Check4_a_E As System.Windows.Forms.CheckBox
    Friend WithEvents Result4 As System.Windows.Forms.RadioButton
    Friend WithEvents Result3 As System.Windows.Forms.RadioButton
    Friend WithEvents Result1 As System.Windows.Forms.RadioButton
    Friend WithEvents pResult As System.Windows.Forms.Panel
    Friend WithEvents Result2 As System.Windows.Forms.RadioButton
    Friend WithEvents Bikou As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Check7_a_N As System.Windows.Forms.CheckBox
    Friend WithEvents Check7_a_S As System.Windows.Forms.CheckBox
    Friend WithEvents Check7_a_W As System.Windows.Forms.CheckBox
    Friend WithEvents Check7_a_E As System.Windows.Forms.CheckBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Check7_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check7_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents pUmu6 As System.Windows.Forms.Panel
    Friend WithEvents pCheck6_1 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Check6_a_N As System.Windows.Forms.CheckBox
    Friend WithEvents Check6_a_S As System.Windows.Forms.CheckBox
    Friend WithEvents Check6_a_W As System.Windows.Forms.CheckBox
    Friend WithEvents Check6_a_E As System.Windows.Forms.CheckBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents pUmu3 As System.Windows.Forms.Panel
    Friend WithEvents Check4_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check4_2 As System.Windows.Forms.RadioButton
    Friend WithEvents pCheck3_2 As System.Windows.Forms.Label
    Friend WithEvents pCheck3_1 As System.Windows.Forms.Label
    Friend WithEvents Check3_a_N As System.Windows.Forms.CheckBox
    Friend WithEvents Check3_a_S As System.Windows.Forms.CheckBox
    Friend WithEvents Check3_a_W As System.Windows.Forms.CheckBox
    Friend WithEvents Check3_a_E As System.Windows.Forms.CheckBox
    Friend WithEvents Check3_b As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents pUmu2 As System.Windows.Forms.Panel
    Friend WithEvents Check3_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check3_2 As System.Windows.Forms.RadioButton
    Friend WithEvents pCheck2_2 As System.Windows.Forms.Label
    Friend WithEvents pCheck2_1 As System.Windows.Forms.Label
    Friend WithEvents Check2_b As System.Windows.Forms.TextBox
    Friend WithEvents Check2_a_S As System.Windows.Forms.CheckBox
    Friend WithEvents Select1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Check2_a_W As System.Windows.Forms.CheckBox
    Friend WithEvents Select1_3 As System.Windows.Forms.RadioButton
    Friend WithEvents Check2_a_N As System.Windows.Forms.CheckBox
    Friend WithEvents Check2_a_E As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents pCheck1_3 As System.Windows.Forms.Label
    Friend WithEvents pUmu1 As System.Windows.Forms.Panel
    Friend WithEvents Check2_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check2_2 As System.Windows.Forms.RadioButton
    Friend WithEvents pCheck1_2 As System.Windows.Forms.Label
    Friend WithEvents pCheck1_1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Select1_4 As System.Windows.Forms.RadioButton
    Friend WithEvents Select1_2 As System.Windows.Forms.RadioButton
    Friend WithEvents label As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pCheck1_4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pSel6 As System.Windows.Forms.Panel
    Friend WithEvents pSel5 As System.Windows.Forms.Panel
    Friend WithEvents pSel4 As System.Windows.Forms.Panel
    Friend WithEvents pSel3 As System.Windows.Forms.Panel
    Friend WithEvents pSel2 As System.Windows.Forms.Panel
    Friend WithEvents pSel1 As System.Windows.Forms.Panel

End Class
