<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cldTypeA16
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
        Me.Check3_1 = New System.Windows.Forms.RadioButton()
        Me.Check3_2 = New System.Windows.Forms.RadioButton()
        Me.pResult = New System.Windows.Forms.Panel()
        Me.Result4 = New System.Windows.Forms.RadioButton()
        Me.Result3 = New System.Windows.Forms.RadioButton()
        Me.Result1 = New System.Windows.Forms.RadioButton()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Check5_a = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Check5_1 = New System.Windows.Forms.RadioButton()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.pCheck4_1 = New System.Windows.Forms.Label()
        Me.Check3_a = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.pCheck3_2 = New System.Windows.Forms.Label()
        Me.pUmu3 = New System.Windows.Forms.Panel()
        Me.pCheck5_2 = New System.Windows.Forms.Label()
        Me.pCheck5_1 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.pCheck4_2 = New System.Windows.Forms.Label()
        Me.pCheck3_1 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Check5_2 = New System.Windows.Forms.RadioButton()
        Me.pUmu5 = New System.Windows.Forms.Panel()
        Me.Check4_1 = New System.Windows.Forms.RadioButton()
        Me.Check4_a = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.pUmu4 = New System.Windows.Forms.Panel()
        Me.Check4_2 = New System.Windows.Forms.RadioButton()
        Me.pCheck1_3 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Check2_a = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.pUmu2 = New System.Windows.Forms.Panel()
        Me.Check2_1 = New System.Windows.Forms.RadioButton()
        Me.Check2_2 = New System.Windows.Forms.RadioButton()
        Me.pCheck2_2 = New System.Windows.Forms.Label()
        Me.pCheck2_1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Check1_a = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pCheck1_2 = New System.Windows.Forms.Label()
        Me.pUmu1 = New System.Windows.Forms.Panel()
        Me.Check1_1 = New System.Windows.Forms.RadioButton()
        Me.Check1_2 = New System.Windows.Forms.RadioButton()
        Me.pCheck1_1 = New System.Windows.Forms.Label()
        Me.Bikou = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pSel5 = New System.Windows.Forms.Panel()
        Me.pSel4 = New System.Windows.Forms.Panel()
        Me.pSel3 = New System.Windows.Forms.Panel()
        Me.pSel2 = New System.Windows.Forms.Panel()
        Me.pSel1 = New System.Windows.Forms.Panel()
        Me.pResult.SuspendLayout()
        Me.pUmu3.SuspendLayout()
        Me.pUmu5.SuspendLayout()
        Me.pUmu4.SuspendLayout()
        Me.pUmu2.SuspendLayout()
        Me.pUmu1.SuspendLayout()
        Me.pSel5.SuspendLayout()
        Me.pSel4.SuspendLayout()
        Me.pSel3.SuspendLayout()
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
        'Check3_1
        '
        Me.Check3_1.Location = New System.Drawing.Point(0, 0)
        Me.Check3_1.Name = "Check3_1"
        Me.Check3_1.Size = New System.Drawing.Size(576, 19)
        Me.Check3_1.TabIndex = 3
        Me.Check3_1.TabStop = True
        Me.Check3_1.Text = "ア　　無し"
        Me.Check3_1.UseVisualStyleBackColor = True
        '
        'Check3_2
        '
        Me.Check3_2.Location = New System.Drawing.Point(0, 16)
        Me.Check3_2.Name = "Check3_2"
        Me.Check3_2.Size = New System.Drawing.Size(576, 19)
        Me.Check3_2.TabIndex = 2
        Me.Check3_2.TabStop = True
        Me.Check3_2.Text = "イ　　有り（下表に記入）"
        Me.Check3_2.UseVisualStyleBackColor = True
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
        Me.pResult.TabIndex = 313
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
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(776, 61)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(16, 19)
        Me.Label25.TabIndex = 312
        Me.Label25.Text = "）"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(776, 61)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(16, 19)
        Me.Label24.TabIndex = 311
        Me.Label24.Text = "）"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(776, 61)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 19)
        Me.Label5.TabIndex = 310
        Me.Label5.Text = "）"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check5_a
        '
        Me.Check5_a.Location = New System.Drawing.Point(280, 61)
        Me.Check5_a.Name = "Check5_a"
        Me.Check5_a.Size = New System.Drawing.Size(496, 19)
        Me.Check5_a.TabIndex = 309
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(272, 61)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(16, 19)
        Me.Label27.TabIndex = 308
        Me.Label27.Text = "（"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check5_1
        '
        Me.Check5_1.Location = New System.Drawing.Point(0, 0)
        Me.Check5_1.Name = "Check5_1"
        Me.Check5_1.Size = New System.Drawing.Size(576, 19)
        Me.Check5_1.TabIndex = 3
        Me.Check5_1.TabStop = True
        Me.Check5_1.Text = "ア　　無し"
        Me.Check5_1.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(256, 45)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(536, 19)
        Me.Label28.TabIndex = 307
        Me.Label28.Text = "ａ．換気ダクトの脱落が確認された場所"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck4_1
        '
        Me.pCheck4_1.Location = New System.Drawing.Point(8, 5)
        Me.pCheck4_1.Name = "pCheck4_1"
        Me.pCheck4_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck4_1.TabIndex = 297
        Me.pCheck4_1.Text = "（２）【設備配管】 "
        Me.pCheck4_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check3_a
        '
        Me.Check3_a.Location = New System.Drawing.Point(280, 61)
        Me.Check3_a.Name = "Check3_a"
        Me.Check3_a.Size = New System.Drawing.Size(496, 19)
        Me.Check3_a.TabIndex = 296
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(272, 61)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(16, 19)
        Me.Label12.TabIndex = 295
        Me.Label12.Text = "（"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(256, 45)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(536, 19)
        Me.Label14.TabIndex = 294
        Me.Label14.Text = "ａ．排水の滞留が確認された場所"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck3_2
        '
        Me.pCheck3_2.Location = New System.Drawing.Point(8, 21)
        Me.pCheck3_2.Name = "pCheck3_2"
        Me.pCheck3_2.Size = New System.Drawing.Size(200, 19)
        Me.pCheck3_2.TabIndex = 293
        Me.pCheck3_2.Text = "　　 排水の滞留"
        Me.pCheck3_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pUmu3
        '
        Me.pUmu3.Controls.Add(Me.Check3_1)
        Me.pUmu3.Controls.Add(Me.Check3_2)
        Me.pUmu3.Location = New System.Drawing.Point(216, 5)
        Me.pUmu3.Name = "pUmu3"
        Me.pUmu3.Size = New System.Drawing.Size(576, 40)
        Me.pUmu3.TabIndex = 292
        '
        'pCheck5_2
        '
        Me.pCheck5_2.Location = New System.Drawing.Point(8, 21)
        Me.pCheck5_2.Name = "pCheck5_2"
        Me.pCheck5_2.Size = New System.Drawing.Size(200, 19)
        Me.pCheck5_2.TabIndex = 306
        Me.pCheck5_2.Text = "　　 換気ダクトの脱落"
        Me.pCheck5_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck5_1
        '
        Me.pCheck5_1.Location = New System.Drawing.Point(8, 5)
        Me.pCheck5_1.Name = "pCheck5_1"
        Me.pCheck5_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck5_1.TabIndex = 304
        Me.pCheck5_1.Text = "（１）【設備配管】"
        Me.pCheck5_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label31.Location = New System.Drawing.Point(8, 392)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(784, 1)
        Me.Label31.TabIndex = 303
        '
        'pCheck4_2
        '
        Me.pCheck4_2.Location = New System.Drawing.Point(8, 21)
        Me.pCheck4_2.Name = "pCheck4_2"
        Me.pCheck4_2.Size = New System.Drawing.Size(200, 19)
        Me.pCheck4_2.TabIndex = 298
        Me.pCheck4_2.Text = "　　 排水管の漏水"
        Me.pCheck4_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck3_1
        '
        Me.pCheck3_1.Location = New System.Drawing.Point(8, 5)
        Me.pCheck3_1.Name = "pCheck3_1"
        Me.pCheck3_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck3_1.TabIndex = 291
        Me.pCheck3_1.Text = "（１）【設備配管】"
        Me.pCheck3_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Location = New System.Drawing.Point(8, 216)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(784, 1)
        Me.Label23.TabIndex = 290
        '
        'Check5_2
        '
        Me.Check5_2.Location = New System.Drawing.Point(0, 16)
        Me.Check5_2.Name = "Check5_2"
        Me.Check5_2.Size = New System.Drawing.Size(576, 19)
        Me.Check5_2.TabIndex = 2
        Me.Check5_2.TabStop = True
        Me.Check5_2.Text = "イ　　有り（下表に記入）"
        Me.Check5_2.UseVisualStyleBackColor = True
        '
        'pUmu5
        '
        Me.pUmu5.Controls.Add(Me.Check5_1)
        Me.pUmu5.Controls.Add(Me.Check5_2)
        Me.pUmu5.Location = New System.Drawing.Point(216, 5)
        Me.pUmu5.Name = "pUmu5"
        Me.pUmu5.Size = New System.Drawing.Size(576, 40)
        Me.pUmu5.TabIndex = 305
        '
        'Check4_1
        '
        Me.Check4_1.Location = New System.Drawing.Point(0, 0)
        Me.Check4_1.Name = "Check4_1"
        Me.Check4_1.Size = New System.Drawing.Size(576, 19)
        Me.Check4_1.TabIndex = 3
        Me.Check4_1.TabStop = True
        Me.Check4_1.Text = "ア　　無し"
        Me.Check4_1.UseVisualStyleBackColor = True
        '
        'Check4_a
        '
        Me.Check4_a.Location = New System.Drawing.Point(280, 61)
        Me.Check4_a.Name = "Check4_a"
        Me.Check4_a.Size = New System.Drawing.Size(496, 19)
        Me.Check4_a.TabIndex = 302
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(272, 61)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(16, 19)
        Me.Label6.TabIndex = 301
        Me.Label6.Text = "（"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(256, 45)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(536, 19)
        Me.Label9.TabIndex = 300
        Me.Label9.Text = "ａ．漏水が確認された場所"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pUmu4
        '
        Me.pUmu4.Controls.Add(Me.Check4_1)
        Me.pUmu4.Controls.Add(Me.Check4_2)
        Me.pUmu4.Location = New System.Drawing.Point(216, 5)
        Me.pUmu4.Name = "pUmu4"
        Me.pUmu4.Size = New System.Drawing.Size(576, 40)
        Me.pUmu4.TabIndex = 299
        '
        'Check4_2
        '
        Me.Check4_2.Location = New System.Drawing.Point(0, 16)
        Me.Check4_2.Name = "Check4_2"
        Me.Check4_2.Size = New System.Drawing.Size(576, 19)
        Me.Check4_2.TabIndex = 2
        Me.Check4_2.TabStop = True
        Me.Check4_2.Text = "イ　　有り（下表に記入）"
        Me.Check4_2.UseVisualStyleBackColor = True
        '
        'pCheck1_3
        '
        Me.pCheck1_3.Location = New System.Drawing.Point(8, 37)
        Me.pCheck1_3.Name = "pCheck1_3"
        Me.pCheck1_3.Size = New System.Drawing.Size(200, 19)
        Me.pCheck1_3.TabIndex = 289
        Me.pCheck1_3.Text = "　　 よる赤水"
        Me.pCheck1_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(776, 61)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(16, 19)
        Me.Label18.TabIndex = 288
        Me.Label18.Text = "）"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check2_a
        '
        Me.Check2_a.Location = New System.Drawing.Point(280, 61)
        Me.Check2_a.Name = "Check2_a"
        Me.Check2_a.Size = New System.Drawing.Size(496, 19)
        Me.Check2_a.TabIndex = 287
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(272, 61)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(16, 19)
        Me.Label21.TabIndex = 286
        Me.Label21.Text = "（"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(256, 45)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(536, 19)
        Me.Label22.TabIndex = 285
        Me.Label22.Text = "ａ．漏水が確認された場所"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pUmu2
        '
        Me.pUmu2.Controls.Add(Me.Check2_1)
        Me.pUmu2.Controls.Add(Me.Check2_2)
        Me.pUmu2.Location = New System.Drawing.Point(216, 5)
        Me.pUmu2.Name = "pUmu2"
        Me.pUmu2.Size = New System.Drawing.Size(576, 40)
        Me.pUmu2.TabIndex = 284
        '
        'Check2_1
        '
        Me.Check2_1.Location = New System.Drawing.Point(0, 0)
        Me.Check2_1.Name = "Check2_1"
        Me.Check2_1.Size = New System.Drawing.Size(576, 19)
        Me.Check2_1.TabIndex = 3
        Me.Check2_1.TabStop = True
        Me.Check2_1.Text = "ア　　無し"
        Me.Check2_1.UseVisualStyleBackColor = True
        '
        'Check2_2
        '
        Me.Check2_2.Location = New System.Drawing.Point(0, 16)
        Me.Check2_2.Name = "Check2_2"
        Me.Check2_2.Size = New System.Drawing.Size(576, 19)
        Me.Check2_2.TabIndex = 2
        Me.Check2_2.TabStop = True
        Me.Check2_2.Text = "イ　　有り（下表に記入）"
        Me.Check2_2.UseVisualStyleBackColor = True
        '
        'pCheck2_2
        '
        Me.pCheck2_2.Location = New System.Drawing.Point(8, 21)
        Me.pCheck2_2.Name = "pCheck2_2"
        Me.pCheck2_2.Size = New System.Drawing.Size(200, 19)
        Me.pCheck2_2.TabIndex = 283
        Me.pCheck2_2.Text = "　　 給水管、給湯管からの漏水"
        Me.pCheck2_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck2_1
        '
        Me.pCheck2_1.Location = New System.Drawing.Point(8, 5)
        Me.pCheck2_1.Name = "pCheck2_1"
        Me.pCheck2_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck2_1.TabIndex = 282
        Me.pCheck2_1.Text = "（２）【設備配管】 "
        Me.pCheck2_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(776, 61)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 19)
        Me.Label8.TabIndex = 281
        Me.Label8.Text = "）"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check1_a
        '
        Me.Check1_a.Location = New System.Drawing.Point(280, 61)
        Me.Check1_a.Name = "Check1_a"
        Me.Check1_a.Size = New System.Drawing.Size(496, 19)
        Me.Check1_a.TabIndex = 280
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(272, 61)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 19)
        Me.Label7.TabIndex = 279
        Me.Label7.Text = "（"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(256, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(536, 19)
        Me.Label4.TabIndex = 278
        Me.Label4.Text = "ａ．発錆による赤水が確認された場所"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck1_2
        '
        Me.pCheck1_2.Location = New System.Drawing.Point(8, 21)
        Me.pCheck1_2.Name = "pCheck1_2"
        Me.pCheck1_2.Size = New System.Drawing.Size(200, 19)
        Me.pCheck1_2.TabIndex = 277
        Me.pCheck1_2.Text = "　　 給水管、給湯管の発錆に"
        Me.pCheck1_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pUmu1
        '
        Me.pUmu1.Controls.Add(Me.Check1_1)
        Me.pUmu1.Controls.Add(Me.Check1_2)
        Me.pUmu1.Location = New System.Drawing.Point(216, 5)
        Me.pUmu1.Name = "pUmu1"
        Me.pUmu1.Size = New System.Drawing.Size(576, 40)
        Me.pUmu1.TabIndex = 276
        '
        'Check1_1
        '
        Me.Check1_1.Location = New System.Drawing.Point(0, 0)
        Me.Check1_1.Name = "Check1_1"
        Me.Check1_1.Size = New System.Drawing.Size(576, 19)
        Me.Check1_1.TabIndex = 3
        Me.Check1_1.TabStop = True
        Me.Check1_1.Text = "ア　　無し"
        Me.Check1_1.UseVisualStyleBackColor = True
        '
        'Check1_2
        '
        Me.Check1_2.Location = New System.Drawing.Point(0, 16)
        Me.Check1_2.Name = "Check1_2"
        Me.Check1_2.Size = New System.Drawing.Size(576, 19)
        Me.Check1_2.TabIndex = 2
        Me.Check1_2.TabStop = True
        Me.Check1_2.Text = "イ　　有り（下表に記入）"
        Me.Check1_2.UseVisualStyleBackColor = True
        '
        'pCheck1_1
        '
        Me.pCheck1_1.Location = New System.Drawing.Point(8, 5)
        Me.pCheck1_1.Name = "pCheck1_1"
        Me.pCheck1_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck1_1.TabIndex = 275
        Me.pCheck1_1.Text = "（１）【設備配管】"
        Me.pCheck1_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bikou
        '
        Me.Bikou.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bikou.Location = New System.Drawing.Point(216, 496)
        Me.Bikou.Multiline = True
        Me.Bikou.Name = "Bikou"
        Me.Bikou.Size = New System.Drawing.Size(576, 160)
        Me.Bikou.TabIndex = 274
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(8, 496)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(200, 19)
        Me.Label44.TabIndex = 273
        Me.Label44.Text = "備考"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label43.Location = New System.Drawing.Point(8, 488)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(784, 1)
        Me.Label43.TabIndex = 272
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
        'pSel5
        '
        Me.pSel5.Controls.Add(Me.Label25)
        Me.pSel5.Controls.Add(Me.Check5_a)
        Me.pSel5.Controls.Add(Me.Label27)
        Me.pSel5.Controls.Add(Me.Label28)
        Me.pSel5.Controls.Add(Me.pCheck5_2)
        Me.pSel5.Controls.Add(Me.pCheck5_1)
        Me.pSel5.Controls.Add(Me.pUmu5)
        Me.pSel5.Location = New System.Drawing.Point(0, 392)
        Me.pSel5.Name = "pSel5"
        Me.pSel5.Size = New System.Drawing.Size(800, 88)
        Me.pSel5.TabIndex = 314
        '
        'pSel4
        '
        Me.pSel4.Controls.Add(Me.Label24)
        Me.pSel4.Controls.Add(Me.pCheck4_1)
        Me.pSel4.Controls.Add(Me.pCheck4_2)
        Me.pSel4.Controls.Add(Me.Check4_a)
        Me.pSel4.Controls.Add(Me.Label6)
        Me.pSel4.Controls.Add(Me.Label9)
        Me.pSel4.Controls.Add(Me.pUmu4)
        Me.pSel4.Location = New System.Drawing.Point(0, 304)
        Me.pSel4.Name = "pSel4"
        Me.pSel4.Size = New System.Drawing.Size(800, 88)
        Me.pSel4.TabIndex = 315
        '
        'pSel3
        '
        Me.pSel3.Controls.Add(Me.Label5)
        Me.pSel3.Controls.Add(Me.Check3_a)
        Me.pSel3.Controls.Add(Me.Label12)
        Me.pSel3.Controls.Add(Me.Label14)
        Me.pSel3.Controls.Add(Me.pCheck3_2)
        Me.pSel3.Controls.Add(Me.pUmu3)
        Me.pSel3.Controls.Add(Me.pCheck3_1)
        Me.pSel3.Location = New System.Drawing.Point(0, 216)
        Me.pSel3.Name = "pSel3"
        Me.pSel3.Size = New System.Drawing.Size(800, 88)
        Me.pSel3.TabIndex = 316
        '
        'pSel2
        '
        Me.pSel2.Controls.Add(Me.Label18)
        Me.pSel2.Controls.Add(Me.Check2_a)
        Me.pSel2.Controls.Add(Me.Label21)
        Me.pSel2.Controls.Add(Me.Label22)
        Me.pSel2.Controls.Add(Me.pUmu2)
        Me.pSel2.Controls.Add(Me.pCheck2_2)
        Me.pSel2.Controls.Add(Me.pCheck2_1)
        Me.pSel2.Location = New System.Drawing.Point(0, 128)
        Me.pSel2.Name = "pSel2"
        Me.pSel2.Size = New System.Drawing.Size(800, 88)
        Me.pSel2.TabIndex = 317
        '
        'pSel1
        '
        Me.pSel1.Controls.Add(Me.pCheck1_3)
        Me.pSel1.Controls.Add(Me.Label8)
        Me.pSel1.Controls.Add(Me.Check1_a)
        Me.pSel1.Controls.Add(Me.Label7)
        Me.pSel1.Controls.Add(Me.Label4)
        Me.pSel1.Controls.Add(Me.pCheck1_2)
        Me.pSel1.Controls.Add(Me.pUmu1)
        Me.pSel1.Controls.Add(Me.pCheck1_1)
        Me.pSel1.Location = New System.Drawing.Point(0, 40)
        Me.pSel1.Name = "pSel1"
        Me.pSel1.Size = New System.Drawing.Size(800, 88)
        Me.pSel1.TabIndex = 318
        '
        'cldTypeA16
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(800, 667)
        Me.Controls.Add(Me.pSel1)
        Me.Controls.Add(Me.pSel2)
        Me.Controls.Add(Me.pSel3)
        Me.Controls.Add(Me.pSel4)
        Me.Controls.Add(Me.pSel5)
        Me.Controls.Add(Me.pResult)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Bikou)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "cldTypeA16"
        Me.pResult.ResumeLayout(False)
        Me.pUmu3.ResumeLayout(False)
        Me.pUmu5.ResumeLayout(False)
        Me.pUmu4.ResumeLayout(False)
        Me.pUmu2.ResumeLayout(False)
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

    Friend WithEvents Result2 As RadioButton
    Friend WithEvents Check3_1 As RadioButton
    Friend WithEvents Check3_2 As RadioButton
    Friend WithEvents pResult As Panel
    Friend WithEvents Result4 As RadioButton
    Friend WithEvents Result3 As RadioButton
    Friend WithEvents Result1 As RadioButton
    Friend WithEvents Label25 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Check5_a As TextBox
    Friend WithEvents Label27 As Label
    Friend WithEvents Check5_1 As RadioButton
    Friend WithEvents Label28 As Label
    Friend WithEvents pCheck4_1 As Label
    Friend WithEvents Check3_a As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents pCheck3_2 As Label
    Friend WithEvents pUmu3 As Panel
    Friend WithEvents pCheck5_2 As Label
    Friend WithEvents pCheck5_1 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents pCheck4_2 As Label
    Friend WithEvents pCheck3_1 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Check5_2 As RadioButton
    Friend WithEvents pUmu5 As Panel
    Friend WithEvents Check4_1 As RadioButton
    Friend WithEvents Check4_a As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents pUmu4 As Panel
    Friend WithEvents Check4_2 As RadioButton
    Friend WithEvents pCheck1_3 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Check2_a As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents pUmu2 As Panel
    Friend WithEvents Check2_1 As RadioButton
    Friend WithEvents Check2_2 As RadioButton
    Friend WithEvents pCheck2_2 As Label
    Friend WithEvents pCheck2_1 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Check1_a As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents pCheck1_2 As Label
    Friend WithEvents pUmu1 As Panel
    Friend WithEvents Check1_1 As RadioButton
    Friend WithEvents Check1_2 As RadioButton
    Friend WithEvents pCheck1_1 As Label
    Friend WithEvents Bikou As TextBox
    Friend WithEvents Label44 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents pSel5 As Panel
    Friend WithEvents pSel4 As Panel
    Friend WithEvents pSel3 As Panel
    Friend WithEvents pSel2 As Panel
    Friend WithEvents pSel1 As Panel
End Class
