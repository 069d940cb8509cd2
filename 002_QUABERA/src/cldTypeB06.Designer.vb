<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cldTypeB06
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
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Check1_b = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Check1_a_N = New System.Windows.Forms.CheckBox()
        Me.Check1_a_W = New System.Windows.Forms.CheckBox()
        Me.Check1_a_E = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Check1_1 = New System.Windows.Forms.RadioButton()
        Me.Check1_2 = New System.Windows.Forms.RadioButton()
        Me.Check1_a_S = New System.Windows.Forms.CheckBox()
        Me.pUmu1 = New System.Windows.Forms.Panel()
        Me.pCheck1_3 = New System.Windows.Forms.Label()
        Me.pCheck1_2 = New System.Windows.Forms.Label()
        Me.pCheck1_1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pSel1 = New System.Windows.Forms.Panel()
        Me.pResult.SuspendLayout()
        Me.pUmu1.SuspendLayout()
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
        Me.pResult.TabIndex = 225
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
        Me.Bikou.Location = New System.Drawing.Point(216, 184)
        Me.Bikou.Multiline = True
        Me.Bikou.Name = "Bikou"
        Me.Bikou.Size = New System.Drawing.Size(576, 176)
        Me.Bikou.TabIndex = 224
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(8, 184)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(200, 19)
        Me.Label24.TabIndex = 223
        Me.Label24.Text = "備考"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Location = New System.Drawing.Point(8, 176)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(784, 1)
        Me.Label23.TabIndex = 222
        '
        'Check1_b
        '
        Me.Check1_b.Location = New System.Drawing.Point(280, 104)
        Me.Check1_b.Name = "Check1_b"
        Me.Check1_b.Size = New System.Drawing.Size(224, 19)
        Me.Check1_b.TabIndex = 221
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(504, 104)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 19)
        Me.Label9.TabIndex = 220
        Me.Label9.Text = "）㎜"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(272, 104)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 19)
        Me.Label8.TabIndex = 219
        Me.Label8.Text = "（"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(256, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(200, 19)
        Me.Label7.TabIndex = 218
        Me.Label7.Text = "ｂ．最大のひび割れ幅"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check1_a_N
        '
        Me.Check1_a_N.Location = New System.Drawing.Point(464, 64)
        Me.Check1_a_N.Name = "Check1_a_N"
        Me.Check1_a_N.Size = New System.Drawing.Size(56, 19)
        Me.Check1_a_N.TabIndex = 217
        Me.Check1_a_N.Text = "北面"
        Me.Check1_a_N.UseVisualStyleBackColor = True
        '
        'Check1_a_W
        '
        Me.Check1_a_W.Location = New System.Drawing.Point(336, 64)
        Me.Check1_a_W.Name = "Check1_a_W"
        Me.Check1_a_W.Size = New System.Drawing.Size(56, 19)
        Me.Check1_a_W.TabIndex = 215
        Me.Check1_a_W.Text = "西面"
        Me.Check1_a_W.UseVisualStyleBackColor = True
        '
        'Check1_a_E
        '
        Me.Check1_a_E.Location = New System.Drawing.Point(272, 64)
        Me.Check1_a_E.Name = "Check1_a_E"
        Me.Check1_a_E.Size = New System.Drawing.Size(56, 19)
        Me.Check1_a_E.TabIndex = 214
        Me.Check1_a_E.Text = "東面"
        Me.Check1_a_E.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(256, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(536, 19)
        Me.Label6.TabIndex = 213
        Me.Label6.Text = "ａ．支持部材又は床の著しいぐらつき、ひび割れ又は劣化が確認された場所"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'Check1_a_S
        '
        Me.Check1_a_S.Location = New System.Drawing.Point(400, 64)
        Me.Check1_a_S.Name = "Check1_a_S"
        Me.Check1_a_S.Size = New System.Drawing.Size(56, 19)
        Me.Check1_a_S.TabIndex = 216
        Me.Check1_a_S.Text = "南面"
        Me.Check1_a_S.UseVisualStyleBackColor = True
        '
        'pUmu1
        '
        Me.pUmu1.Controls.Add(Me.Check1_1)
        Me.pUmu1.Controls.Add(Me.Check1_2)
        Me.pUmu1.Location = New System.Drawing.Point(216, 8)
        Me.pUmu1.Name = "pUmu1"
        Me.pUmu1.Size = New System.Drawing.Size(576, 40)
        Me.pUmu1.TabIndex = 212
        '
        'pCheck1_3
        '
        Me.pCheck1_3.Location = New System.Drawing.Point(8, 40)
        Me.pCheck1_3.Name = "pCheck1_3"
        Me.pCheck1_3.Size = New System.Drawing.Size(200, 19)
        Me.pCheck1_3.TabIndex = 211
        Me.pCheck1_3.Text = "　　 又は劣化"
        Me.pCheck1_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck1_2
        '
        Me.pCheck1_2.Location = New System.Drawing.Point(8, 24)
        Me.pCheck1_2.Name = "pCheck1_2"
        Me.pCheck1_2.Size = New System.Drawing.Size(200, 19)
        Me.pCheck1_2.TabIndex = 210
        Me.pCheck1_2.Text = "　　 ぐらつき、ひび割れ"
        Me.pCheck1_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck1_1
        '
        Me.pCheck1_1.Location = New System.Drawing.Point(8, 8)
        Me.pCheck1_1.Name = "pCheck1_1"
        Me.pCheck1_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck1_1.TabIndex = 209
        Me.pCheck1_1.Text = "（１）支持部材又は床の著しい"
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
        Me.Label2.TabIndex = 208
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 19)
        Me.Label1.TabIndex = 207
        Me.Label1.Text = "劣化事象等"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pSel1
        '
        Me.pSel1.Controls.Add(Me.Check1_a_N)
        Me.pSel1.Controls.Add(Me.Check1_a_W)
        Me.pSel1.Controls.Add(Me.Check1_a_E)
        Me.pSel1.Controls.Add(Me.Check1_a_S)
        Me.pSel1.Controls.Add(Me.Check1_b)
        Me.pSel1.Controls.Add(Me.Label9)
        Me.pSel1.Controls.Add(Me.Label8)
        Me.pSel1.Controls.Add(Me.Label7)
        Me.pSel1.Controls.Add(Me.Label6)
        Me.pSel1.Controls.Add(Me.pUmu1)
        Me.pSel1.Controls.Add(Me.pCheck1_3)
        Me.pSel1.Controls.Add(Me.pCheck1_2)
        Me.pSel1.Controls.Add(Me.pCheck1_1)
        Me.pSel1.Location = New System.Drawing.Point(0, 40)
        Me.pSel1.Name = "pSel1"
        Me.pSel1.Size = New System.Drawing.Size(800, 128)
        Me.pSel1.TabIndex = 226
        '
        'cldTypeB06
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(800, 371)
        Me.Controls.Add(Me.pSel1)
        Me.Controls.Add(Me.pResult)
        Me.Controls.Add(Me.Bikou)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "cldTypeB06"
        Me.pResult.ResumeLayout(False)
        Me.pUmu1.ResumeLayout(False)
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
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Check1_b As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Check1_a_N As System.Windows.Forms.CheckBox
    Friend WithEvents Check1_a_W As System.Windows.Forms.CheckBox
    Friend WithEvents Check1_a_E As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Check1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check1_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Check1_a_S As System.Windows.Forms.CheckBox
    Friend WithEvents pUmu1 As System.Windows.Forms.Panel
    Friend WithEvents pCheck1_3 As System.Windows.Forms.Label
    Friend WithEvents pCheck1_2 As System.Windows.Forms.Label
    Friend WithEvents pCheck1_1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pSel1 As System.Windows.Forms.Panel
End Class
