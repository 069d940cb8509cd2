<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cldTypeA02
    Inherits QUABERA.cldBase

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
        Me.pCheck1_4 = New System.Windows.Forms.Label()
        Me.Check2_1 = New System.Windows.Forms.RadioButton()
        Me.Check2_2 = New System.Windows.Forms.RadioButton()
        Me.Result4 = New System.Windows.Forms.RadioButton()
        Me.pCheck1_3 = New System.Windows.Forms.Label()
        Me.pResult = New System.Windows.Forms.Panel()
        Me.Result3 = New System.Windows.Forms.RadioButton()
        Me.Result2 = New System.Windows.Forms.RadioButton()
        Me.Result1 = New System.Windows.Forms.RadioButton()
        Me.Bikou = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Check2_b = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Check2_a = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.pUmu2 = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.pCheck2_6 = New System.Windows.Forms.Label()
        Me.pCheck2_5 = New System.Windows.Forms.Label()
        Me.pCheck2_4 = New System.Windows.Forms.Label()
        Me.pCheck2_3 = New System.Windows.Forms.Label()
        Me.pCheck2_2 = New System.Windows.Forms.Label()
        Me.pCheck2_1 = New System.Windows.Forms.Label()
        Me.pUmu1 = New System.Windows.Forms.Panel()
        Me.Check1_1 = New System.Windows.Forms.RadioButton()
        Me.Check1_2 = New System.Windows.Forms.RadioButton()
        Me.Check1_a2 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Check1_a1 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pCheck1_2 = New System.Windows.Forms.Label()
        Me.pCheck1_1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pSel1 = New System.Windows.Forms.Panel()
        Me.pSel2 = New System.Windows.Forms.Panel()
        Me.pResult.SuspendLayout()
        Me.pUmu2.SuspendLayout()
        Me.pUmu1.SuspendLayout()
        Me.pSel1.SuspendLayout()
        Me.pSel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'pCheck1_4
        '
        Me.pCheck1_4.Location = New System.Drawing.Point(8, 54)
        Me.pCheck1_4.Name = "pCheck1_4"
        Me.pCheck1_4.Size = New System.Drawing.Size(200, 19)
        Me.pCheck1_4.TabIndex = 181
        Me.pCheck1_4.Text = "　　露出を含む）"
        Me.pCheck1_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'pCheck1_3
        '
        Me.pCheck1_3.Location = New System.Drawing.Point(8, 38)
        Me.pCheck1_3.Name = "pCheck1_3"
        Me.pCheck1_3.Size = New System.Drawing.Size(200, 19)
        Me.pCheck1_3.TabIndex = 180
        Me.pCheck1_3.Text = "　　（さび汁、白華又は鉄筋の"
        Me.pCheck1_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.pResult.TabIndex = 179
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
        Me.Bikou.Location = New System.Drawing.Point(216, 296)
        Me.Bikou.Multiline = True
        Me.Bikou.Name = "Bikou"
        Me.Bikou.Size = New System.Drawing.Size(576, 184)
        Me.Bikou.TabIndex = 178
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(8, 296)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(200, 19)
        Me.Label27.TabIndex = 177
        Me.Label27.Text = "備考"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label28.Location = New System.Drawing.Point(8, 288)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(784, 1)
        Me.Label28.TabIndex = 176
        '
        'Check2_b
        '
        Me.Check2_b.Location = New System.Drawing.Point(280, 102)
        Me.Check2_b.Name = "Check2_b"
        Me.Check2_b.Size = New System.Drawing.Size(80, 19)
        Me.Check2_b.TabIndex = 175
        Me.Check2_b.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(360, 102)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(120, 19)
        Me.Label25.TabIndex = 174
        Me.Label25.Text = "）　/　１,０００"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(256, 86)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(200, 19)
        Me.Label24.TabIndex = 172
        Me.Label24.Text = "ｂ．当該部分の傾斜"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check2_a
        '
        Me.Check2_a.Location = New System.Drawing.Point(280, 62)
        Me.Check2_a.Name = "Check2_a"
        Me.Check2_a.Size = New System.Drawing.Size(496, 19)
        Me.Check2_a.TabIndex = 171
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(776, 62)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(16, 19)
        Me.Label22.TabIndex = 170
        Me.Label22.Text = "）"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(272, 62)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(16, 19)
        Me.Label23.TabIndex = 169
        Me.Label23.Text = "（"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pUmu2
        '
        Me.pUmu2.Controls.Add(Me.Check2_1)
        Me.pUmu2.Controls.Add(Me.Check2_2)
        Me.pUmu2.Location = New System.Drawing.Point(216, 6)
        Me.pUmu2.Name = "pUmu2"
        Me.pUmu2.Size = New System.Drawing.Size(576, 40)
        Me.pUmu2.TabIndex = 168
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(272, 102)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(16, 19)
        Me.Label26.TabIndex = 173
        Me.Label26.Text = "（"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(256, 46)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(304, 19)
        Me.Label21.TabIndex = 167
        Me.Label21.Text = "ａ．最も傾きが有る場所"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck2_6
        '
        Me.pCheck2_6.Location = New System.Drawing.Point(8, 86)
        Me.pCheck2_6.Name = "pCheck2_6"
        Me.pCheck2_6.Size = New System.Drawing.Size(200, 19)
        Me.pCheck2_6.TabIndex = 166
        Me.pCheck2_6.Text = "　 　対する角度をいう。）"
        Me.pCheck2_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck2_5
        '
        Me.pCheck2_5.Location = New System.Drawing.Point(8, 70)
        Me.pCheck2_5.Name = "pCheck2_5"
        Me.pCheck2_5.Size = New System.Drawing.Size(200, 19)
        Me.pCheck2_5.TabIndex = 165
        Me.pCheck2_5.Text = "　 　の間を結ぶ直線の水平面に"
        Me.pCheck2_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck2_4
        '
        Me.pCheck2_4.Location = New System.Drawing.Point(8, 54)
        Me.pCheck2_4.Name = "pCheck2_4"
        Me.pCheck2_4.Size = New System.Drawing.Size(200, 19)
        Me.pCheck2_4.TabIndex = 164
        Me.pCheck2_4.Text = "　 　程度離れているものに限る）"
        Me.pCheck2_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck2_3
        '
        Me.pCheck2_3.Location = New System.Drawing.Point(8, 38)
        Me.pCheck2_3.Name = "pCheck2_3"
        Me.pCheck2_3.Size = New System.Drawing.Size(200, 19)
        Me.pCheck2_3.TabIndex = 163
        Me.pCheck2_3.Text = "　 　床の表面における２点（３ｍ"
        Me.pCheck2_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck2_2
        '
        Me.pCheck2_2.Location = New System.Drawing.Point(8, 22)
        Me.pCheck2_2.Name = "pCheck2_2"
        Me.pCheck2_2.Size = New System.Drawing.Size(200, 19)
        Me.pCheck2_2.TabIndex = 162
        Me.pCheck2_2.Text = "　　（凹凸の少ない仕上げによる"
        Me.pCheck2_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck2_1
        '
        Me.pCheck2_1.Location = New System.Drawing.Point(8, 6)
        Me.pCheck2_1.Name = "pCheck2_1"
        Me.pCheck2_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck2_1.TabIndex = 161
        Me.pCheck2_1.Text = "（２）６/１,０００以上の傾斜"
        Me.pCheck2_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pUmu1
        '
        Me.pUmu1.Controls.Add(Me.Check1_1)
        Me.pUmu1.Controls.Add(Me.Check1_2)
        Me.pUmu1.Location = New System.Drawing.Point(216, 6)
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
        'Check1_a2
        '
        Me.Check1_a2.Location = New System.Drawing.Point(280, 86)
        Me.Check1_a2.Name = "Check1_a2"
        Me.Check1_a2.Size = New System.Drawing.Size(496, 19)
        Me.Check1_a2.TabIndex = 159
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(776, 86)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(16, 19)
        Me.Label10.TabIndex = 158
        Me.Label10.Text = "）"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(272, 86)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(16, 19)
        Me.Label11.TabIndex = 157
        Me.Label11.Text = "（"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check1_a1
        '
        Me.Check1_a1.Location = New System.Drawing.Point(280, 62)
        Me.Check1_a1.Name = "Check1_a1"
        Me.Check1_a1.Size = New System.Drawing.Size(496, 19)
        Me.Check1_a1.TabIndex = 156
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(776, 62)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 19)
        Me.Label8.TabIndex = 155
        Me.Label8.Text = "）"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(272, 62)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 19)
        Me.Label7.TabIndex = 154
        Me.Label7.Text = "（"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(256, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(304, 19)
        Me.Label5.TabIndex = 153
        Me.Label5.Text = "ａ．著しいひび割れ、劣化又は欠損が確認された場所"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck1_2
        '
        Me.pCheck1_2.Location = New System.Drawing.Point(8, 22)
        Me.pCheck1_2.Name = "pCheck1_2"
        Me.pCheck1_2.Size = New System.Drawing.Size(200, 19)
        Me.pCheck1_2.TabIndex = 152
        Me.pCheck1_2.Text = "　　又は欠損"
        Me.pCheck1_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck1_1
        '
        Me.pCheck1_1.Location = New System.Drawing.Point(8, 6)
        Me.pCheck1_1.Name = "pCheck1_1"
        Me.pCheck1_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck1_1.TabIndex = 151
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
        Me.Label2.TabIndex = 150
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 19)
        Me.Label1.TabIndex = 149
        Me.Label1.Text = "劣化事象等"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pSel1
        '
        Me.pSel1.Controls.Add(Me.pCheck1_4)
        Me.pSel1.Controls.Add(Me.pCheck1_3)
        Me.pSel1.Controls.Add(Me.pUmu1)
        Me.pSel1.Controls.Add(Me.Check1_a2)
        Me.pSel1.Controls.Add(Me.Label10)
        Me.pSel1.Controls.Add(Me.Label11)
        Me.pSel1.Controls.Add(Me.Check1_a1)
        Me.pSel1.Controls.Add(Me.Label8)
        Me.pSel1.Controls.Add(Me.Label7)
        Me.pSel1.Controls.Add(Me.Label5)
        Me.pSel1.Controls.Add(Me.pCheck1_2)
        Me.pSel1.Controls.Add(Me.pCheck1_1)
        Me.pSel1.Location = New System.Drawing.Point(0, 40)
        Me.pSel1.Name = "pSel1"
        Me.pSel1.Size = New System.Drawing.Size(800, 112)
        Me.pSel1.TabIndex = 182
        '
        'pSel2
        '
        Me.pSel2.Controls.Add(Me.Check2_b)
        Me.pSel2.Controls.Add(Me.Label25)
        Me.pSel2.Controls.Add(Me.Label24)
        Me.pSel2.Controls.Add(Me.Check2_a)
        Me.pSel2.Controls.Add(Me.Label22)
        Me.pSel2.Controls.Add(Me.Label23)
        Me.pSel2.Controls.Add(Me.pUmu2)
        Me.pSel2.Controls.Add(Me.Label26)
        Me.pSel2.Controls.Add(Me.Label21)
        Me.pSel2.Controls.Add(Me.pCheck2_6)
        Me.pSel2.Controls.Add(Me.pCheck2_5)
        Me.pSel2.Controls.Add(Me.pCheck2_4)
        Me.pSel2.Controls.Add(Me.pCheck2_3)
        Me.pSel2.Controls.Add(Me.pCheck2_2)
        Me.pSel2.Controls.Add(Me.pCheck2_1)
        Me.pSel2.Location = New System.Drawing.Point(0, 152)
        Me.pSel2.Name = "pSel2"
        Me.pSel2.Size = New System.Drawing.Size(800, 128)
        Me.pSel2.TabIndex = 183
        '
        'cldTypeA02
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.pSel2)
        Me.Controls.Add(Me.pSel1)
        Me.Controls.Add(Me.pResult)
        Me.Controls.Add(Me.Bikou)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "cldTypeA02"
        Me.pResult.ResumeLayout(False)
        Me.pUmu2.ResumeLayout(False)
        Me.pUmu1.ResumeLayout(False)
        Me.pSel1.ResumeLayout(False)
        Me.pSel1.PerformLayout()
        Me.pSel2.ResumeLayout(False)
        Me.pSel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pCheck1_4 As Label
    Friend WithEvents Check2_1 As RadioButton
    Friend WithEvents Check2_2 As RadioButton
    Friend WithEvents Result4 As RadioButton
    Friend WithEvents pCheck1_3 As Label
    Friend WithEvents pResult As Panel
    Friend WithEvents Result3 As RadioButton
    Friend WithEvents Result2 As RadioButton
    Friend WithEvents Result1 As RadioButton
    Friend WithEvents Bikou As TextBox
    Friend WithEvents Label27 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Check2_b As TextBox
    Friend WithEvents Label25 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Check2_a As TextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents pUmu2 As Panel
    Friend WithEvents Label26 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents pCheck2_6 As Label
    Friend WithEvents pCheck2_5 As Label
    Friend WithEvents pCheck2_4 As Label
    Friend WithEvents pCheck2_3 As Label
    Friend WithEvents pCheck2_2 As Label
    Friend WithEvents pCheck2_1 As Label
    Friend WithEvents pUmu1 As Panel
    Friend WithEvents Check1_1 As RadioButton
    Friend WithEvents Check1_2 As RadioButton
    Friend WithEvents Check1_a2 As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Check1_a1 As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents pCheck1_2 As Label
    Friend WithEvents pCheck1_1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents pSel1 As Panel
    Friend WithEvents pSel2 As Panel

End Class
