<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cldTypeA06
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Check6_a = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Check3_c1 = New System.Windows.Forms.RadioButton()
        Me.Check3_c2 = New System.Windows.Forms.RadioButton()
        Me.Check4_1 = New System.Windows.Forms.RadioButton()
        Me.Check4_2 = New System.Windows.Forms.RadioButton()
        Me.Check5_1 = New System.Windows.Forms.RadioButton()
        Me.Check5_2 = New System.Windows.Forms.RadioButton()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Check4_a = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Check3_a = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Check2_a = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Check1_a = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Bikou = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.pUmu5 = New System.Windows.Forms.Panel()
        Me.pCheck5_1 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.pUmu4 = New System.Windows.Forms.Panel()
        Me.pCheck4_2 = New System.Windows.Forms.Label()
        Me.pCheck4_1 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Check3_b1 = New System.Windows.Forms.RadioButton()
        Me.Check3_b2 = New System.Windows.Forms.RadioButton()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Result1 = New System.Windows.Forms.RadioButton()
        Me.pUmu3 = New System.Windows.Forms.Panel()
        Me.Check3_1 = New System.Windows.Forms.RadioButton()
        Me.Check3_2 = New System.Windows.Forms.RadioButton()
        Me.pCheck3_1 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.pUmu2 = New System.Windows.Forms.Panel()
        Me.Check2_1 = New System.Windows.Forms.RadioButton()
        Me.Check2_2 = New System.Windows.Forms.RadioButton()
        Me.Result2 = New System.Windows.Forms.RadioButton()
        Me.Check2_b = New System.Windows.Forms.TextBox()
        Me.pCheck2_1 = New System.Windows.Forms.Label()
        Me.pCheck1_1 = New System.Windows.Forms.Label()
        Me.Result4 = New System.Windows.Forms.RadioButton()
        Me.Check1_b = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pResult = New System.Windows.Forms.Panel()
        Me.Result3 = New System.Windows.Forms.RadioButton()
        Me.pUmu1 = New System.Windows.Forms.Panel()
        Me.Check1_1 = New System.Windows.Forms.RadioButton()
        Me.Check1_2 = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pSel5 = New System.Windows.Forms.Panel()
        Me.pSel4 = New System.Windows.Forms.Panel()
        Me.pSel3 = New System.Windows.Forms.Panel()
        Me.pSel2 = New System.Windows.Forms.Panel()
        Me.pSel1 = New System.Windows.Forms.Panel()
        Me.pUmu5.SuspendLayout()
        Me.pUmu4.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.pUmu3.SuspendLayout()
        Me.pUmu2.SuspendLayout()
        Me.pResult.SuspendLayout()
        Me.pUmu1.SuspendLayout()
        Me.pSel5.SuspendLayout()
        Me.pSel4.SuspendLayout()
        Me.pSel3.SuspendLayout()
        Me.pSel2.SuspendLayout()
        Me.pSel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 19)
        Me.Label1.TabIndex = 174
        Me.Label1.Text = "劣化事象等"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check6_a
        '
        Me.Check6_a.Location = New System.Drawing.Point(280, 64)
        Me.Check6_a.Name = "Check6_a"
        Me.Check6_a.Size = New System.Drawing.Size(496, 19)
        Me.Check6_a.TabIndex = 173
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(776, 64)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(16, 19)
        Me.Label33.TabIndex = 172
        Me.Label33.Text = "）"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check3_c1
        '
        Me.Check3_c1.Location = New System.Drawing.Point(0, 0)
        Me.Check3_c1.Name = "Check3_c1"
        Me.Check3_c1.Size = New System.Drawing.Size(104, 19)
        Me.Check3_c1.TabIndex = 3
        Me.Check3_c1.TabStop = True
        Me.Check3_c1.Text = "ア　　ない"
        Me.Check3_c1.UseVisualStyleBackColor = True
        '
        'Check3_c2
        '
        Me.Check3_c2.Location = New System.Drawing.Point(128, 0)
        Me.Check3_c2.Name = "Check3_c2"
        Me.Check3_c2.Size = New System.Drawing.Size(112, 19)
        Me.Check3_c2.TabIndex = 2
        Me.Check3_c2.TabStop = True
        Me.Check3_c2.Text = "イ　　ある"
        Me.Check3_c2.UseVisualStyleBackColor = True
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
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(272, 65)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(16, 19)
        Me.Label34.TabIndex = 171
        Me.Label34.Text = "（"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check4_a
        '
        Me.Check4_a.Location = New System.Drawing.Point(280, 64)
        Me.Check4_a.Name = "Check4_a"
        Me.Check4_a.Size = New System.Drawing.Size(496, 19)
        Me.Check4_a.TabIndex = 170
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(776, 64)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(16, 19)
        Me.Label31.TabIndex = 169
        Me.Label31.Text = "）"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(272, 65)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(16, 19)
        Me.Label32.TabIndex = 168
        Me.Label32.Text = "（"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check3_a
        '
        Me.Check3_a.Location = New System.Drawing.Point(280, 64)
        Me.Check3_a.Name = "Check3_a"
        Me.Check3_a.Size = New System.Drawing.Size(496, 19)
        Me.Check3_a.TabIndex = 167
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(776, 64)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(16, 19)
        Me.Label29.TabIndex = 166
        Me.Label29.Text = "）"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(272, 65)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(16, 19)
        Me.Label30.TabIndex = 165
        Me.Label30.Text = "（"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check2_a
        '
        Me.Check2_a.Location = New System.Drawing.Point(280, 64)
        Me.Check2_a.Name = "Check2_a"
        Me.Check2_a.Size = New System.Drawing.Size(496, 19)
        Me.Check2_a.TabIndex = 164
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(776, 64)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(16, 19)
        Me.Label27.TabIndex = 163
        Me.Label27.Text = "）"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(272, 64)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(16, 19)
        Me.Label28.TabIndex = 162
        Me.Label28.Text = "（"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check1_a
        '
        Me.Check1_a.Location = New System.Drawing.Point(280, 64)
        Me.Check1_a.Name = "Check1_a"
        Me.Check1_a.Size = New System.Drawing.Size(496, 19)
        Me.Check1_a.TabIndex = 161
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(776, 64)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(16, 19)
        Me.Label25.TabIndex = 160
        Me.Label25.Text = "）"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(272, 64)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(16, 19)
        Me.Label26.TabIndex = 159
        Me.Label26.Text = "（"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bikou
        '
        Me.Bikou.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bikou.Location = New System.Drawing.Point(216, 656)
        Me.Bikou.Multiline = True
        Me.Bikou.Name = "Bikou"
        Me.Bikou.Size = New System.Drawing.Size(576, 136)
        Me.Bikou.TabIndex = 158
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(8, 656)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(200, 19)
        Me.Label24.TabIndex = 157
        Me.Label24.Text = "備考"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Location = New System.Drawing.Point(8, 648)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(784, 1)
        Me.Label23.TabIndex = 156
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(256, 48)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(304, 19)
        Me.Label22.TabIndex = 155
        Me.Label22.Text = "ａ．鉄筋の露出が確認された場所"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pUmu5
        '
        Me.pUmu5.Controls.Add(Me.Check5_1)
        Me.pUmu5.Controls.Add(Me.Check5_2)
        Me.pUmu5.Location = New System.Drawing.Point(216, 8)
        Me.pUmu5.Name = "pUmu5"
        Me.pUmu5.Size = New System.Drawing.Size(576, 40)
        Me.pUmu5.TabIndex = 154
        '
        'pCheck5_1
        '
        Me.pCheck5_1.Location = New System.Drawing.Point(8, 8)
        Me.pCheck5_1.Name = "pCheck5_1"
        Me.pCheck5_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck5_1.TabIndex = 153
        Me.pCheck5_1.Text = "（５）鉄筋の露出"
        Me.pCheck5_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(256, 48)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(304, 19)
        Me.Label20.TabIndex = 152
        Me.Label20.Text = "ａ．さび汁を伴うひび割れ又は欠損が確認された場所"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pUmu4
        '
        Me.pUmu4.Controls.Add(Me.Check4_1)
        Me.pUmu4.Controls.Add(Me.Check4_2)
        Me.pUmu4.Location = New System.Drawing.Point(216, 8)
        Me.pUmu4.Name = "pUmu4"
        Me.pUmu4.Size = New System.Drawing.Size(576, 40)
        Me.pUmu4.TabIndex = 151
        '
        'pCheck4_2
        '
        Me.pCheck4_2.Location = New System.Drawing.Point(8, 24)
        Me.pCheck4_2.Name = "pCheck4_2"
        Me.pCheck4_2.Size = New System.Drawing.Size(200, 19)
        Me.pCheck4_2.TabIndex = 150
        Me.pCheck4_2.Text = "　　又は欠損（白華を含む）"
        Me.pCheck4_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck4_1
        '
        Me.pCheck4_1.Location = New System.Drawing.Point(8, 8)
        Me.pCheck4_1.Name = "pCheck4_1"
        Me.pCheck4_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck4_1.TabIndex = 149
        Me.pCheck4_1.Text = "（４）さび汁を伴うひび割れ"
        Me.pCheck4_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Check3_c1)
        Me.Panel7.Controls.Add(Me.Check3_c2)
        Me.Panel7.Location = New System.Drawing.Point(272, 144)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(520, 19)
        Me.Panel7.TabIndex = 148
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(256, 128)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(200, 19)
        Me.Label17.TabIndex = 147
        Me.Label17.Text = "ｃ．広範囲に及ぶ欠損の有無"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Check3_b1)
        Me.Panel6.Controls.Add(Me.Check3_b2)
        Me.Panel6.Location = New System.Drawing.Point(272, 104)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(520, 19)
        Me.Panel6.TabIndex = 146
        '
        'Check3_b1
        '
        Me.Check3_b1.Location = New System.Drawing.Point(0, 0)
        Me.Check3_b1.Name = "Check3_b1"
        Me.Check3_b1.Size = New System.Drawing.Size(104, 19)
        Me.Check3_b1.TabIndex = 3
        Me.Check3_b1.TabStop = True
        Me.Check3_b1.Text = "ア　　ない"
        Me.Check3_b1.UseVisualStyleBackColor = True
        '
        'Check3_b2
        '
        Me.Check3_b2.Location = New System.Drawing.Point(128, 0)
        Me.Check3_b2.Name = "Check3_b2"
        Me.Check3_b2.Size = New System.Drawing.Size(112, 19)
        Me.Check3_b2.TabIndex = 2
        Me.Check3_b2.TabStop = True
        Me.Check3_b2.Text = "イ　　ある"
        Me.Check3_b2.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(256, 88)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(200, 19)
        Me.Label16.TabIndex = 145
        Me.Label16.Text = "ｂ．広範囲に及ぶひび割れの有無"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(256, 48)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(200, 19)
        Me.Label15.TabIndex = 144
        Me.Label15.Text = "ａ．著しい劣化が確認された場所"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(504, 104)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 19)
        Me.Label10.TabIndex = 140
        Me.Label10.Text = "）㎜"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'pUmu3
        '
        Me.pUmu3.Controls.Add(Me.Check3_1)
        Me.pUmu3.Controls.Add(Me.Check3_2)
        Me.pUmu3.Location = New System.Drawing.Point(216, 8)
        Me.pUmu3.Name = "pUmu3"
        Me.pUmu3.Size = New System.Drawing.Size(576, 40)
        Me.pUmu3.TabIndex = 143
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
        'pCheck3_1
        '
        Me.pCheck3_1.Location = New System.Drawing.Point(8, 8)
        Me.pCheck3_1.Name = "pCheck3_1"
        Me.pCheck3_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck3_1.TabIndex = 142
        Me.pCheck3_1.Text = "（３）コンクリートの著しい劣化"
        Me.pCheck3_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(272, 104)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(16, 19)
        Me.Label11.TabIndex = 139
        Me.Label11.Text = "（"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(256, 88)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(200, 19)
        Me.Label12.TabIndex = 138
        Me.Label12.Text = "ｂ．最大欠損の深さ"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(256, 48)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(200, 19)
        Me.Label13.TabIndex = 137
        Me.Label13.Text = "ａ．欠損が確認された場所"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pUmu2
        '
        Me.pUmu2.Controls.Add(Me.Check2_1)
        Me.pUmu2.Controls.Add(Me.Check2_2)
        Me.pUmu2.Location = New System.Drawing.Point(216, 8)
        Me.pUmu2.Name = "pUmu2"
        Me.pUmu2.Size = New System.Drawing.Size(576, 40)
        Me.pUmu2.TabIndex = 136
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
        'Check2_b
        '
        Me.Check2_b.Location = New System.Drawing.Point(280, 104)
        Me.Check2_b.Name = "Check2_b"
        Me.Check2_b.Size = New System.Drawing.Size(224, 19)
        Me.Check2_b.TabIndex = 141
        '
        'pCheck2_1
        '
        Me.pCheck2_1.Location = New System.Drawing.Point(8, 8)
        Me.pCheck2_1.Name = "pCheck2_1"
        Me.pCheck2_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck2_1.TabIndex = 135
        Me.pCheck2_1.Text = "（２）深さ20㎜以上の欠損"
        Me.pCheck2_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck1_1
        '
        Me.pCheck1_1.Location = New System.Drawing.Point(8, 8)
        Me.pCheck1_1.Name = "pCheck1_1"
        Me.pCheck1_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck1_1.TabIndex = 128
        Me.pCheck1_1.Text = "（１）幅0.5㎜以上のひび割れ"
        Me.pCheck1_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'Check1_b
        '
        Me.Check1_b.Location = New System.Drawing.Point(280, 104)
        Me.Check1_b.Name = "Check1_b"
        Me.Check1_b.Size = New System.Drawing.Size(224, 19)
        Me.Check1_b.TabIndex = 134
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(504, 104)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 19)
        Me.Label8.TabIndex = 133
        Me.Label8.Text = "）㎜"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(272, 104)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 19)
        Me.Label7.TabIndex = 132
        Me.Label7.Text = "（"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(256, 88)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(200, 19)
        Me.Label6.TabIndex = 131
        Me.Label6.Text = "ｂ．最大のひび割れ幅"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(256, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(200, 19)
        Me.Label5.TabIndex = 130
        Me.Label5.Text = "ａ．ひび割れが確認された場所"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.pResult.TabIndex = 127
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
        'pUmu1
        '
        Me.pUmu1.Controls.Add(Me.Check1_1)
        Me.pUmu1.Controls.Add(Me.Check1_2)
        Me.pUmu1.Location = New System.Drawing.Point(216, 8)
        Me.pUmu1.Name = "pUmu1"
        Me.pUmu1.Size = New System.Drawing.Size(576, 40)
        Me.pUmu1.TabIndex = 129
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
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Location = New System.Drawing.Point(8, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(784, 1)
        Me.Label2.TabIndex = 126
        '
        'pSel5
        '
        Me.pSel5.Controls.Add(Me.Check6_a)
        Me.pSel5.Controls.Add(Me.Label33)
        Me.pSel5.Controls.Add(Me.Label34)
        Me.pSel5.Controls.Add(Me.Label22)
        Me.pSel5.Controls.Add(Me.pUmu5)
        Me.pSel5.Controls.Add(Me.pCheck5_1)
        Me.pSel5.Location = New System.Drawing.Point(0, 552)
        Me.pSel5.Name = "pSel5"
        Me.pSel5.Size = New System.Drawing.Size(800, 88)
        Me.pSel5.TabIndex = 175
        '
        'pSel4
        '
        Me.pSel4.Controls.Add(Me.Check4_a)
        Me.pSel4.Controls.Add(Me.Label31)
        Me.pSel4.Controls.Add(Me.Label32)
        Me.pSel4.Controls.Add(Me.Label20)
        Me.pSel4.Controls.Add(Me.pUmu4)
        Me.pSel4.Controls.Add(Me.pCheck4_2)
        Me.pSel4.Controls.Add(Me.pCheck4_1)
        Me.pSel4.Location = New System.Drawing.Point(0, 464)
        Me.pSel4.Name = "pSel4"
        Me.pSel4.Size = New System.Drawing.Size(800, 88)
        Me.pSel4.TabIndex = 176
        '
        'pSel3
        '
        Me.pSel3.Controls.Add(Me.Check3_a)
        Me.pSel3.Controls.Add(Me.Label29)
        Me.pSel3.Controls.Add(Me.Label30)
        Me.pSel3.Controls.Add(Me.Panel7)
        Me.pSel3.Controls.Add(Me.Label17)
        Me.pSel3.Controls.Add(Me.Panel6)
        Me.pSel3.Controls.Add(Me.Label16)
        Me.pSel3.Controls.Add(Me.Label15)
        Me.pSel3.Controls.Add(Me.pUmu3)
        Me.pSel3.Controls.Add(Me.pCheck3_1)
        Me.pSel3.Location = New System.Drawing.Point(0, 296)
        Me.pSel3.Name = "pSel3"
        Me.pSel3.Size = New System.Drawing.Size(800, 168)
        Me.pSel3.TabIndex = 177
        '
        'pSel2
        '
        Me.pSel2.Controls.Add(Me.Check2_b)
        Me.pSel2.Controls.Add(Me.Check2_a)
        Me.pSel2.Controls.Add(Me.Label27)
        Me.pSel2.Controls.Add(Me.Label28)
        Me.pSel2.Controls.Add(Me.Label10)
        Me.pSel2.Controls.Add(Me.Label11)
        Me.pSel2.Controls.Add(Me.Label12)
        Me.pSel2.Controls.Add(Me.Label13)
        Me.pSel2.Controls.Add(Me.pUmu2)
        Me.pSel2.Controls.Add(Me.pCheck2_1)
        Me.pSel2.Location = New System.Drawing.Point(0, 168)
        Me.pSel2.Name = "pSel2"
        Me.pSel2.Size = New System.Drawing.Size(800, 128)
        Me.pSel2.TabIndex = 178
        '
        'pSel1
        '
        Me.pSel1.Controls.Add(Me.Check1_a)
        Me.pSel1.Controls.Add(Me.Label25)
        Me.pSel1.Controls.Add(Me.Label26)
        Me.pSel1.Controls.Add(Me.pCheck1_1)
        Me.pSel1.Controls.Add(Me.Check1_b)
        Me.pSel1.Controls.Add(Me.Label8)
        Me.pSel1.Controls.Add(Me.Label7)
        Me.pSel1.Controls.Add(Me.Label6)
        Me.pSel1.Controls.Add(Me.Label5)
        Me.pSel1.Controls.Add(Me.pUmu1)
        Me.pSel1.Location = New System.Drawing.Point(0, 40)
        Me.pSel1.Name = "pSel1"
        Me.pSel1.Size = New System.Drawing.Size(800, 128)
        Me.pSel1.TabIndex = 179
        '
        'cldTypeA06
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(800, 800)
        Me.Controls.Add(Me.pSel1)
        Me.Controls.Add(Me.pSel2)
        Me.Controls.Add(Me.pSel3)
        Me.Controls.Add(Me.pSel4)
        Me.Controls.Add(Me.pSel5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Bikou)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.pResult)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "cldTypeA06"
        Me.pUmu5.ResumeLayout(False)
        Me.pUmu4.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.pUmu3.ResumeLayout(False)
        Me.pUmu2.ResumeLayout(False)
        Me.pResult.ResumeLayout(False)
        Me.pUmu1.ResumeLayout(False)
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Check6_a As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Check3_c1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check3_c2 As System.Windows.Forms.RadioButton
    Friend WithEvents Check4_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check4_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Check5_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check5_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Check4_a As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Check3_a As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Check2_a As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Check1_a As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Bikou As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents pUmu5 As System.Windows.Forms.Panel
    Friend WithEvents pCheck5_1 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents pUmu4 As System.Windows.Forms.Panel
    Friend WithEvents pCheck4_2 As System.Windows.Forms.Label
    Friend WithEvents pCheck4_1 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Check3_b1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check3_b2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Result1 As System.Windows.Forms.RadioButton
    Friend WithEvents pUmu3 As System.Windows.Forms.Panel
    Friend WithEvents Check3_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check3_2 As System.Windows.Forms.RadioButton
    Friend WithEvents pCheck3_1 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents pUmu2 As System.Windows.Forms.Panel
    Friend WithEvents Check2_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check2_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Result2 As System.Windows.Forms.RadioButton
    Friend WithEvents Check2_b As System.Windows.Forms.TextBox
    Friend WithEvents pCheck2_1 As System.Windows.Forms.Label
    Friend WithEvents pCheck1_1 As System.Windows.Forms.Label
    Friend WithEvents Result4 As System.Windows.Forms.RadioButton
    Friend WithEvents Check1_b As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pResult As System.Windows.Forms.Panel
    Friend WithEvents Result3 As System.Windows.Forms.RadioButton
    Friend WithEvents pUmu1 As System.Windows.Forms.Panel
    Friend WithEvents Check1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check1_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pSel5 As System.Windows.Forms.Panel
    Friend WithEvents pSel4 As System.Windows.Forms.Panel
    Friend WithEvents pSel3 As System.Windows.Forms.Panel
    Friend WithEvents pSel2 As System.Windows.Forms.Panel
    Friend WithEvents pSel1 As System.Windows.Forms.Panel

End Class
