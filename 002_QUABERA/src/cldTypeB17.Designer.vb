<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cldTypeB17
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
        Me.label = New System.Windows.Forms.Label()
        Me.Select1_3 = New System.Windows.Forms.RadioButton()
        Me.Select1_1 = New System.Windows.Forms.RadioButton()
        Me.Select1_2 = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Check2_a = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Bikou = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.pCheck1_1 = New System.Windows.Forms.Label()
        Me.Check2_1 = New System.Windows.Forms.RadioButton()
        Me.Check2_2 = New System.Windows.Forms.RadioButton()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pUmu1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pSel1 = New System.Windows.Forms.Panel()
        Me.pResult.SuspendLayout()
        Me.Panel2.SuspendLayout()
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
        Me.pResult.TabIndex = 247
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
        'label
        '
        Me.label.Location = New System.Drawing.Point(8, 48)
        Me.label.Name = "label"
        Me.label.Size = New System.Drawing.Size(200, 19)
        Me.label.TabIndex = 245
        Me.label.Text = "天井点検口等の有無"
        Me.label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Select1_3
        '
        Me.Select1_3.Location = New System.Drawing.Point(240, 0)
        Me.Select1_3.Name = "Select1_3"
        Me.Select1_3.Size = New System.Drawing.Size(216, 19)
        Me.Select1_3.TabIndex = 4
        Me.Select1_3.TabStop = True
        Me.Select1_3.Text = "ウ　　不要（小屋裏空間がない場合）"
        Me.Select1_3.UseVisualStyleBackColor = True
        '
        'Select1_1
        '
        Me.Select1_1.Location = New System.Drawing.Point(0, 0)
        Me.Select1_1.Name = "Select1_1"
        Me.Select1_1.Size = New System.Drawing.Size(160, 19)
        Me.Select1_1.TabIndex = 3
        Me.Select1_1.TabStop = True
        Me.Select1_1.Text = "ア　　無し"
        Me.Select1_1.UseVisualStyleBackColor = True
        '
        'Select1_2
        '
        Me.Select1_2.Location = New System.Drawing.Point(0, 16)
        Me.Select1_2.Name = "Select1_2"
        Me.Select1_2.Size = New System.Drawing.Size(160, 19)
        Me.Select1_2.TabIndex = 2
        Me.Select1_2.TabStop = True
        Me.Select1_2.Text = "イ　　有り"
        Me.Select1_2.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Select1_3)
        Me.Panel2.Controls.Add(Me.Select1_1)
        Me.Panel2.Controls.Add(Me.Select1_2)
        Me.Panel2.Location = New System.Drawing.Point(216, 48)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(576, 40)
        Me.Panel2.TabIndex = 246
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(776, 64)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 19)
        Me.Label8.TabIndex = 244
        Me.Label8.Text = "）"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check2_a
        '
        Me.Check2_a.Location = New System.Drawing.Point(280, 64)
        Me.Check2_a.Name = "Check2_a"
        Me.Check2_a.Size = New System.Drawing.Size(496, 19)
        Me.Check2_a.TabIndex = 243
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(272, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 19)
        Me.Label7.TabIndex = 242
        Me.Label7.Text = "（"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bikou
        '
        Me.Bikou.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bikou.Location = New System.Drawing.Point(216, 192)
        Me.Bikou.Multiline = True
        Me.Bikou.Name = "Bikou"
        Me.Bikou.Size = New System.Drawing.Size(576, 176)
        Me.Bikou.TabIndex = 241
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(8, 192)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(200, 19)
        Me.Label44.TabIndex = 240
        Me.Label44.Text = "備考"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck1_1
        '
        Me.pCheck1_1.Location = New System.Drawing.Point(8, 8)
        Me.pCheck1_1.Name = "pCheck1_1"
        Me.pCheck1_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck1_1.TabIndex = 236
        Me.pCheck1_1.Text = "（１）天井の雨漏りの跡 "
        Me.pCheck1_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'Label43
        '
        Me.Label43.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label43.Location = New System.Drawing.Point(8, 184)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(784, 1)
        Me.Label43.TabIndex = 239
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(256, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(536, 19)
        Me.Label6.TabIndex = 238
        Me.Label6.Text = "ａ．天井の雨漏りの跡が確認された場所"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pUmu1
        '
        Me.pUmu1.Controls.Add(Me.Check2_1)
        Me.pUmu1.Controls.Add(Me.Check2_2)
        Me.pUmu1.Location = New System.Drawing.Point(216, 8)
        Me.pUmu1.Name = "pUmu1"
        Me.pUmu1.Size = New System.Drawing.Size(576, 40)
        Me.pUmu1.TabIndex = 237
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Location = New System.Drawing.Point(8, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(784, 1)
        Me.Label2.TabIndex = 235
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 19)
        Me.Label1.TabIndex = 234
        Me.Label1.Text = "劣化事象等"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pSel1
        '
        Me.pSel1.Controls.Add(Me.Label8)
        Me.pSel1.Controls.Add(Me.Check2_a)
        Me.pSel1.Controls.Add(Me.Label7)
        Me.pSel1.Controls.Add(Me.pCheck1_1)
        Me.pSel1.Controls.Add(Me.Label6)
        Me.pSel1.Controls.Add(Me.pUmu1)
        Me.pSel1.Location = New System.Drawing.Point(0, 88)
        Me.pSel1.Name = "pSel1"
        Me.pSel1.Size = New System.Drawing.Size(800, 88)
        Me.pSel1.TabIndex = 248
        '
        'cldTypeB17
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(800, 379)
        Me.Controls.Add(Me.pSel1)
        Me.Controls.Add(Me.pResult)
        Me.Controls.Add(Me.label)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Bikou)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "cldTypeB17"
        Me.pResult.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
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
    Friend WithEvents label As System.Windows.Forms.Label
    Friend WithEvents Select1_3 As System.Windows.Forms.RadioButton
    Friend WithEvents Select1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Select1_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Check2_a As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Bikou As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents pCheck1_1 As System.Windows.Forms.Label
    Friend WithEvents Check2_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check2_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents pUmu1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pSel1 As System.Windows.Forms.Panel
End Class
