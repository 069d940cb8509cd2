Imports QUABERA.clsConst

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class cldTypeB07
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
        Me.Result4 = New System.Windows.Forms.RadioButton()
        Me.Result3 = New System.Windows.Forms.RadioButton()
        Me.Result1 = New System.Windows.Forms.RadioButton()
        Me.pResult = New System.Windows.Forms.Panel()
        Me.Result2 = New System.Windows.Forms.RadioButton()
        Me.Bikou = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Check2_1 = New System.Windows.Forms.RadioButton()
        Me.Check2_2 = New System.Windows.Forms.RadioButton()
        Me.Check2_b = New System.Windows.Forms.TextBox()
        Me.Check2_a = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.pCheck2_8 = New System.Windows.Forms.Label()
        Me.pCheck2_2 = New System.Windows.Forms.Label()
        Me.pCheck2_7 = New System.Windows.Forms.Label()
        Me.pCheck2_5 = New System.Windows.Forms.Label()
        Me.pCheck2_4 = New System.Windows.Forms.Label()
        Me.pCheck2_3 = New System.Windows.Forms.Label()
        Me.pCheck2_1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Check1_1 = New System.Windows.Forms.RadioButton()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.pUmu2 = New System.Windows.Forms.Panel()
        Me.pCheck2_6 = New System.Windows.Forms.Label()
        Me.Check1_b = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Check1_a = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pUmu1 = New System.Windows.Forms.Panel()
        Me.Check1_2 = New System.Windows.Forms.RadioButton()
        Me.pCheck1_3 = New System.Windows.Forms.Label()
        Me.pCheck1_2 = New System.Windows.Forms.Label()
        Me.pCheck1_1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pSel2 = New System.Windows.Forms.Panel()
        Me.pSel1 = New System.Windows.Forms.Panel()
        Me.pResult.SuspendLayout()
        Me.pUmu2.SuspendLayout()
        Me.pUmu1.SuspendLayout()
        Me.pSel2.SuspendLayout()
        Me.pSel1.SuspendLayout()
        Me.SuspendLayout()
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
        'Bikou
        '
        Me.Bikou.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bikou.Location = New System.Drawing.Point(216, 328)
        Me.Bikou.Multiline = True
        Me.Bikou.Name = "Bikou"
        Me.Bikou.Size = New System.Drawing.Size(576, 168)
        Me.Bikou.TabIndex = 241
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(8, 328)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(200, 19)
        Me.Label44.TabIndex = 240
        Me.Label44.Text = "備考"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label43.Location = New System.Drawing.Point(8, 320)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(784, 1)
        Me.Label43.TabIndex = 239
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(776, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(16, 19)
        Me.Label9.TabIndex = 238
        Me.Label9.Text = "）"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'Check2_b
        '
        Me.Check2_b.Location = New System.Drawing.Point(280, 104)
        Me.Check2_b.Name = "Check2_b"
        Me.Check2_b.Size = New System.Drawing.Size(80, 19)
        Me.Check2_b.TabIndex = 233
        '
        'Check2_a
        '
        Me.Check2_a.Location = New System.Drawing.Point(280, 64)
        Me.Check2_a.Name = "Check2_a"
        Me.Check2_a.Size = New System.Drawing.Size(496, 19)
        Me.Check2_a.TabIndex = 237
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(360, 104)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(120, 19)
        Me.Label25.TabIndex = 236
        Me.Label25.Text = "）　/　１,０００"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(272, 104)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(16, 19)
        Me.Label26.TabIndex = 235
        Me.Label26.Text = "（"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(256, 88)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(200, 19)
        Me.Label24.TabIndex = 234
        Me.Label24.Text = "ｂ．当該部分の傾斜"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(272, 64)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(16, 19)
        Me.Label23.TabIndex = 232
        Me.Label23.Text = "（"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck2_8
        '
        Me.pCheck2_8.Location = New System.Drawing.Point(8, 120)
        Me.pCheck2_8.Name = "pCheck2_8"
        Me.pCheck2_8.Size = New System.Drawing.Size(200, 19)
        Me.pCheck2_8.TabIndex = 229
        Me.pCheck2_8.Text = "　 　角度をいう。）"
        Me.pCheck2_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck2_2
        '
        Me.pCheck2_2.Location = New System.Drawing.Point(8, 24)
        Me.pCheck2_2.Name = "pCheck2_2"
        Me.pCheck2_2.Size = New System.Drawing.Size(200, 19)
        Me.pCheck2_2.TabIndex = 228
        Me.pCheck2_2.Text = "　　 ６/１,０００以上の傾斜"
        Me.pCheck2_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck2_7
        '
        Me.pCheck2_7.Location = New System.Drawing.Point(8, 104)
        Me.pCheck2_7.Name = "pCheck2_7"
        Me.pCheck2_7.Size = New System.Drawing.Size(200, 19)
        Me.pCheck2_7.TabIndex = 227
        Me.pCheck2_7.Text = "　 　に限る。）の鉛直線に対する"
        Me.pCheck2_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck2_5
        '
        Me.pCheck2_5.Location = New System.Drawing.Point(8, 72)
        Me.pCheck2_5.Name = "pCheck2_5"
        Me.pCheck2_5.Size = New System.Drawing.Size(200, 19)
        Me.pCheck2_5.TabIndex = 225
        Me.pCheck2_5.Text = "　 　鉛直面との交差する線 "
        Me.pCheck2_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck2_4
        '
        Me.pCheck2_4.Location = New System.Drawing.Point(8, 56)
        Me.pCheck2_4.Name = "pCheck2_4"
        Me.pCheck2_4.Size = New System.Drawing.Size(200, 19)
        Me.pCheck2_4.TabIndex = 224
        Me.pCheck2_4.Text = "　 　壁の表面と、その面と垂直な"
        Me.pCheck2_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck2_3
        '
        Me.pCheck2_3.Location = New System.Drawing.Point(8, 40)
        Me.pCheck2_3.Name = "pCheck2_3"
        Me.pCheck2_3.Size = New System.Drawing.Size(200, 19)
        Me.pCheck2_3.TabIndex = 223
        Me.pCheck2_3.Text = "　　（凹凸の少ない仕上げによる"
        Me.pCheck2_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck2_1
        '
        Me.pCheck2_1.Location = New System.Drawing.Point(8, 8)
        Me.pCheck2_1.Name = "pCheck2_1"
        Me.pCheck2_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck2_1.TabIndex = 222
        Me.pCheck2_1.Text = "（２）壁における"
        Me.pCheck2_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(776, 64)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 19)
        Me.Label8.TabIndex = 221
        Me.Label8.Text = "）"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(256, 48)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(304, 19)
        Me.Label22.TabIndex = 231
        Me.Label22.Text = "ａ．柱の最も傾きが有る場所"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pUmu2
        '
        Me.pUmu2.Controls.Add(Me.Check2_1)
        Me.pUmu2.Controls.Add(Me.Check2_2)
        Me.pUmu2.Location = New System.Drawing.Point(216, 8)
        Me.pUmu2.Name = "pUmu2"
        Me.pUmu2.Size = New System.Drawing.Size(576, 40)
        Me.pUmu2.TabIndex = 230
        '
        'pCheck2_6
        '
        Me.pCheck2_6.Location = New System.Drawing.Point(8, 88)
        Me.pCheck2_6.Name = "pCheck2_6"
        Me.pCheck2_6.Size = New System.Drawing.Size(200, 19)
        Me.pCheck2_6.TabIndex = 226
        Me.pCheck2_6.Text = "　 　（２ｍ程度以上の長さのもの"
        Me.pCheck2_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check1_b
        '
        Me.Check1_b.Location = New System.Drawing.Point(280, 104)
        Me.Check1_b.Name = "Check1_b"
        Me.Check1_b.Size = New System.Drawing.Size(224, 19)
        Me.Check1_b.TabIndex = 220
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(504, 104)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 19)
        Me.Label10.TabIndex = 219
        Me.Label10.Text = "）㎜"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(272, 104)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(16, 19)
        Me.Label11.TabIndex = 218
        Me.Label11.Text = "（"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(256, 88)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(536, 19)
        Me.Label12.TabIndex = 217
        Me.Label12.Text = "ｂ．最大のひび割れ幅又は最大欠損の深さ"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check1_a
        '
        Me.Check1_a.Location = New System.Drawing.Point(280, 64)
        Me.Check1_a.Name = "Check1_a"
        Me.Check1_a.Size = New System.Drawing.Size(496, 19)
        Me.Check1_a.TabIndex = 216
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(272, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 19)
        Me.Label7.TabIndex = 215
        Me.Label7.Text = "（"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(256, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(536, 19)
        Me.Label6.TabIndex = 214
        Me.Label6.Text = "ａ．ひび割れ等が確認された場所"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pUmu1
        '
        Me.pUmu1.Controls.Add(Me.Check1_1)
        Me.pUmu1.Controls.Add(Me.Check1_2)
        Me.pUmu1.Location = New System.Drawing.Point(216, 8)
        Me.pUmu1.Name = "pUmu1"
        Me.pUmu1.Size = New System.Drawing.Size(576, 40)
        Me.pUmu1.TabIndex = 213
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
        'pCheck1_3
        '
        Me.pCheck1_3.Location = New System.Drawing.Point(8, 40)
        Me.pCheck1_3.Name = "pCheck1_3"
        Me.pCheck1_3.Size = New System.Drawing.Size(200, 19)
        Me.pCheck1_3.TabIndex = 212
        Me.pCheck1_3.Text = "　　 はらみ又は剥落 "
        Me.pCheck1_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.pCheck1_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck1_1.TabIndex = 210
        Me.pCheck1_1.Text = "（１）内壁下地材まで到達する"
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
        Me.Label2.TabIndex = 209
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 19)
        Me.Label1.TabIndex = 208
        Me.Label1.Text = "劣化事象等"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pSel2
        '
        Me.pSel2.Controls.Add(Me.Label9)
        Me.pSel2.Controls.Add(Me.Check2_b)
        Me.pSel2.Controls.Add(Me.Check2_a)
        Me.pSel2.Controls.Add(Me.Label25)
        Me.pSel2.Controls.Add(Me.Label26)
        Me.pSel2.Controls.Add(Me.Label24)
        Me.pSel2.Controls.Add(Me.Label23)
        Me.pSel2.Controls.Add(Me.pCheck2_8)
        Me.pSel2.Controls.Add(Me.pCheck2_2)
        Me.pSel2.Controls.Add(Me.pCheck2_7)
        Me.pSel2.Controls.Add(Me.pCheck2_5)
        Me.pSel2.Controls.Add(Me.pCheck2_4)
        Me.pSel2.Controls.Add(Me.pCheck2_3)
        Me.pSel2.Controls.Add(Me.pCheck2_1)
        Me.pSel2.Controls.Add(Me.Label22)
        Me.pSel2.Controls.Add(Me.pUmu2)
        Me.pSel2.Controls.Add(Me.pCheck2_6)
        Me.pSel2.Location = New System.Drawing.Point(0, 168)
        Me.pSel2.Name = "pSel2"
        Me.pSel2.Size = New System.Drawing.Size(800, 144)
        Me.pSel2.TabIndex = 243
        '
        'pSel1
        '
        Me.pSel1.Controls.Add(Me.Label8)
        Me.pSel1.Controls.Add(Me.Check1_b)
        Me.pSel1.Controls.Add(Me.Label10)
        Me.pSel1.Controls.Add(Me.Label11)
        Me.pSel1.Controls.Add(Me.Label12)
        Me.pSel1.Controls.Add(Me.Check1_a)
        Me.pSel1.Controls.Add(Me.Label7)
        Me.pSel1.Controls.Add(Me.Label6)
        Me.pSel1.Controls.Add(Me.pUmu1)
        Me.pSel1.Controls.Add(Me.pCheck1_3)
        Me.pSel1.Controls.Add(Me.pCheck1_2)
        Me.pSel1.Controls.Add(Me.pCheck1_1)
        Me.pSel1.Location = New System.Drawing.Point(0, 40)
        Me.pSel1.Name = "pSel1"
        Me.pSel1.Size = New System.Drawing.Size(800, 128)
        Me.pSel1.TabIndex = 244
        '
        'cldTypeB07
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(800, 506)
        Me.Controls.Add(Me.pSel1)
        Me.Controls.Add(Me.pSel2)
        Me.Controls.Add(Me.pResult)
        Me.Controls.Add(Me.Bikou)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "cldTypeB07"
        Me.pResult.ResumeLayout(False)
        Me.pUmu2.ResumeLayout(False)
        Me.pUmu1.ResumeLayout(False)
        Me.pSel2.ResumeLayout(False)
        Me.pSel2.PerformLayout()
        Me.pSel1.ResumeLayout(False)
        Me.pSel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Result4 As System.Windows.Forms.RadioButton
    Friend WithEvents Result3 As System.Windows.Forms.RadioButton
    Friend WithEvents Result1 As System.Windows.Forms.RadioButton
    Friend WithEvents pResult As System.Windows.Forms.Panel
    Friend WithEvents Result2 As System.Windows.Forms.RadioButton
    Friend WithEvents Bikou As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Check2_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check2_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Check2_b As System.Windows.Forms.TextBox
    Friend WithEvents Check2_a As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents pCheck2_8 As System.Windows.Forms.Label
    Friend WithEvents pCheck2_2 As System.Windows.Forms.Label
    Friend WithEvents pCheck2_7 As System.Windows.Forms.Label
    Friend WithEvents pCheck2_5 As System.Windows.Forms.Label
    Friend WithEvents pCheck2_4 As System.Windows.Forms.Label
    Friend WithEvents pCheck2_3 As System.Windows.Forms.Label
    Friend WithEvents pCheck2_1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Check1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents pUmu2 As System.Windows.Forms.Panel
    Friend WithEvents pCheck2_6 As System.Windows.Forms.Label
    Friend WithEvents Check1_b As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Check1_a As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents pUmu1 As System.Windows.Forms.Panel
    Friend WithEvents Check1_2 As System.Windows.Forms.RadioButton
    Friend WithEvents pCheck1_3 As System.Windows.Forms.Label
    Friend WithEvents pCheck1_2 As System.Windows.Forms.Label
    Friend WithEvents pCheck1_1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pSel2 As System.Windows.Forms.Panel
    Friend WithEvents pSel1 As System.Windows.Forms.Panel
End Class
