<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cldTypeB03
    Inherits cldBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Check2_1 = New System.Windows.Forms.RadioButton()
        Me.pResult = New System.Windows.Forms.Panel()
        Me.Result4 = New System.Windows.Forms.RadioButton()
        Me.Result3 = New System.Windows.Forms.RadioButton()
        Me.Result2 = New System.Windows.Forms.RadioButton()
        Me.Result1 = New System.Windows.Forms.RadioButton()
        Me.Bikou = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Check3_b = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Check3_a = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Check2_2 = New System.Windows.Forms.RadioButton()
        Me.pUmu3 = New System.Windows.Forms.Panel()
        Me.Check3_1 = New System.Windows.Forms.RadioButton()
        Me.Check3_2 = New System.Windows.Forms.RadioButton()
        Me.pUmu2 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.pCheck3_6 = New System.Windows.Forms.Label()
        Me.pCheck3_5 = New System.Windows.Forms.Label()
        Me.pCheck3_4 = New System.Windows.Forms.Label()
        Me.pCheck3_3 = New System.Windows.Forms.Label()
        Me.pCheck3_2 = New System.Windows.Forms.Label()
        Me.pCheck3_1 = New System.Windows.Forms.Label()
        Me.Check2_a = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.pUmu1 = New System.Windows.Forms.Panel()
        Me.Check1_1 = New System.Windows.Forms.RadioButton()
        Me.Check1_2 = New System.Windows.Forms.RadioButton()
        Me.pCheck2_1 = New System.Windows.Forms.Label()
        Me.Check1_b = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Check1_a = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pCheck1_2 = New System.Windows.Forms.Label()
        Me.pCheck1_1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pSel3 = New System.Windows.Forms.Panel()
        Me.pSel2 = New System.Windows.Forms.Panel()
        Me.pSel1 = New System.Windows.Forms.Panel()
        Me.pResult.SuspendLayout()
        Me.pUmu3.SuspendLayout()
        Me.pUmu2.SuspendLayout()
        Me.pUmu1.SuspendLayout()
        Me.pSel3.SuspendLayout()
        Me.pSel2.SuspendLayout()
        Me.pSel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(360, 104)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(120, 19)
        Me.Label25.TabIndex = 179
        Me.Label25.Text = "）　/　１,０００"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'pResult
        '
        Me.pResult.Controls.Add(Me.Result4)
        Me.pResult.Controls.Add(Me.Result3)
        Me.pResult.Controls.Add(Me.Result2)
        Me.pResult.Controls.Add(Me.Result1)
        Me.pResult.Location = New System.Drawing.Point(216, 14)
        Me.pResult.Name = "pResult"
        Me.pResult.Size = New System.Drawing.Size(576, 19)
        Me.pResult.TabIndex = 184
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
        Me.Bikou.Location = New System.Drawing.Point(216, 400)
        Me.Bikou.Multiline = True
        Me.Bikou.Name = "Bikou"
        Me.Bikou.Size = New System.Drawing.Size(576, 160)
        Me.Bikou.TabIndex = 183
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(8, 400)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(200, 19)
        Me.Label27.TabIndex = 182
        Me.Label27.Text = "備考"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label28.Location = New System.Drawing.Point(8, 392)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(784, 1)
        Me.Label28.TabIndex = 181
        '
        'Check3_b
        '
        Me.Check3_b.Location = New System.Drawing.Point(280, 104)
        Me.Check3_b.Name = "Check3_b"
        Me.Check3_b.Size = New System.Drawing.Size(80, 19)
        Me.Check3_b.TabIndex = 180
        Me.Check3_b.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(272, 104)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(16, 19)
        Me.Label26.TabIndex = 178
        Me.Label26.Text = "（"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(256, 88)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(200, 19)
        Me.Label24.TabIndex = 177
        Me.Label24.Text = "ｂ．当該部分の傾斜"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check3_a
        '
        Me.Check3_a.Location = New System.Drawing.Point(280, 64)
        Me.Check3_a.Name = "Check3_a"
        Me.Check3_a.Size = New System.Drawing.Size(496, 19)
        Me.Check3_a.TabIndex = 176
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(776, 64)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(16, 19)
        Me.Label22.TabIndex = 175
        Me.Label22.Text = "）"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(272, 64)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(16, 19)
        Me.Label23.TabIndex = 174
        Me.Label23.Text = "（"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'pUmu3
        '
        Me.pUmu3.Controls.Add(Me.Check3_1)
        Me.pUmu3.Controls.Add(Me.Check3_2)
        Me.pUmu3.Location = New System.Drawing.Point(216, 8)
        Me.pUmu3.Name = "pUmu3"
        Me.pUmu3.Size = New System.Drawing.Size(576, 40)
        Me.pUmu3.TabIndex = 173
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
        'pUmu2
        '
        Me.pUmu2.Controls.Add(Me.Check2_1)
        Me.pUmu2.Controls.Add(Me.Check2_2)
        Me.pUmu2.Location = New System.Drawing.Point(216, 8)
        Me.pUmu2.Name = "pUmu2"
        Me.pUmu2.Size = New System.Drawing.Size(576, 40)
        Me.pUmu2.TabIndex = 172
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(256, 48)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(304, 19)
        Me.Label21.TabIndex = 171
        Me.Label21.Text = "ａ．最も傾きが有る場所"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck3_6
        '
        Me.pCheck3_6.Location = New System.Drawing.Point(8, 88)
        Me.pCheck3_6.Name = "pCheck3_6"
        Me.pCheck3_6.Size = New System.Drawing.Size(200, 19)
        Me.pCheck3_6.TabIndex = 170
        Me.pCheck3_6.Text = "　 　対する角度をいう。）"
        Me.pCheck3_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck3_5
        '
        Me.pCheck3_5.Location = New System.Drawing.Point(8, 72)
        Me.pCheck3_5.Name = "pCheck3_5"
        Me.pCheck3_5.Size = New System.Drawing.Size(200, 19)
        Me.pCheck3_5.TabIndex = 169
        Me.pCheck3_5.Text = "　 　の間を結ぶ直線の水平面に"
        Me.pCheck3_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck3_4
        '
        Me.pCheck3_4.Location = New System.Drawing.Point(8, 56)
        Me.pCheck3_4.Name = "pCheck3_4"
        Me.pCheck3_4.Size = New System.Drawing.Size(200, 19)
        Me.pCheck3_4.TabIndex = 168
        Me.pCheck3_4.Text = "　 　程度離れているものに限る）"
        Me.pCheck3_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck3_3
        '
        Me.pCheck3_3.Location = New System.Drawing.Point(8, 40)
        Me.pCheck3_3.Name = "pCheck3_3"
        Me.pCheck3_3.Size = New System.Drawing.Size(200, 19)
        Me.pCheck3_3.TabIndex = 167
        Me.pCheck3_3.Text = "　 　床の表面における２点（３ｍ"
        Me.pCheck3_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck3_2
        '
        Me.pCheck3_2.Location = New System.Drawing.Point(8, 24)
        Me.pCheck3_2.Name = "pCheck3_2"
        Me.pCheck3_2.Size = New System.Drawing.Size(200, 19)
        Me.pCheck3_2.TabIndex = 166
        Me.pCheck3_2.Text = "　　（凹凸の少ない仕上げによる"
        Me.pCheck3_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck3_1
        '
        Me.pCheck3_1.Location = New System.Drawing.Point(8, 8)
        Me.pCheck3_1.Name = "pCheck3_1"
        Me.pCheck3_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck3_1.TabIndex = 165
        Me.pCheck3_1.Text = "（３）６/１,０００以上の傾斜"
        Me.pCheck3_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check2_a
        '
        Me.Check2_a.Location = New System.Drawing.Point(280, 64)
        Me.Check2_a.Name = "Check2_a"
        Me.Check2_a.Size = New System.Drawing.Size(496, 19)
        Me.Check2_a.TabIndex = 164
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(776, 64)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(16, 19)
        Me.Label13.TabIndex = 163
        Me.Label13.Text = "）"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(272, 64)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(16, 19)
        Me.Label14.TabIndex = 162
        Me.Label14.Text = "（"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(256, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(304, 19)
        Me.Label9.TabIndex = 161
        Me.Label9.Text = "ａ．著しい沈みが有る場所"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pUmu1
        '
        Me.pUmu1.Controls.Add(Me.Check1_1)
        Me.pUmu1.Controls.Add(Me.Check1_2)
        Me.pUmu1.Location = New System.Drawing.Point(216, 8)
        Me.pUmu1.Name = "pUmu1"
        Me.pUmu1.Size = New System.Drawing.Size(576, 40)
        Me.pUmu1.TabIndex = 160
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
        'pCheck2_1
        '
        Me.pCheck2_1.Location = New System.Drawing.Point(8, 8)
        Me.pCheck2_1.Name = "pCheck2_1"
        Me.pCheck2_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck2_1.TabIndex = 159
        Me.pCheck2_1.Text = "（２）著しい沈み"
        Me.pCheck2_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check1_b
        '
        Me.Check1_b.Location = New System.Drawing.Point(280, 104)
        Me.Check1_b.Name = "Check1_b"
        Me.Check1_b.Size = New System.Drawing.Size(224, 19)
        Me.Check1_b.TabIndex = 158
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(504, 104)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 19)
        Me.Label10.TabIndex = 157
        Me.Label10.Text = "）㎜"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(272, 104)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(16, 19)
        Me.Label11.TabIndex = 156
        Me.Label11.Text = "（"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(256, 88)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(200, 19)
        Me.Label12.TabIndex = 155
        Me.Label12.Text = "ｂ．最大のひび割れ幅"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check1_a
        '
        Me.Check1_a.Location = New System.Drawing.Point(280, 64)
        Me.Check1_a.Name = "Check1_a"
        Me.Check1_a.Size = New System.Drawing.Size(496, 19)
        Me.Check1_a.TabIndex = 154
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(776, 64)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 19)
        Me.Label8.TabIndex = 153
        Me.Label8.Text = "）"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(272, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 19)
        Me.Label7.TabIndex = 152
        Me.Label7.Text = "（"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(256, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(304, 19)
        Me.Label5.TabIndex = 151
        Me.Label5.Text = "ａ．著しいひび割れ、劣化又は欠損が確認された場所"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck1_2
        '
        Me.pCheck1_2.Location = New System.Drawing.Point(8, 24)
        Me.pCheck1_2.Name = "pCheck1_2"
        Me.pCheck1_2.Size = New System.Drawing.Size(200, 19)
        Me.pCheck1_2.TabIndex = 150
        Me.pCheck1_2.Text = "　　又は欠損"
        Me.pCheck1_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck1_1
        '
        Me.pCheck1_1.Location = New System.Drawing.Point(8, 8)
        Me.pCheck1_1.Name = "pCheck1_1"
        Me.pCheck1_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck1_1.TabIndex = 149
        Me.pCheck1_1.Text = "（１）著しいひび割れ、劣化"
        Me.pCheck1_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Location = New System.Drawing.Point(8, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(784, 1)
        Me.Label2.TabIndex = 148
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 19)
        Me.Label1.TabIndex = 147
        Me.Label1.Text = "劣化事象等"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pSel3
        '
        Me.pSel3.Controls.Add(Me.Label25)
        Me.pSel3.Controls.Add(Me.Check3_b)
        Me.pSel3.Controls.Add(Me.Label26)
        Me.pSel3.Controls.Add(Me.Label24)
        Me.pSel3.Controls.Add(Me.Check3_a)
        Me.pSel3.Controls.Add(Me.Label22)
        Me.pSel3.Controls.Add(Me.Label23)
        Me.pSel3.Controls.Add(Me.pUmu3)
        Me.pSel3.Controls.Add(Me.Label21)
        Me.pSel3.Controls.Add(Me.pCheck3_6)
        Me.pSel3.Controls.Add(Me.pCheck3_5)
        Me.pSel3.Controls.Add(Me.pCheck3_4)
        Me.pSel3.Controls.Add(Me.pCheck3_3)
        Me.pSel3.Controls.Add(Me.pCheck3_2)
        Me.pSel3.Controls.Add(Me.pCheck3_1)
        Me.pSel3.Location = New System.Drawing.Point(0, 256)
        Me.pSel3.Name = "pSel3"
        Me.pSel3.Size = New System.Drawing.Size(800, 128)
        Me.pSel3.TabIndex = 185
        '
        'pSel2
        '
        Me.pSel2.Controls.Add(Me.pUmu2)
        Me.pSel2.Controls.Add(Me.Check2_a)
        Me.pSel2.Controls.Add(Me.Label13)
        Me.pSel2.Controls.Add(Me.Label14)
        Me.pSel2.Controls.Add(Me.Label9)
        Me.pSel2.Controls.Add(Me.pCheck2_1)
        Me.pSel2.Location = New System.Drawing.Point(0, 168)
        Me.pSel2.Name = "pSel2"
        Me.pSel2.Size = New System.Drawing.Size(800, 88)
        Me.pSel2.TabIndex = 186
        '
        'pSel1
        '
        Me.pSel1.Controls.Add(Me.pUmu1)
        Me.pSel1.Controls.Add(Me.Check1_b)
        Me.pSel1.Controls.Add(Me.Label10)
        Me.pSel1.Controls.Add(Me.Label11)
        Me.pSel1.Controls.Add(Me.Label12)
        Me.pSel1.Controls.Add(Me.Check1_a)
        Me.pSel1.Controls.Add(Me.Label8)
        Me.pSel1.Controls.Add(Me.Label7)
        Me.pSel1.Controls.Add(Me.Label5)
        Me.pSel1.Controls.Add(Me.pCheck1_2)
        Me.pSel1.Controls.Add(Me.pCheck1_1)
        Me.pSel1.Location = New System.Drawing.Point(0, 40)
        Me.pSel1.Name = "pSel1"
        Me.pSel1.Size = New System.Drawing.Size(800, 128)
        Me.pSel1.TabIndex = 187
        '
        'cldTypeB03
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(800, 570)
        Me.Controls.Add(Me.pSel1)
        Me.Controls.Add(Me.pSel2)
        Me.Controls.Add(Me.pSel3)
        Me.Controls.Add(Me.pResult)
        Me.Controls.Add(Me.Bikou)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "cldTypeB03"
        Me.pResult.ResumeLayout(False)
        Me.pUmu3.ResumeLayout(False)
        Me.pUmu2.ResumeLayout(False)
        Me.pUmu1.ResumeLayout(False)
        Me.pSel3.ResumeLayout(False)
        Me.pSel3.PerformLayout()
        Me.pSel2.ResumeLayout(False)
        Me.pSel2.PerformLayout()
        Me.pSel1.ResumeLayout(False)
        Me.pSel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Check2_1 As System.Windows.Forms.RadioButton
    Friend WithEvents pResult As System.Windows.Forms.Panel
    Friend WithEvents Result4 As System.Windows.Forms.RadioButton
    Friend WithEvents Result3 As System.Windows.Forms.RadioButton
    Friend WithEvents Result2 As System.Windows.Forms.RadioButton
    Friend WithEvents Result1 As System.Windows.Forms.RadioButton
    Friend WithEvents Bikou As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Check3_b As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Check3_a As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Check2_2 As System.Windows.Forms.RadioButton
    Friend WithEvents pUmu3 As System.Windows.Forms.Panel
    Friend WithEvents Check3_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check3_2 As System.Windows.Forms.RadioButton
    Friend WithEvents pUmu2 As System.Windows.Forms.Panel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents pCheck3_6 As System.Windows.Forms.Label
    Friend WithEvents pCheck3_5 As System.Windows.Forms.Label
    Friend WithEvents pCheck3_4 As System.Windows.Forms.Label
    Friend WithEvents pCheck3_3 As System.Windows.Forms.Label
    Friend WithEvents pCheck3_2 As System.Windows.Forms.Label
    Friend WithEvents pCheck3_1 As System.Windows.Forms.Label
    Friend WithEvents Check2_a As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents pUmu1 As System.Windows.Forms.Panel
    Friend WithEvents Check1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check1_2 As System.Windows.Forms.RadioButton
    Friend WithEvents pCheck2_1 As System.Windows.Forms.Label
    Friend WithEvents Check1_b As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Check1_a As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pCheck1_2 As System.Windows.Forms.Label
    Friend WithEvents pCheck1_1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pSel3 As System.Windows.Forms.Panel
    Friend WithEvents pSel2 As System.Windows.Forms.Panel
    Friend WithEvents pSel1 As System.Windows.Forms.Panel
End Class
