<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cldTypeB14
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
        Me.Result4 = New System.Windows.Forms.RadioButton
        Me.Result3 = New System.Windows.Forms.RadioButton
        Me.Result1 = New System.Windows.Forms.RadioButton
        Me.pResult = New System.Windows.Forms.Panel
        Me.Result2 = New System.Windows.Forms.RadioButton
        Me.Bikou = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Check2_1 = New System.Windows.Forms.RadioButton
        Me.Check2_2 = New System.Windows.Forms.RadioButton
        Me.Check2_a_N = New System.Windows.Forms.CheckBox
        Me.Check2_a_S = New System.Windows.Forms.CheckBox
        Me.Check2_a_W = New System.Windows.Forms.CheckBox
        Me.pCheck1_2 = New System.Windows.Forms.Label
        Me.Check1_2 = New System.Windows.Forms.RadioButton
        Me.Check2_a_E = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.pUmu2 = New System.Windows.Forms.Panel
        Me.Check1_1 = New System.Windows.Forms.RadioButton
        Me.pCheck2_1 = New System.Windows.Forms.Label
        Me.Check1_a_N = New System.Windows.Forms.CheckBox
        Me.Check1_a_S = New System.Windows.Forms.CheckBox
        Me.Check1_a_W = New System.Windows.Forms.CheckBox
        Me.Check1_a_E = New System.Windows.Forms.CheckBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.pUmu1 = New System.Windows.Forms.Panel
        Me.pCheck1_1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.pSel2 = New System.Windows.Forms.Panel
        Me.pSel1 = New System.Windows.Forms.Panel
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
        Me.pResult.TabIndex = 252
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
        Me.Bikou.Location = New System.Drawing.Point(216, 232)
        Me.Bikou.Multiline = True
        Me.Bikou.Name = "Bikou"
        Me.Bikou.Size = New System.Drawing.Size(576, 168)
        Me.Bikou.TabIndex = 251
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(8, 232)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(200, 19)
        Me.Label44.TabIndex = 250
        Me.Label44.Text = "備考"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label43.Location = New System.Drawing.Point(8, 224)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(784, 1)
        Me.Label43.TabIndex = 249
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
        'Check2_a_N
        '
        Me.Check2_a_N.Location = New System.Drawing.Point(464, 64)
        Me.Check2_a_N.Name = "Check2_a_N"
        Me.Check2_a_N.Size = New System.Drawing.Size(56, 19)
        Me.Check2_a_N.TabIndex = 248
        Me.Check2_a_N.Text = "北面"
        Me.Check2_a_N.UseVisualStyleBackColor = True
        '
        'Check2_a_S
        '
        Me.Check2_a_S.Location = New System.Drawing.Point(400, 64)
        Me.Check2_a_S.Name = "Check2_a_S"
        Me.Check2_a_S.Size = New System.Drawing.Size(56, 19)
        Me.Check2_a_S.TabIndex = 247
        Me.Check2_a_S.Text = "南面"
        Me.Check2_a_S.UseVisualStyleBackColor = True
        '
        'Check2_a_W
        '
        Me.Check2_a_W.Location = New System.Drawing.Point(336, 64)
        Me.Check2_a_W.Name = "Check2_a_W"
        Me.Check2_a_W.Size = New System.Drawing.Size(56, 19)
        Me.Check2_a_W.TabIndex = 246
        Me.Check2_a_W.Text = "西面"
        Me.Check2_a_W.UseVisualStyleBackColor = True
        '
        'pCheck1_2
        '
        Me.pCheck1_2.Location = New System.Drawing.Point(8, 24)
        Me.pCheck1_2.Name = "pCheck1_2"
        Me.pCheck1_2.Size = New System.Drawing.Size(200, 19)
        Me.pCheck1_2.TabIndex = 235
        Me.pCheck1_2.Text = "　　 材の破断又は欠損"
        Me.pCheck1_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'Check2_a_E
        '
        Me.Check2_a_E.Location = New System.Drawing.Point(272, 64)
        Me.Check2_a_E.Name = "Check2_a_E"
        Me.Check2_a_E.Size = New System.Drawing.Size(56, 19)
        Me.Check2_a_E.TabIndex = 245
        Me.Check2_a_E.Text = "東面"
        Me.Check2_a_E.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(256, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(536, 19)
        Me.Label7.TabIndex = 244
        Me.Label7.Text = "ａ．軒裏天井の雨漏りの跡が確認された場所"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pUmu2
        '
        Me.pUmu2.Controls.Add(Me.Check2_1)
        Me.pUmu2.Controls.Add(Me.Check2_2)
        Me.pUmu2.Location = New System.Drawing.Point(216, 8)
        Me.pUmu2.Name = "pUmu2"
        Me.pUmu2.Size = New System.Drawing.Size(576, 40)
        Me.pUmu2.TabIndex = 243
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
        'pCheck2_1
        '
        Me.pCheck2_1.Location = New System.Drawing.Point(8, 8)
        Me.pCheck2_1.Name = "pCheck2_1"
        Me.pCheck2_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck2_1.TabIndex = 242
        Me.pCheck2_1.Text = "（２）軒裏天井の雨漏りの跡 "
        Me.pCheck2_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check1_a_N
        '
        Me.Check1_a_N.Location = New System.Drawing.Point(464, 64)
        Me.Check1_a_N.Name = "Check1_a_N"
        Me.Check1_a_N.Size = New System.Drawing.Size(56, 19)
        Me.Check1_a_N.TabIndex = 241
        Me.Check1_a_N.Text = "北面"
        Me.Check1_a_N.UseVisualStyleBackColor = True
        '
        'Check1_a_S
        '
        Me.Check1_a_S.Location = New System.Drawing.Point(400, 64)
        Me.Check1_a_S.Name = "Check1_a_S"
        Me.Check1_a_S.Size = New System.Drawing.Size(56, 19)
        Me.Check1_a_S.TabIndex = 240
        Me.Check1_a_S.Text = "南面"
        Me.Check1_a_S.UseVisualStyleBackColor = True
        '
        'Check1_a_W
        '
        Me.Check1_a_W.Location = New System.Drawing.Point(336, 64)
        Me.Check1_a_W.Name = "Check1_a_W"
        Me.Check1_a_W.Size = New System.Drawing.Size(56, 19)
        Me.Check1_a_W.TabIndex = 239
        Me.Check1_a_W.Text = "西面"
        Me.Check1_a_W.UseVisualStyleBackColor = True
        '
        'Check1_a_E
        '
        Me.Check1_a_E.Location = New System.Drawing.Point(272, 64)
        Me.Check1_a_E.Name = "Check1_a_E"
        Me.Check1_a_E.Size = New System.Drawing.Size(56, 19)
        Me.Check1_a_E.TabIndex = 238
        Me.Check1_a_E.Text = "東面"
        Me.Check1_a_E.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(256, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(536, 19)
        Me.Label6.TabIndex = 237
        Me.Label6.Text = "ａ．軒裏天井等のシーリング材の破断又は欠損が確認された場所"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pUmu1
        '
        Me.pUmu1.Controls.Add(Me.Check1_1)
        Me.pUmu1.Controls.Add(Me.Check1_2)
        Me.pUmu1.Location = New System.Drawing.Point(216, 8)
        Me.pUmu1.Name = "pUmu1"
        Me.pUmu1.Size = New System.Drawing.Size(576, 40)
        Me.pUmu1.TabIndex = 236
        '
        'pCheck1_1
        '
        Me.pCheck1_1.Location = New System.Drawing.Point(8, 8)
        Me.pCheck1_1.Name = "pCheck1_1"
        Me.pCheck1_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck1_1.TabIndex = 234
        Me.pCheck1_1.Text = "（１）軒裏天井等のシーリング"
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
        Me.Label2.TabIndex = 233
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 19)
        Me.Label1.TabIndex = 232
        Me.Label1.Text = "劣化事象等"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pSel2
        '
        Me.pSel2.Controls.Add(Me.Check2_a_N)
        Me.pSel2.Controls.Add(Me.Check2_a_S)
        Me.pSel2.Controls.Add(Me.Check2_a_W)
        Me.pSel2.Controls.Add(Me.Check2_a_E)
        Me.pSel2.Controls.Add(Me.Label7)
        Me.pSel2.Controls.Add(Me.pUmu2)
        Me.pSel2.Controls.Add(Me.pCheck2_1)
        Me.pSel2.Location = New System.Drawing.Point(0, 128)
        Me.pSel2.Name = "pSel2"
        Me.pSel2.Size = New System.Drawing.Size(800, 88)
        Me.pSel2.TabIndex = 253
        '
        'pSel1
        '
        Me.pSel1.Controls.Add(Me.pCheck1_2)
        Me.pSel1.Controls.Add(Me.Check1_a_N)
        Me.pSel1.Controls.Add(Me.Check1_a_S)
        Me.pSel1.Controls.Add(Me.Check1_a_W)
        Me.pSel1.Controls.Add(Me.Check1_a_E)
        Me.pSel1.Controls.Add(Me.Label6)
        Me.pSel1.Controls.Add(Me.pUmu1)
        Me.pSel1.Controls.Add(Me.pCheck1_1)
        Me.pSel1.Location = New System.Drawing.Point(0, 40)
        Me.pSel1.Name = "pSel1"
        Me.pSel1.Size = New System.Drawing.Size(800, 88)
        Me.pSel1.TabIndex = 254
        '
        'cldTypeB14
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(800, 411)
        Me.Controls.Add(Me.pSel1)
        Me.Controls.Add(Me.pSel2)
        Me.Controls.Add(Me.pResult)
        Me.Controls.Add(Me.Bikou)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "cldTypeB14"
        Me.pResult.ResumeLayout(False)
        Me.pUmu2.ResumeLayout(False)
        Me.pUmu1.ResumeLayout(False)
        Me.pSel2.ResumeLayout(False)
        Me.pSel1.ResumeLayout(False)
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
    Friend WithEvents Check2_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check2_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Check2_a_N As System.Windows.Forms.CheckBox
    Friend WithEvents Check2_a_S As System.Windows.Forms.CheckBox
    Friend WithEvents Check2_a_W As System.Windows.Forms.CheckBox
    Friend WithEvents pCheck1_2 As System.Windows.Forms.Label
    Friend WithEvents Check1_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Check2_a_E As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents pUmu2 As System.Windows.Forms.Panel
    Friend WithEvents Check1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents pCheck2_1 As System.Windows.Forms.Label
    Friend WithEvents Check1_a_N As System.Windows.Forms.CheckBox
    Friend WithEvents Check1_a_S As System.Windows.Forms.CheckBox
    Friend WithEvents Check1_a_W As System.Windows.Forms.CheckBox
    Friend WithEvents Check1_a_E As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents pUmu1 As System.Windows.Forms.Panel
    Friend WithEvents pCheck1_1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pSel2 As System.Windows.Forms.Panel
    Friend WithEvents pSel1 As System.Windows.Forms.Panel
End Class
