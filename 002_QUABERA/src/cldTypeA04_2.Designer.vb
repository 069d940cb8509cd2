<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cldTypeA04_2
    Inherits QUABERA.cldBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Check4_b = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Check5_1 = New System.Windows.Forms.RadioButton()
        Me.Check5_2 = New System.Windows.Forms.RadioButton()
        Me.Check1_1 = New System.Windows.Forms.RadioButton()
        Me.Check1_2 = New System.Windows.Forms.RadioButton()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.pCheck4_3 = New System.Windows.Forms.Label()
        Me.pCheck4_2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pCheck2_3 = New System.Windows.Forms.Label()
        Me.pCheck2_2 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.pCheck1_3 = New System.Windows.Forms.Label()
        Me.pCheck1_2 = New System.Windows.Forms.Label()
        Me.Check1_b = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Check1_a = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.pUmu1 = New System.Windows.Forms.Panel()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.pCheck1_1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Check5_a = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.pUmu5 = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.pCheck5_1 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.pCheck4_1 = New System.Windows.Forms.Label()
        Me.Check4_1 = New System.Windows.Forms.RadioButton()
        Me.pUmu4 = New System.Windows.Forms.Panel()
        Me.Check4_2 = New System.Windows.Forms.RadioButton()
        Me.Result4 = New System.Windows.Forms.RadioButton()
        Me.Result3 = New System.Windows.Forms.RadioButton()
        Me.pResult = New System.Windows.Forms.Panel()
        Me.Result2 = New System.Windows.Forms.RadioButton()
        Me.Result1 = New System.Windows.Forms.RadioButton()
        Me.Bikou = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Check2_a = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Check2_1 = New System.Windows.Forms.RadioButton()
        Me.pUmu2 = New System.Windows.Forms.Panel()
        Me.Check2_2 = New System.Windows.Forms.RadioButton()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.pCheck2_1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Check4_a = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.pCheck3_1 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Check3_1 = New System.Windows.Forms.RadioButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Check3_2 = New System.Windows.Forms.RadioButton()
        Me.Check3_a = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.pUmu3 = New System.Windows.Forms.Panel()
        Me.Check2_b = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pSel5 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.pSel4 = New System.Windows.Forms.Panel()
        Me.pSel3 = New System.Windows.Forms.Panel()
        Me.pSel2 = New System.Windows.Forms.Panel()
        Me.pSel1 = New System.Windows.Forms.Panel()
        Me.pUmu1.SuspendLayout()
        Me.pUmu5.SuspendLayout()
        Me.pUmu4.SuspendLayout()
        Me.pResult.SuspendLayout()
        Me.pUmu2.SuspendLayout()
        Me.pUmu3.SuspendLayout()
        Me.pSel5.SuspendLayout()
        Me.pSel4.SuspendLayout()
        Me.pSel3.SuspendLayout()
        Me.pSel2.SuspendLayout()
        Me.pSel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Check4_b
        '
        Me.Check4_b.Location = New System.Drawing.Point(284, 103)
        Me.Check4_b.Name = "Check4_b"
        Me.Check4_b.Size = New System.Drawing.Size(496, 19)
        Me.Check4_b.TabIndex = 286
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(780, 103)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(16, 19)
        Me.Label18.TabIndex = 285
        Me.Label18.Text = "）"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(276, 103)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(16, 19)
        Me.Label30.TabIndex = 284
        Me.Label30.Text = "（"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'Check1_1
        '
        Me.Check1_1.Location = New System.Drawing.Point(0, 0)
        Me.Check1_1.Name = "Check1_1"
        Me.Check1_1.Size = New System.Drawing.Size(344, 19)
        Me.Check1_1.TabIndex = 3
        Me.Check1_1.TabStop = True
        Me.Check1_1.Text = "ア　　無し"
        Me.Check1_1.UseVisualStyleBackColor = True
        '
        'Check1_2
        '
        Me.Check1_2.Location = New System.Drawing.Point(0, 16)
        Me.Check1_2.Name = "Check1_2"
        Me.Check1_2.Size = New System.Drawing.Size(344, 19)
        Me.Check1_2.TabIndex = 2
        Me.Check1_2.TabStop = True
        Me.Check1_2.Text = "イ　　有り（下表に記入）"
        Me.Check1_2.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(260, 87)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(304, 19)
        Me.Label46.TabIndex = 283
        Me.Label46.Text = "ｂ．最大のひび割れ幅"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck4_3
        '
        Me.pCheck4_3.Location = New System.Drawing.Point(12, 39)
        Me.pCheck4_3.Name = "pCheck4_3"
        Me.pCheck4_3.Size = New System.Drawing.Size(200, 19)
        Me.pCheck4_3.TabIndex = 282
        Me.pCheck4_3.Text = "　　 又は剥落"
        Me.pCheck4_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck4_2
        '
        Me.pCheck4_2.Location = New System.Drawing.Point(12, 23)
        Me.pCheck4_2.Name = "pCheck4_2"
        Me.pCheck4_2.Size = New System.Drawing.Size(200, 19)
        Me.pCheck4_2.TabIndex = 281
        Me.pCheck4_2.Text = "　　 欠損、浮き、はらみ"
        Me.pCheck4_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 416)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(784, 19)
        Me.Label6.TabIndex = 280
        Me.Label6.Text = "Ⅲ．塗壁仕上げ等の場合"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck2_3
        '
        Me.pCheck2_3.Location = New System.Drawing.Point(12, 40)
        Me.pCheck2_3.Name = "pCheck2_3"
        Me.pCheck2_3.Size = New System.Drawing.Size(200, 19)
        Me.pCheck2_3.TabIndex = 279
        Me.pCheck2_3.Text = "　　 又は欠損 "
        Me.pCheck2_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck2_2
        '
        Me.pCheck2_2.Location = New System.Drawing.Point(12, 23)
        Me.pCheck2_2.Name = "pCheck2_2"
        Me.pCheck2_2.Size = New System.Drawing.Size(200, 19)
        Me.pCheck2_2.TabIndex = 278
        Me.pCheck2_2.Text = "　　 またがったひび割れ"
        Me.pCheck2_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(780, 63)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(16, 19)
        Me.Label43.TabIndex = 277
        Me.Label43.Text = "）"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck1_3
        '
        Me.pCheck1_3.Location = New System.Drawing.Point(12, 39)
        Me.pCheck1_3.Name = "pCheck1_3"
        Me.pCheck1_3.Size = New System.Drawing.Size(200, 19)
        Me.pCheck1_3.TabIndex = 276
        Me.pCheck1_3.Text = "　　 又は剥落 "
        Me.pCheck1_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck1_2
        '
        Me.pCheck1_2.Location = New System.Drawing.Point(12, 23)
        Me.pCheck1_2.Name = "pCheck1_2"
        Me.pCheck1_2.Size = New System.Drawing.Size(200, 19)
        Me.pCheck1_2.TabIndex = 275
        Me.pCheck1_2.Text = "　　 欠損、浮き、はらみ"
        Me.pCheck1_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check1_b
        '
        Me.Check1_b.Location = New System.Drawing.Point(284, 103)
        Me.Check1_b.Name = "Check1_b"
        Me.Check1_b.Size = New System.Drawing.Size(224, 19)
        Me.Check1_b.TabIndex = 274
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(508, 103)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 19)
        Me.Label4.TabIndex = 273
        Me.Label4.Text = "）㎜"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(276, 103)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(16, 19)
        Me.Label36.TabIndex = 272
        Me.Label36.Text = "（"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(260, 87)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(304, 19)
        Me.Label37.TabIndex = 271
        Me.Label37.Text = "ｂ．最大のひび割れ幅"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check1_a
        '
        Me.Check1_a.Location = New System.Drawing.Point(284, 63)
        Me.Check1_a.Name = "Check1_a"
        Me.Check1_a.Size = New System.Drawing.Size(496, 19)
        Me.Check1_a.TabIndex = 270
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(276, 63)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(16, 19)
        Me.Label38.TabIndex = 269
        Me.Label38.Text = "（"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pUmu1
        '
        Me.pUmu1.Controls.Add(Me.Check1_1)
        Me.pUmu1.Controls.Add(Me.Check1_2)
        Me.pUmu1.Location = New System.Drawing.Point(220, 7)
        Me.pUmu1.Name = "pUmu1"
        Me.pUmu1.Size = New System.Drawing.Size(576, 40)
        Me.pUmu1.TabIndex = 268
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(260, 47)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(304, 19)
        Me.Label39.TabIndex = 267
        Me.Label39.Text = "ａ．ひび割れが確認された場所"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck1_1
        '
        Me.pCheck1_1.Location = New System.Drawing.Point(12, 7)
        Me.pCheck1_1.Name = "pCheck1_1"
        Me.pCheck1_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck1_1.TabIndex = 266
        Me.pCheck1_1.Text = "（１）下地材に至るひび割れ、 "
        Me.pCheck1_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(784, 19)
        Me.Label3.TabIndex = 265
        Me.Label3.Text = "Ⅱ．タイル仕上げ（湿式工法）の場合"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check5_a
        '
        Me.Check5_a.Location = New System.Drawing.Point(284, 63)
        Me.Check5_a.Name = "Check5_a"
        Me.Check5_a.Size = New System.Drawing.Size(496, 19)
        Me.Check5_a.TabIndex = 264
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(276, 63)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(16, 19)
        Me.Label17.TabIndex = 262
        Me.Label17.Text = "（"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pUmu5
        '
        Me.pUmu5.Controls.Add(Me.Check5_1)
        Me.pUmu5.Controls.Add(Me.Check5_2)
        Me.pUmu5.Location = New System.Drawing.Point(212, 7)
        Me.pUmu5.Name = "pUmu5"
        Me.pUmu5.Size = New System.Drawing.Size(576, 40)
        Me.pUmu5.TabIndex = 261
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(260, 47)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(304, 19)
        Me.Label26.TabIndex = 260
        Me.Label26.Text = "ａ．著しい浮きが確認された場所"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck5_1
        '
        Me.pCheck5_1.Location = New System.Drawing.Point(4, 7)
        Me.pCheck5_1.Name = "pCheck5_1"
        Me.pCheck5_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck5_1.TabIndex = 259
        Me.pCheck5_1.Text = "（２）仕上げ材の著しい浮き"
        Me.pCheck5_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(260, 47)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(304, 19)
        Me.Label24.TabIndex = 254
        Me.Label24.Text = "ａ．ひび割れ等が確認された場所"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck4_1
        '
        Me.pCheck4_1.Location = New System.Drawing.Point(12, 7)
        Me.pCheck4_1.Name = "pCheck4_1"
        Me.pCheck4_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck4_1.TabIndex = 253
        Me.pCheck4_1.Text = "（１）下地材に至るひび割れ、"
        Me.pCheck4_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'pUmu4
        '
        Me.pUmu4.Controls.Add(Me.Check4_1)
        Me.pUmu4.Controls.Add(Me.Check4_2)
        Me.pUmu4.Location = New System.Drawing.Point(220, 7)
        Me.pUmu4.Name = "pUmu4"
        Me.pUmu4.Size = New System.Drawing.Size(576, 40)
        Me.pUmu4.TabIndex = 255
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
        'pResult
        '
        Me.pResult.Controls.Add(Me.Result4)
        Me.pResult.Controls.Add(Me.Result3)
        Me.pResult.Controls.Add(Me.Result2)
        Me.pResult.Controls.Add(Me.Result1)
        Me.pResult.Location = New System.Drawing.Point(216, 14)
        Me.pResult.Name = "pResult"
        Me.pResult.Size = New System.Drawing.Size(576, 19)
        Me.pResult.TabIndex = 242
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
        'Bikou
        '
        Me.Bikou.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bikou.Location = New System.Drawing.Point(220, 664)
        Me.Bikou.Multiline = True
        Me.Bikou.Name = "Bikou"
        Me.Bikou.Size = New System.Drawing.Size(576, 144)
        Me.Bikou.TabIndex = 241
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(12, 664)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(200, 19)
        Me.Label27.TabIndex = 240
        Me.Label27.Text = "備考"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check2_a
        '
        Me.Check2_a.Location = New System.Drawing.Point(284, 63)
        Me.Check2_a.Name = "Check2_a"
        Me.Check2_a.Size = New System.Drawing.Size(496, 19)
        Me.Check2_a.TabIndex = 238
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(780, 63)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(16, 19)
        Me.Label22.TabIndex = 237
        Me.Label22.Text = "）"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(276, 63)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(16, 19)
        Me.Label23.TabIndex = 236
        Me.Label23.Text = "（"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'pUmu2
        '
        Me.pUmu2.Controls.Add(Me.Check2_1)
        Me.pUmu2.Controls.Add(Me.Check2_2)
        Me.pUmu2.Location = New System.Drawing.Point(220, 7)
        Me.pUmu2.Name = "pUmu2"
        Me.pUmu2.Size = New System.Drawing.Size(576, 40)
        Me.pUmu2.TabIndex = 235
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
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(260, 47)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(304, 19)
        Me.Label21.TabIndex = 234
        Me.Label21.Text = "ａ．ひび割れが確認された場所"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck2_1
        '
        Me.pCheck2_1.Location = New System.Drawing.Point(12, 7)
        Me.pCheck2_1.Name = "pCheck2_1"
        Me.pCheck2_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck2_1.TabIndex = 233
        Me.pCheck2_1.Text = "（２）複数の仕上げ材に "
        Me.pCheck2_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Location = New System.Drawing.Point(12, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(784, 1)
        Me.Label2.TabIndex = 232
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 19)
        Me.Label1.TabIndex = 231
        Me.Label1.Text = "劣化事象等"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check4_a
        '
        Me.Check4_a.Location = New System.Drawing.Point(284, 63)
        Me.Check4_a.Name = "Check4_a"
        Me.Check4_a.Size = New System.Drawing.Size(496, 19)
        Me.Check4_a.TabIndex = 258
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(780, 63)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(16, 19)
        Me.Label19.TabIndex = 257
        Me.Label19.Text = "）"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(276, 63)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 19)
        Me.Label20.TabIndex = 256
        Me.Label20.Text = "（"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(260, 47)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(304, 19)
        Me.Label14.TabIndex = 248
        Me.Label14.Text = "ａ．著しい浮きが確認された場所"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck3_1
        '
        Me.pCheck3_1.Location = New System.Drawing.Point(12, 7)
        Me.pCheck3_1.Name = "pCheck3_1"
        Me.pCheck3_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck3_1.TabIndex = 247
        Me.pCheck3_1.Text = "（３）仕上げ材の著しい浮き"
        Me.pCheck3_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label28.Location = New System.Drawing.Point(12, 656)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(784, 1)
        Me.Label28.TabIndex = 239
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
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(276, 63)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(16, 19)
        Me.Label13.TabIndex = 250
        Me.Label13.Text = "（"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'Check3_a
        '
        Me.Check3_a.Location = New System.Drawing.Point(284, 63)
        Me.Check3_a.Name = "Check3_a"
        Me.Check3_a.Size = New System.Drawing.Size(496, 19)
        Me.Check3_a.TabIndex = 252
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(780, 63)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(16, 19)
        Me.Label12.TabIndex = 251
        Me.Label12.Text = "）"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pUmu3
        '
        Me.pUmu3.Controls.Add(Me.Check3_1)
        Me.pUmu3.Controls.Add(Me.Check3_2)
        Me.pUmu3.Location = New System.Drawing.Point(220, 7)
        Me.pUmu3.Name = "pUmu3"
        Me.pUmu3.Size = New System.Drawing.Size(576, 40)
        Me.pUmu3.TabIndex = 249
        '
        'Check2_b
        '
        Me.Check2_b.Location = New System.Drawing.Point(284, 103)
        Me.Check2_b.Name = "Check2_b"
        Me.Check2_b.Size = New System.Drawing.Size(224, 19)
        Me.Check2_b.TabIndex = 246
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(508, 103)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 19)
        Me.Label8.TabIndex = 245
        Me.Label8.Text = "）㎜"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(276, 103)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 19)
        Me.Label7.TabIndex = 244
        Me.Label7.Text = "（"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(260, 87)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(304, 19)
        Me.Label5.TabIndex = 243
        Me.Label5.Text = "ｂ．最大のひび割れ幅"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pSel5
        '
        Me.pSel5.Controls.Add(Me.Label11)
        Me.pSel5.Controls.Add(Me.Check5_a)
        Me.pSel5.Controls.Add(Me.Label17)
        Me.pSel5.Controls.Add(Me.pUmu5)
        Me.pSel5.Controls.Add(Me.Label26)
        Me.pSel5.Controls.Add(Me.pCheck5_1)
        Me.pSel5.Location = New System.Drawing.Point(0, 560)
        Me.pSel5.Name = "pSel5"
        Me.pSel5.Size = New System.Drawing.Size(800, 88)
        Me.pSel5.TabIndex = 287
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(784, 64)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(8, 19)
        Me.Label11.TabIndex = 265
        Me.Label11.Text = "）"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pSel4
        '
        Me.pSel4.Controls.Add(Me.Check4_a)
        Me.pSel4.Controls.Add(Me.Check4_b)
        Me.pSel4.Controls.Add(Me.Label18)
        Me.pSel4.Controls.Add(Me.Label30)
        Me.pSel4.Controls.Add(Me.Label46)
        Me.pSel4.Controls.Add(Me.pCheck4_3)
        Me.pSel4.Controls.Add(Me.pCheck4_2)
        Me.pSel4.Controls.Add(Me.Label24)
        Me.pSel4.Controls.Add(Me.pCheck4_1)
        Me.pSel4.Controls.Add(Me.pUmu4)
        Me.pSel4.Controls.Add(Me.Label19)
        Me.pSel4.Controls.Add(Me.Label20)
        Me.pSel4.Location = New System.Drawing.Point(0, 432)
        Me.pSel4.Name = "pSel4"
        Me.pSel4.Size = New System.Drawing.Size(800, 128)
        Me.pSel4.TabIndex = 288
        '
        'pSel3
        '
        Me.pSel3.Controls.Add(Me.Check3_a)
        Me.pSel3.Controls.Add(Me.Label14)
        Me.pSel3.Controls.Add(Me.pCheck3_1)
        Me.pSel3.Controls.Add(Me.Label13)
        Me.pSel3.Controls.Add(Me.Label12)
        Me.pSel3.Controls.Add(Me.pUmu3)
        Me.pSel3.Location = New System.Drawing.Point(0, 328)
        Me.pSel3.Name = "pSel3"
        Me.pSel3.Size = New System.Drawing.Size(800, 88)
        Me.pSel3.TabIndex = 289
        '
        'pSel2
        '
        Me.pSel2.Controls.Add(Me.pCheck2_3)
        Me.pSel2.Controls.Add(Me.pCheck2_2)
        Me.pSel2.Controls.Add(Me.Label43)
        Me.pSel2.Controls.Add(Me.Check2_a)
        Me.pSel2.Controls.Add(Me.Label23)
        Me.pSel2.Controls.Add(Me.pUmu2)
        Me.pSel2.Controls.Add(Me.Label21)
        Me.pSel2.Controls.Add(Me.pCheck2_1)
        Me.pSel2.Controls.Add(Me.Check2_b)
        Me.pSel2.Controls.Add(Me.Label8)
        Me.pSel2.Controls.Add(Me.Label7)
        Me.pSel2.Controls.Add(Me.Label5)
        Me.pSel2.Location = New System.Drawing.Point(0, 200)
        Me.pSel2.Name = "pSel2"
        Me.pSel2.Size = New System.Drawing.Size(800, 128)
        Me.pSel2.TabIndex = 290
        '
        'pSel1
        '
        Me.pSel1.Controls.Add(Me.pCheck1_3)
        Me.pSel1.Controls.Add(Me.pCheck1_2)
        Me.pSel1.Controls.Add(Me.Check1_b)
        Me.pSel1.Controls.Add(Me.Label4)
        Me.pSel1.Controls.Add(Me.Label36)
        Me.pSel1.Controls.Add(Me.Label37)
        Me.pSel1.Controls.Add(Me.Check1_a)
        Me.pSel1.Controls.Add(Me.Label38)
        Me.pSel1.Controls.Add(Me.pUmu1)
        Me.pSel1.Controls.Add(Me.Label39)
        Me.pSel1.Controls.Add(Me.pCheck1_1)
        Me.pSel1.Controls.Add(Me.Label22)
        Me.pSel1.Location = New System.Drawing.Point(0, 72)
        Me.pSel1.Name = "pSel1"
        Me.pSel1.Size = New System.Drawing.Size(800, 128)
        Me.pSel1.TabIndex = 291
        '
        'cldTypeA04_2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(800, 816)
        Me.Controls.Add(Me.pSel1)
        Me.Controls.Add(Me.pSel2)
        Me.Controls.Add(Me.pSel3)
        Me.Controls.Add(Me.pSel4)
        Me.Controls.Add(Me.pSel5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.pResult)
        Me.Controls.Add(Me.Bikou)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label28)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "cldTypeA04_2"
        Me.pUmu1.ResumeLayout(False)
        Me.pUmu5.ResumeLayout(False)
        Me.pUmu4.ResumeLayout(False)
        Me.pResult.ResumeLayout(False)
        Me.pUmu2.ResumeLayout(False)
        Me.pUmu3.ResumeLayout(False)
        Me.pSel5.ResumeLayout(False)
        Me.pSel5.PerformLayout()
        Me.pSel4.ResumeLayout(False)
        Me.pSel4.PerformLayout()
        Me.pSel3.ResumeLayout(False)
        Me.pSel3.PerformLayout()
        Me.pSel2.ResumeLayout(False)
        Me.pSel2.PerformLayout()
        Me.pSel1.ResumeLayout(False)
        Me.pSel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#Region "コントロール"
    Friend WithEvents Check4_b As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Check5_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check5_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Check1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check1_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents pCheck4_3 As System.Windows.Forms.Label
    Friend WithEvents pCheck4_2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents pCheck2_3 As System.Windows.Forms.Label
    Friend WithEvents pCheck2_2 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents pCheck1_3 As System.Windows.Forms.Label
    Friend WithEvents pCheck1_2 As System.Windows.Forms.Label
    Friend WithEvents Check1_b As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Check1_a As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents pUmu1 As System.Windows.Forms.Panel
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents pCheck1_1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Check5_a As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents pUmu5 As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents pCheck5_1 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents pCheck4_1 As System.Windows.Forms.Label
    Friend WithEvents Check4_1 As System.Windows.Forms.RadioButton
    Friend WithEvents pUmu4 As System.Windows.Forms.Panel
    Friend WithEvents Check4_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Result4 As System.Windows.Forms.RadioButton
    Friend WithEvents Result3 As System.Windows.Forms.RadioButton
    Friend WithEvents pResult As System.Windows.Forms.Panel
    Friend WithEvents Result2 As System.Windows.Forms.RadioButton
    Friend WithEvents Result1 As System.Windows.Forms.RadioButton
    Friend WithEvents Bikou As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Check2_a As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Check2_1 As System.Windows.Forms.RadioButton
    Friend WithEvents pUmu2 As System.Windows.Forms.Panel
    Friend WithEvents Check2_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents pCheck2_1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Check4_a As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents pCheck3_1 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Check3_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Check3_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Check3_a As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents pUmu3 As System.Windows.Forms.Panel
    Friend WithEvents Check2_b As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pSel5 As System.Windows.Forms.Panel
    Friend WithEvents pSel4 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents pSel3 As System.Windows.Forms.Panel
    Friend WithEvents pSel2 As System.Windows.Forms.Panel
    Friend WithEvents pSel1 As System.Windows.Forms.Panel
#End Region

End Class
