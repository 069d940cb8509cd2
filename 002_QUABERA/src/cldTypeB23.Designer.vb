<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cldTypeB23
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
        Me.Result2 = New System.Windows.Forms.RadioButton()
        Me.Check2_1 = New System.Windows.Forms.RadioButton()
        Me.Check2_2 = New System.Windows.Forms.RadioButton()
        Me.pResult = New System.Windows.Forms.Panel()
        Me.Result4 = New System.Windows.Forms.RadioButton()
        Me.Result3 = New System.Windows.Forms.RadioButton()
        Me.Result1 = New System.Windows.Forms.RadioButton()
        Me.Bikou = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Check2_b = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Check2_a = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.pUmu2 = New System.Windows.Forms.Panel()
        Me.pCheck2_2 = New System.Windows.Forms.Label()
        Me.pCheck2_1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Check1_b = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Check1_a = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Check1_loc = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Check1_1 = New System.Windows.Forms.RadioButton()
        Me.Check1_2 = New System.Windows.Forms.RadioButton()
        Me.pCheck1_3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pCheck1_2 = New System.Windows.Forms.Label()
        Me.pUmu1 = New System.Windows.Forms.Panel()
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
        'Check2_1
        '
        Me.Check2_1.Location = New System.Drawing.Point(0, 0)
        Me.Check2_1.Name = "Check2_1"
        Me.Check2_1.Size = New System.Drawing.Size(576, 19)
        Me.Check2_1.TabIndex = 3
        Me.Check2_1.TabStop = True
        Me.Check2_1.Text = "ア　　作動不良が確認されない"
        Me.Check2_1.UseVisualStyleBackColor = True
        '
        'Check2_2
        '
        Me.Check2_2.Location = New System.Drawing.Point(0, 16)
        Me.Check2_2.Name = "Check2_2"
        Me.Check2_2.Size = New System.Drawing.Size(576, 19)
        Me.Check2_2.TabIndex = 2
        Me.Check2_2.TabStop = True
        Me.Check2_2.Text = "イ　　作動不良が確認される（下表に記入）"
        Me.Check2_2.UseVisualStyleBackColor = True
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
        Me.pResult.TabIndex = 300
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
        'Bikou
        '
        Me.Bikou.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bikou.Location = New System.Drawing.Point(216, 336)
        Me.Bikou.Multiline = True
        Me.Bikou.Name = "Bikou"
        Me.Bikou.Size = New System.Drawing.Size(576, 168)
        Me.Bikou.TabIndex = 299
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(8, 336)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(200, 19)
        Me.Label23.TabIndex = 298
        Me.Label23.Text = "備考"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label24.Location = New System.Drawing.Point(8, 328)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(784, 1)
        Me.Label24.TabIndex = 297
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(776, 104)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(16, 19)
        Me.Label11.TabIndex = 296
        Me.Label11.Text = "）"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check2_b
        '
        Me.Check2_b.Location = New System.Drawing.Point(280, 104)
        Me.Check2_b.Name = "Check2_b"
        Me.Check2_b.Size = New System.Drawing.Size(496, 19)
        Me.Check2_b.TabIndex = 295
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(272, 104)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(16, 19)
        Me.Label12.TabIndex = 294
        Me.Label12.Text = "（"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(256, 88)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(536, 19)
        Me.Label14.TabIndex = 293
        Me.Label14.Text = "ｂ．作動不良の状況"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(776, 64)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(16, 19)
        Me.Label15.TabIndex = 292
        Me.Label15.Text = "）"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check2_a
        '
        Me.Check2_a.Location = New System.Drawing.Point(280, 64)
        Me.Check2_a.Name = "Check2_a"
        Me.Check2_a.Size = New System.Drawing.Size(496, 19)
        Me.Check2_a.TabIndex = 291
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(272, 64)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(16, 19)
        Me.Label16.TabIndex = 290
        Me.Label16.Text = "（"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(256, 48)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(536, 19)
        Me.Label17.TabIndex = 289
        Me.Label17.Text = "ａ．作動不良が確認された場所"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pUmu2
        '
        Me.pUmu2.Controls.Add(Me.Check2_1)
        Me.pUmu2.Controls.Add(Me.Check2_2)
        Me.pUmu2.Location = New System.Drawing.Point(216, 8)
        Me.pUmu2.Name = "pUmu2"
        Me.pUmu2.Size = New System.Drawing.Size(576, 40)
        Me.pUmu2.TabIndex = 288
        '
        'pCheck2_2
        '
        Me.pCheck2_2.Location = New System.Drawing.Point(8, 24)
        Me.pCheck2_2.Name = "pCheck2_2"
        Me.pCheck2_2.Size = New System.Drawing.Size(200, 19)
        Me.pCheck2_2.TabIndex = 287
        Me.pCheck2_2.Text = "　　 ガス設備"
        Me.pCheck2_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck2_1
        '
        Me.pCheck2_1.Location = New System.Drawing.Point(8, 8)
        Me.pCheck2_1.Name = "pCheck2_1"
        Me.pCheck2_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck2_1.TabIndex = 286
        Me.pCheck2_1.Text = "（２）給排水設備、電気設備、"
        Me.pCheck2_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(776, 128)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(16, 19)
        Me.Label6.TabIndex = 285
        Me.Label6.Text = "）"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check1_b
        '
        Me.Check1_b.Location = New System.Drawing.Point(280, 128)
        Me.Check1_b.Name = "Check1_b"
        Me.Check1_b.Size = New System.Drawing.Size(496, 19)
        Me.Check1_b.TabIndex = 284
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(272, 128)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 19)
        Me.Label7.TabIndex = 283
        Me.Label7.Text = "（"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(256, 112)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(536, 19)
        Me.Label8.TabIndex = 282
        Me.Label8.Text = "ｂ．作動不良の状況"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(776, 88)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(16, 19)
        Me.Label18.TabIndex = 281
        Me.Label18.Text = "）"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check1_a
        '
        Me.Check1_a.Location = New System.Drawing.Point(280, 88)
        Me.Check1_a.Name = "Check1_a"
        Me.Check1_a.Size = New System.Drawing.Size(496, 19)
        Me.Check1_a.TabIndex = 280
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(272, 88)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(16, 19)
        Me.Label21.TabIndex = 279
        Me.Label21.Text = "（"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check1_loc
        '
        Me.Check1_loc.Location = New System.Drawing.Point(288, 8)
        Me.Check1_loc.Name = "Check1_loc"
        Me.Check1_loc.Size = New System.Drawing.Size(504, 19)
        Me.Check1_loc.TabIndex = 278
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(216, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 19)
        Me.Label5.TabIndex = 277
        Me.Label5.Text = "（調査内容） "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check1_1
        '
        Me.Check1_1.Location = New System.Drawing.Point(0, 0)
        Me.Check1_1.Name = "Check1_1"
        Me.Check1_1.Size = New System.Drawing.Size(576, 19)
        Me.Check1_1.TabIndex = 3
        Me.Check1_1.TabStop = True
        Me.Check1_1.Text = "ア　　作動不良が確認されない"
        Me.Check1_1.UseVisualStyleBackColor = True
        '
        'Check1_2
        '
        Me.Check1_2.Location = New System.Drawing.Point(0, 16)
        Me.Check1_2.Name = "Check1_2"
        Me.Check1_2.Size = New System.Drawing.Size(576, 19)
        Me.Check1_2.TabIndex = 2
        Me.Check1_2.TabStop = True
        Me.Check1_2.Text = "イ　　作動不良が確認される（下表に記入）"
        Me.Check1_2.UseVisualStyleBackColor = True
        '
        'pCheck1_3
        '
        Me.pCheck1_3.Location = New System.Drawing.Point(8, 40)
        Me.pCheck1_3.Name = "pCheck1_3"
        Me.pCheck1_3.Size = New System.Drawing.Size(200, 19)
        Me.pCheck1_3.TabIndex = 276
        Me.pCheck1_3.Text = "　　 設備機器の作動不良等"
        Me.pCheck1_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(256, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(536, 19)
        Me.Label4.TabIndex = 275
        Me.Label4.Text = "ａ．作動不良が確認された場所"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck1_2
        '
        Me.pCheck1_2.Location = New System.Drawing.Point(8, 24)
        Me.pCheck1_2.Name = "pCheck1_2"
        Me.pCheck1_2.Size = New System.Drawing.Size(200, 19)
        Me.pCheck1_2.TabIndex = 274
        Me.pCheck1_2.Text = "　　 パッケージエアコン等の"
        Me.pCheck1_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pUmu1
        '
        Me.pUmu1.Controls.Add(Me.Check1_1)
        Me.pUmu1.Controls.Add(Me.Check1_2)
        Me.pUmu1.Location = New System.Drawing.Point(216, 32)
        Me.pUmu1.Name = "pUmu1"
        Me.pUmu1.Size = New System.Drawing.Size(576, 40)
        Me.pUmu1.TabIndex = 273
        '
        'pCheck1_1
        '
        Me.pCheck1_1.Location = New System.Drawing.Point(8, 8)
        Me.pCheck1_1.Name = "pCheck1_1"
        Me.pCheck1_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck1_1.TabIndex = 272
        Me.pCheck1_1.Text = "（１）キッチンコンロ、換気扇や"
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
        Me.Label2.TabIndex = 271
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 19)
        Me.Label1.TabIndex = 270
        Me.Label1.Text = "劣化事象等"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pSel2
        '
        Me.pSel2.Controls.Add(Me.Label11)
        Me.pSel2.Controls.Add(Me.Check2_b)
        Me.pSel2.Controls.Add(Me.Label12)
        Me.pSel2.Controls.Add(Me.Label14)
        Me.pSel2.Controls.Add(Me.Label15)
        Me.pSel2.Controls.Add(Me.Check2_a)
        Me.pSel2.Controls.Add(Me.Label16)
        Me.pSel2.Controls.Add(Me.Label17)
        Me.pSel2.Controls.Add(Me.pUmu2)
        Me.pSel2.Controls.Add(Me.pCheck2_2)
        Me.pSel2.Controls.Add(Me.pCheck2_1)
        Me.pSel2.Location = New System.Drawing.Point(0, 192)
        Me.pSel2.Name = "pSel2"
        Me.pSel2.Size = New System.Drawing.Size(800, 128)
        Me.pSel2.TabIndex = 301
        '
        'pSel1
        '
        Me.pSel1.Controls.Add(Me.Label6)
        Me.pSel1.Controls.Add(Me.Check1_b)
        Me.pSel1.Controls.Add(Me.Label7)
        Me.pSel1.Controls.Add(Me.Label8)
        Me.pSel1.Controls.Add(Me.Label18)
        Me.pSel1.Controls.Add(Me.Check1_a)
        Me.pSel1.Controls.Add(Me.Label21)
        Me.pSel1.Controls.Add(Me.Check1_loc)
        Me.pSel1.Controls.Add(Me.Label5)
        Me.pSel1.Controls.Add(Me.pCheck1_3)
        Me.pSel1.Controls.Add(Me.Label4)
        Me.pSel1.Controls.Add(Me.pCheck1_2)
        Me.pSel1.Controls.Add(Me.pUmu1)
        Me.pSel1.Controls.Add(Me.pCheck1_1)
        Me.pSel1.Location = New System.Drawing.Point(0, 40)
        Me.pSel1.Name = "pSel1"
        Me.pSel1.Size = New System.Drawing.Size(800, 152)
        Me.pSel1.TabIndex = 302
        '
        'cldTypeB23
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(800, 515)
        Me.Controls.Add(Me.pSel1)
        Me.Controls.Add(Me.pSel2)
        Me.Controls.Add(Me.pResult)
        Me.Controls.Add(Me.Bikou)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "cldTypeB23"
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
    Friend WithEvents Result2 As System.Windows.Forms.RadioButton
    Friend WithEvents Check2_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check2_2 As System.Windows.Forms.RadioButton
    Friend WithEvents pResult As System.Windows.Forms.Panel
    Friend WithEvents Result4 As System.Windows.Forms.RadioButton
    Friend WithEvents Result3 As System.Windows.Forms.RadioButton
    Friend WithEvents Result1 As System.Windows.Forms.RadioButton
    Friend WithEvents Bikou As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Check2_b As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Check2_a As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents pUmu2 As System.Windows.Forms.Panel
    Friend WithEvents pCheck2_2 As System.Windows.Forms.Label
    Friend WithEvents pCheck2_1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Check1_b As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Check1_a As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Check1_loc As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Check1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check1_2 As System.Windows.Forms.RadioButton
    Friend WithEvents pCheck1_3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents pCheck1_2 As System.Windows.Forms.Label
    Friend WithEvents pUmu1 As System.Windows.Forms.Panel
    Friend WithEvents pCheck1_1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pSel2 As System.Windows.Forms.Panel
    Friend WithEvents pSel1 As System.Windows.Forms.Panel
End Class
