<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class cldTypeA14
    Inherits QUABERA.cldBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Check5_ka = New System.Windows.Forms.CheckBox()
        Me.Check5_ki = New System.Windows.Forms.CheckBox()
        Me.Check5_ke = New System.Windows.Forms.CheckBox()
        Me.Check5_o = New System.Windows.Forms.CheckBox()
        Me.Check5_a = New System.Windows.Forms.CheckBox()
        Me.Check5_i = New System.Windows.Forms.CheckBox()
        Me.Check5_u = New System.Windows.Forms.CheckBox()
        Me.Check5_e = New System.Windows.Forms.CheckBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Check6_a = New System.Windows.Forms.CheckBox()
        Me.Check6_i = New System.Windows.Forms.CheckBox()
        Me.Check6_u = New System.Windows.Forms.CheckBox()
        Me.Check6_e = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Check7_3 = New System.Windows.Forms.RadioButton()
        Me.Check7_1 = New System.Windows.Forms.RadioButton()
        Me.Check7_2 = New System.Windows.Forms.RadioButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Result3 = New System.Windows.Forms.RadioButton()
        Me.Result2 = New System.Windows.Forms.RadioButton()
        Me.Result1 = New System.Windows.Forms.RadioButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Check2_o = New System.Windows.Forms.CheckBox()
        Me.Check2_a = New System.Windows.Forms.CheckBox()
        Me.Check2_i = New System.Windows.Forms.CheckBox()
        Me.Check2_u = New System.Windows.Forms.CheckBox()
        Me.Check2_e = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Select1_1 = New System.Windows.Forms.RadioButton()
        Me.Select1_2 = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Check3_o = New System.Windows.Forms.CheckBox()
        Me.Check3_a = New System.Windows.Forms.CheckBox()
        Me.Check3_i = New System.Windows.Forms.CheckBox()
        Me.Check3_u = New System.Windows.Forms.CheckBox()
        Me.Check3_e = New System.Windows.Forms.CheckBox()
        Me.Check1 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Check4_3 = New System.Windows.Forms.RadioButton()
        Me.Check4_1 = New System.Windows.Forms.RadioButton()
        Me.Check4_2 = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Bikou = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label11
        '
        Me.Label11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Location = New System.Drawing.Point(8, 88)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(784, 1)
        Me.Label11.TabIndex = 263
        '
        'Check5_ka
        '
        Me.Check5_ka.Location = New System.Drawing.Point(0, 120)
        Me.Check5_ka.Name = "Check5_ka"
        Me.Check5_ka.Size = New System.Drawing.Size(576, 19)
        Me.Check5_ka.TabIndex = 207
        Me.Check5_ka.Text = "カ　　固定資産税減額証明書"
        Me.Check5_ka.UseVisualStyleBackColor = True
        '
        'Check5_ki
        '
        Me.Check5_ki.Location = New System.Drawing.Point(0, 144)
        Me.Check5_ki.Name = "Check5_ki"
        Me.Check5_ki.Size = New System.Drawing.Size(576, 19)
        Me.Check5_ki.TabIndex = 208
        Me.Check5_ki.Text = "キ　　構造計算書"
        Me.Check5_ki.UseVisualStyleBackColor = True
        '
        'Check5_ke
        '
        Me.Check5_ke.Location = New System.Drawing.Point(0, 168)
        Me.Check5_ke.Name = "Check5_ke"
        Me.Check5_ke.Size = New System.Drawing.Size(576, 19)
        Me.Check5_ke.TabIndex = 209
        Me.Check5_ke.Text = "ケ　　構造確認書"
        Me.Check5_ke.UseVisualStyleBackColor = True
        '
        'Check5_o
        '
        Me.Check5_o.Location = New System.Drawing.Point(0, 96)
        Me.Check5_o.Name = "Check5_o"
        Me.Check5_o.Size = New System.Drawing.Size(576, 19)
        Me.Check5_o.TabIndex = 206
        Me.Check5_o.Text = "オ　　耐震診断の結果報告書"
        Me.Check5_o.UseVisualStyleBackColor = True
        '
        'Check5_a
        '
        Me.Check5_a.Location = New System.Drawing.Point(0, 0)
        Me.Check5_a.Name = "Check5_a"
        Me.Check5_a.Size = New System.Drawing.Size(576, 19)
        Me.Check5_a.TabIndex = 202
        Me.Check5_a.Text = "ア　　既存住宅に係る建設住宅性能評価書（耐震等級1以上のもの）"
        Me.Check5_a.UseVisualStyleBackColor = True
        '
        'Check5_i
        '
        Me.Check5_i.Location = New System.Drawing.Point(0, 24)
        Me.Check5_i.Name = "Check5_i"
        Me.Check5_i.Size = New System.Drawing.Size(576, 19)
        Me.Check5_i.TabIndex = 203
        Me.Check5_i.Text = "イ　　既存住宅売買瑕疵保険の付保証明書"
        Me.Check5_i.UseVisualStyleBackColor = True
        '
        'Check5_u
        '
        Me.Check5_u.Location = New System.Drawing.Point(0, 48)
        Me.Check5_u.Name = "Check5_u"
        Me.Check5_u.Size = New System.Drawing.Size(576, 19)
        Me.Check5_u.TabIndex = 204
        Me.Check5_u.Text = "ウ　　耐震基準適合証明書"
        Me.Check5_u.UseVisualStyleBackColor = True
        '
        'Check5_e
        '
        Me.Check5_e.Location = New System.Drawing.Point(0, 72)
        Me.Check5_e.Name = "Check5_e"
        Me.Check5_e.Size = New System.Drawing.Size(576, 19)
        Me.Check5_e.TabIndex = 205
        Me.Check5_e.Text = "エ　　住宅耐震改修証明書"
        Me.Check5_e.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Check6_a)
        Me.Panel7.Controls.Add(Me.Check6_i)
        Me.Panel7.Controls.Add(Me.Check6_u)
        Me.Panel7.Controls.Add(Me.Check6_e)
        Me.Panel7.Location = New System.Drawing.Point(216, 664)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(576, 96)
        Me.Panel7.TabIndex = 257
        '
        'Check6_a
        '
        Me.Check6_a.Location = New System.Drawing.Point(0, 0)
        Me.Check6_a.Name = "Check6_a"
        Me.Check6_a.Size = New System.Drawing.Size(576, 19)
        Me.Check6_a.TabIndex = 202
        Me.Check6_a.Text = "ア　　指定確認検査機関"
        Me.Check6_a.UseVisualStyleBackColor = True
        '
        'Check6_i
        '
        Me.Check6_i.Location = New System.Drawing.Point(0, 24)
        Me.Check6_i.Name = "Check6_i"
        Me.Check6_i.Size = New System.Drawing.Size(576, 19)
        Me.Check6_i.TabIndex = 203
        Me.Check6_i.Text = "イ　　登録住宅性能評価機関"
        Me.Check6_i.UseVisualStyleBackColor = True
        '
        'Check6_u
        '
        Me.Check6_u.Location = New System.Drawing.Point(0, 48)
        Me.Check6_u.Name = "Check6_u"
        Me.Check6_u.Size = New System.Drawing.Size(576, 19)
        Me.Check6_u.TabIndex = 204
        Me.Check6_u.Text = "ウ　　住宅瑕疵担保責任保険法人"
        Me.Check6_u.UseVisualStyleBackColor = True
        '
        'Check6_e
        '
        Me.Check6_e.Location = New System.Drawing.Point(0, 72)
        Me.Check6_e.Name = "Check6_e"
        Me.Check6_e.Size = New System.Drawing.Size(576, 19)
        Me.Check6_e.TabIndex = 205
        Me.Check6_e.Text = "エ　　建築士（記名・押印）"
        Me.Check6_e.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 464)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(200, 19)
        Me.Label6.TabIndex = 254
        Me.Label6.Text = "（１）確認した書類の名称 "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Check5_ka)
        Me.Panel6.Controls.Add(Me.Check5_ki)
        Me.Panel6.Controls.Add(Me.Check5_ke)
        Me.Panel6.Controls.Add(Me.Check5_o)
        Me.Panel6.Controls.Add(Me.Check5_a)
        Me.Panel6.Controls.Add(Me.Check5_i)
        Me.Panel6.Controls.Add(Me.Check5_u)
        Me.Panel6.Controls.Add(Me.Check5_e)
        Me.Panel6.Location = New System.Drawing.Point(216, 464)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(576, 192)
        Me.Panel6.TabIndex = 255
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Check7_3)
        Me.Panel8.Controls.Add(Me.Check7_1)
        Me.Panel8.Controls.Add(Me.Check7_2)
        Me.Panel8.Location = New System.Drawing.Point(216, 768)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(576, 56)
        Me.Panel8.TabIndex = 259
        '
        'Check7_3
        '
        Me.Check7_3.Location = New System.Drawing.Point(0, 32)
        Me.Check7_3.Name = "Check7_3"
        Me.Check7_3.Size = New System.Drawing.Size(576, 19)
        Me.Check7_3.TabIndex = 7
        Me.Check7_3.TabStop = True
        Me.Check7_3.Text = "ウ　　不明"
        Me.Check7_3.UseVisualStyleBackColor = True
        '
        'Check7_1
        '
        Me.Check7_1.Location = New System.Drawing.Point(0, 0)
        Me.Check7_1.Name = "Check7_1"
        Me.Check7_1.Size = New System.Drawing.Size(576, 19)
        Me.Check7_1.TabIndex = 6
        Me.Check7_1.TabStop = True
        Me.Check7_1.Text = "ア　　適合する"
        Me.Check7_1.UseVisualStyleBackColor = True
        '
        'Check7_2
        '
        Me.Check7_2.Location = New System.Drawing.Point(0, 16)
        Me.Check7_2.Name = "Check7_2"
        Me.Check7_2.Size = New System.Drawing.Size(576, 19)
        Me.Check7_2.TabIndex = 5
        Me.Check7_2.TabStop = True
        Me.Check7_2.Text = "イ　　適合しない"
        Me.Check7_2.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 664)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(200, 19)
        Me.Label7.TabIndex = 256
        Me.Label7.Text = "（２）発行者の確認"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Result3)
        Me.Panel1.Controls.Add(Me.Result2)
        Me.Panel1.Controls.Add(Me.Result1)
        Me.Panel1.Location = New System.Drawing.Point(216, 14)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(576, 19)
        Me.Panel1.TabIndex = 262
        '
        'Result3
        '
        Me.Result3.Location = New System.Drawing.Point(144, 0)
        Me.Result3.Name = "Result3"
        Me.Result3.Size = New System.Drawing.Size(48, 19)
        Me.Result3.TabIndex = 2
        Me.Result3.TabStop = True
        Me.Result3.Text = "不明"
        Me.Result3.UseVisualStyleBackColor = True
        '
        'Result2
        '
        Me.Result2.Location = New System.Drawing.Point(64, 0)
        Me.Result2.Name = "Result2"
        Me.Result2.Size = New System.Drawing.Size(64, 19)
        Me.Result2.TabIndex = 1
        Me.Result2.TabStop = True
        Me.Result2.Text = "不適合"
        Me.Result2.UseVisualStyleBackColor = True
        '
        'Result1
        '
        Me.Result1.Location = New System.Drawing.Point(0, 0)
        Me.Result1.Name = "Result1"
        Me.Result1.Size = New System.Drawing.Size(48, 19)
        Me.Result1.TabIndex = 0
        Me.Result1.TabStop = True
        Me.Result1.Text = "適合"
        Me.Result1.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 800)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(200, 19)
        Me.Label10.TabIndex = 261
        Me.Label10.Text = "　　 ものとして定める基準"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 784)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(200, 19)
        Me.Label9.TabIndex = 260
        Me.Label9.Text = "　　 耐震関係規程に準ずる "
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 768)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(200, 19)
        Me.Label8.TabIndex = 258
        Me.Label8.Text = "（３）地震に対する安全上"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Location = New System.Drawing.Point(8, 440)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(784, 1)
        Me.Label12.TabIndex = 264
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 440)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(784, 19)
        Me.Label5.TabIndex = 253
        Me.Label5.Text = "Ⅱ地震に対する安全上耐震関係規程に準ずるものとして定める基準に適合することの確認"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 376)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(200, 19)
        Me.Label4.TabIndex = 251
        Me.Label4.Text = "（３）確認済証の交付時期 "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Check2_o)
        Me.Panel5.Controls.Add(Me.Check2_a)
        Me.Panel5.Controls.Add(Me.Check2_i)
        Me.Panel5.Controls.Add(Me.Check2_u)
        Me.Panel5.Controls.Add(Me.Check2_e)
        Me.Panel5.Location = New System.Drawing.Point(216, 120)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(576, 120)
        Me.Panel5.TabIndex = 248
        '
        'Check2_o
        '
        Me.Check2_o.Location = New System.Drawing.Point(0, 96)
        Me.Check2_o.Name = "Check2_o"
        Me.Check2_o.Size = New System.Drawing.Size(576, 19)
        Me.Check2_o.TabIndex = 206
        Me.Check2_o.Text = "オ　　（新築）住宅瑕疵担保責任保険の付保証明書"
        Me.Check2_o.UseVisualStyleBackColor = True
        '
        'Check2_a
        '
        Me.Check2_a.Location = New System.Drawing.Point(0, 0)
        Me.Check2_a.Name = "Check2_a"
        Me.Check2_a.Size = New System.Drawing.Size(576, 19)
        Me.Check2_a.TabIndex = 202
        Me.Check2_a.Text = "ア　　確認済証"
        Me.Check2_a.UseVisualStyleBackColor = True
        '
        'Check2_i
        '
        Me.Check2_i.Location = New System.Drawing.Point(0, 24)
        Me.Check2_i.Name = "Check2_i"
        Me.Check2_i.Size = New System.Drawing.Size(576, 19)
        Me.Check2_i.TabIndex = 203
        Me.Check2_i.Text = "イ　　検査済証"
        Me.Check2_i.UseVisualStyleBackColor = True
        '
        'Check2_u
        '
        Me.Check2_u.Location = New System.Drawing.Point(0, 48)
        Me.Check2_u.Name = "Check2_u"
        Me.Check2_u.Size = New System.Drawing.Size(576, 19)
        Me.Check2_u.TabIndex = 204
        Me.Check2_u.Text = "ウ　　確認台帳記載事項照明"
        Me.Check2_u.UseVisualStyleBackColor = True
        '
        'Check2_e
        '
        Me.Check2_e.Location = New System.Drawing.Point(0, 72)
        Me.Check2_e.Name = "Check2_e"
        Me.Check2_e.Size = New System.Drawing.Size(576, 19)
        Me.Check2_e.TabIndex = 205
        Me.Check2_e.Text = "エ　　新築時の建設住宅性能評価書"
        Me.Check2_e.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(8, 120)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(200, 19)
        Me.Label15.TabIndex = 247
        Me.Label15.Text = "（１）確認した書類の名称 "
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Select1_1)
        Me.Panel3.Controls.Add(Me.Select1_2)
        Me.Panel3.Location = New System.Drawing.Point(216, 48)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(576, 40)
        Me.Panel3.TabIndex = 245
        '
        'Select1_1
        '
        Me.Select1_1.Location = New System.Drawing.Point(0, 0)
        Me.Select1_1.Name = "Select1_1"
        Me.Select1_1.Size = New System.Drawing.Size(576, 19)
        Me.Select1_1.TabIndex = 3
        Me.Select1_1.TabStop = True
        Me.Select1_1.Text = "ア　　昭和56年（1981年）6月1日以降に確認済証の交付を受けたことの確認（→Ⅰに記入）"
        Me.Select1_1.UseVisualStyleBackColor = True
        '
        'Select1_2
        '
        Me.Select1_2.Location = New System.Drawing.Point(0, 16)
        Me.Select1_2.Name = "Select1_2"
        Me.Select1_2.Size = New System.Drawing.Size(576, 19)
        Me.Select1_2.TabIndex = 2
        Me.Select1_2.TabStop = True
        Me.Select1_2.Text = "イ　　地震に対する安全上耐震関係規程に準ずるものとして定める基準に適合することの確認（→Ⅱに記入）"
        Me.Select1_2.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Check3_o)
        Me.Panel2.Controls.Add(Me.Check3_a)
        Me.Panel2.Controls.Add(Me.Check3_i)
        Me.Panel2.Controls.Add(Me.Check3_u)
        Me.Panel2.Controls.Add(Me.Check3_e)
        Me.Panel2.Location = New System.Drawing.Point(216, 248)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(576, 120)
        Me.Panel2.TabIndex = 250
        '
        'Check3_o
        '
        Me.Check3_o.Location = New System.Drawing.Point(0, 96)
        Me.Check3_o.Name = "Check3_o"
        Me.Check3_o.Size = New System.Drawing.Size(576, 19)
        Me.Check3_o.TabIndex = 206
        Me.Check3_o.Text = "オ　　住宅瑕疵担保責任保険法人"
        Me.Check3_o.UseVisualStyleBackColor = True
        '
        'Check3_a
        '
        Me.Check3_a.Location = New System.Drawing.Point(0, 0)
        Me.Check3_a.Name = "Check3_a"
        Me.Check3_a.Size = New System.Drawing.Size(576, 19)
        Me.Check3_a.TabIndex = 202
        Me.Check3_a.Text = "ア　　特定行政庁"
        Me.Check3_a.UseVisualStyleBackColor = True
        '
        'Check3_i
        '
        Me.Check3_i.Location = New System.Drawing.Point(0, 24)
        Me.Check3_i.Name = "Check3_i"
        Me.Check3_i.Size = New System.Drawing.Size(576, 19)
        Me.Check3_i.TabIndex = 203
        Me.Check3_i.Text = "イ　　建築主事等"
        Me.Check3_i.UseVisualStyleBackColor = True
        '
        'Check3_u
        '
        Me.Check3_u.Location = New System.Drawing.Point(0, 48)
        Me.Check3_u.Name = "Check3_u"
        Me.Check3_u.Size = New System.Drawing.Size(576, 19)
        Me.Check3_u.TabIndex = 204
        Me.Check3_u.Text = "ウ　　指定確認検査機関"
        Me.Check3_u.UseVisualStyleBackColor = True
        '
        'Check3_e
        '
        Me.Check3_e.Location = New System.Drawing.Point(0, 72)
        Me.Check3_e.Name = "Check3_e"
        Me.Check3_e.Size = New System.Drawing.Size(576, 19)
        Me.Check3_e.TabIndex = 205
        Me.Check3_e.Text = "エ　　登録住宅性能評価機関"
        Me.Check3_e.UseVisualStyleBackColor = True
        '
        'Check1
        '
        Me.Check1.Location = New System.Drawing.Point(8, 48)
        Me.Check1.Name = "Check1"
        Me.Check1.Size = New System.Drawing.Size(200, 19)
        Me.Check1.TabIndex = 244
        Me.Check1.Text = "確認方法"
        Me.Check1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Check4_3)
        Me.Panel4.Controls.Add(Me.Check4_1)
        Me.Panel4.Controls.Add(Me.Check4_2)
        Me.Panel4.Location = New System.Drawing.Point(216, 376)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(576, 56)
        Me.Panel4.TabIndex = 252
        '
        'Check4_3
        '
        Me.Check4_3.Location = New System.Drawing.Point(0, 32)
        Me.Check4_3.Name = "Check4_3"
        Me.Check4_3.Size = New System.Drawing.Size(576, 19)
        Me.Check4_3.TabIndex = 4
        Me.Check4_3.TabStop = True
        Me.Check4_3.Text = "ウ　　不明"
        Me.Check4_3.UseVisualStyleBackColor = True
        '
        'Check4_1
        '
        Me.Check4_1.Location = New System.Drawing.Point(0, 0)
        Me.Check4_1.Name = "Check4_1"
        Me.Check4_1.Size = New System.Drawing.Size(576, 19)
        Me.Check4_1.TabIndex = 3
        Me.Check4_1.TabStop = True
        Me.Check4_1.Text = "ア　　昭和56年（1981年）6月1日以降"
        Me.Check4_1.UseVisualStyleBackColor = True
        '
        'Check4_2
        '
        Me.Check4_2.Location = New System.Drawing.Point(0, 16)
        Me.Check4_2.Name = "Check4_2"
        Me.Check4_2.Size = New System.Drawing.Size(576, 19)
        Me.Check4_2.TabIndex = 2
        Me.Check4_2.TabStop = True
        Me.Check4_2.Text = "イ　　昭和56年（1981年）5月31日以前"
        Me.Check4_2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 248)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 19)
        Me.Label3.TabIndex = 249
        Me.Label3.Text = "（２）発行者の確認"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bikou
        '
        Me.Bikou.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bikou.Location = New System.Drawing.Point(216, 840)
        Me.Bikou.Multiline = True
        Me.Bikou.Name = "Bikou"
        Me.Bikou.Size = New System.Drawing.Size(576, 184)
        Me.Bikou.TabIndex = 243
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(8, 840)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(200, 19)
        Me.Label44.TabIndex = 242
        Me.Label44.Text = "備考"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label43.Location = New System.Drawing.Point(8, 832)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(784, 1)
        Me.Label43.TabIndex = 241
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Location = New System.Drawing.Point(8, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(784, 1)
        Me.Label2.TabIndex = 240
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 96)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(784, 19)
        Me.Label14.TabIndex = 246
        Me.Label14.Text = "Ⅰ昭和56年（1981年）6月1日以降に確認済証の交付を受けたことの確認"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 19)
        Me.Label1.TabIndex = 239
        Me.Label1.Text = "耐震性書類確認"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cldTypeA14
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(800, 1048)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Check1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Bikou)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "cldTypeA14"
        Me.Panel7.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label11 As Label
    Friend WithEvents Check5_ka As CheckBox
    Friend WithEvents Check5_ki As CheckBox
    Friend WithEvents Check5_ke As CheckBox
    Friend WithEvents Check5_o As CheckBox
    Friend WithEvents Check5_a As CheckBox
    Friend WithEvents Check5_i As CheckBox
    Friend WithEvents Check5_u As CheckBox
    Friend WithEvents Check5_e As CheckBox
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Check6_a As CheckBox
    Friend WithEvents Check6_i As CheckBox
    Friend WithEvents Check6_u As CheckBox
    Friend WithEvents Check6_e As CheckBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Panel8 As Panel
    Friend WithEvents Check7_3 As RadioButton
    Friend WithEvents Check7_1 As RadioButton
    Friend WithEvents Check7_2 As RadioButton
    Friend WithEvents Label7 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Result3 As RadioButton
    Friend WithEvents Result2 As RadioButton
    Friend WithEvents Result1 As RadioButton
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Check2_o As CheckBox
    Friend WithEvents Check2_a As CheckBox
    Friend WithEvents Check2_i As CheckBox
    Friend WithEvents Check2_u As CheckBox
    Friend WithEvents Check2_e As CheckBox
    Friend WithEvents Label15 As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Select1_1 As RadioButton
    Friend WithEvents Select1_2 As RadioButton
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Check3_o As CheckBox
    Friend WithEvents Check3_a As CheckBox
    Friend WithEvents Check3_i As CheckBox
    Friend WithEvents Check3_u As CheckBox
    Friend WithEvents Check3_e As CheckBox
    Friend WithEvents Check1 As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Check4_3 As RadioButton
    Friend WithEvents Check4_1 As RadioButton
    Friend WithEvents Check4_2 As RadioButton
    Friend WithEvents Label3 As Label
    Friend WithEvents Bikou As TextBox
    Friend WithEvents Label44 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label1 As Label
End Class
