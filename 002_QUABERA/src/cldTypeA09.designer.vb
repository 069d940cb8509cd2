<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cldTypeA09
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
        Me.Check6_2a = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.pUmu5 = New System.Windows.Forms.Panel()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Check6_1a = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Check6_1 = New System.Windows.Forms.RadioButton()
        Me.Check6_2 = New System.Windows.Forms.RadioButton()
        Me.Check5_loc = New System.Windows.Forms.TextBox()
        Me.pCheck4_1 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Check5_2a = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.pCheck3_1 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Check5_1a = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Check5_1 = New System.Windows.Forms.RadioButton()
        Me.Check5_2 = New System.Windows.Forms.RadioButton()
        Me.pCheck6_1 = New System.Windows.Forms.Label()
        Me.Check4_loc = New System.Windows.Forms.TextBox()
        Me.Check4_2a = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.pUmu4 = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.pUmu6 = New System.Windows.Forms.Panel()
        Me.Check7_2a = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Check7_1a = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Check7_1 = New System.Windows.Forms.RadioButton()
        Me.Check7_2 = New System.Windows.Forms.RadioButton()
        Me.Check7_loc = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Check6_loc = New System.Windows.Forms.TextBox()
        Me.pCheck5_1 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Check4_1a = New System.Windows.Forms.TextBox()
        Me.Check2_2a = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Check2_1a = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.pUmu1 = New System.Windows.Forms.Panel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Check2_1 = New System.Windows.Forms.RadioButton()
        Me.Check2_2 = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Check2_loc = New System.Windows.Forms.TextBox()
        Me.Bikou = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.pCheck1_1 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Select1_1 = New System.Windows.Forms.RadioButton()
        Me.Select1_2 = New System.Windows.Forms.RadioButton()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.label = New System.Windows.Forms.Label()
        Me.Result4 = New System.Windows.Forms.RadioButton()
        Me.Result3 = New System.Windows.Forms.RadioButton()
        Me.Result2 = New System.Windows.Forms.RadioButton()
        Me.Result1 = New System.Windows.Forms.RadioButton()
        Me.pResult = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Check4_1 = New System.Windows.Forms.RadioButton()
        Me.Check4_2 = New System.Windows.Forms.RadioButton()
        Me.Check3_2a = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Check3_1a = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.pCheck2_1 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Check3_2 = New System.Windows.Forms.RadioButton()
        Me.pUmu3 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.pUmu2 = New System.Windows.Forms.Panel()
        Me.Check3_1 = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.pSel1 = New System.Windows.Forms.Panel()
        Me.pSel6 = New System.Windows.Forms.Panel()
        Me.pSel5 = New System.Windows.Forms.Panel()
        Me.pSel4 = New System.Windows.Forms.Panel()
        Me.pSel3 = New System.Windows.Forms.Panel()
        Me.pSel2 = New System.Windows.Forms.Panel()
        Me.Check3_loc = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.pUmu5.SuspendLayout()
        Me.pUmu4.SuspendLayout()
        Me.pUmu6.SuspendLayout()
        Me.pUmu1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.pResult.SuspendLayout()
        Me.pUmu3.SuspendLayout()
        Me.pUmu2.SuspendLayout()
        Me.pSel1.SuspendLayout()
        Me.pSel6.SuspendLayout()
        Me.pSel5.SuspendLayout()
        Me.pSel4.SuspendLayout()
        Me.pSel3.SuspendLayout()
        Me.pSel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Check6_2a
        '
        Me.Check6_2a.Location = New System.Drawing.Point(64, 88)
        Me.Check6_2a.Name = "Check6_2a"
        Me.Check6_2a.Size = New System.Drawing.Size(496, 19)
        Me.Check6_2a.TabIndex = 129
        '
        'Label44
        '
        Me.Label44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label44.Location = New System.Drawing.Point(8, 824)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(784, 1)
        Me.Label44.TabIndex = 261
        '
        'pUmu5
        '
        Me.pUmu5.Controls.Add(Me.Check6_2a)
        Me.pUmu5.Controls.Add(Me.Label45)
        Me.pUmu5.Controls.Add(Me.Label46)
        Me.pUmu5.Controls.Add(Me.Label47)
        Me.pUmu5.Controls.Add(Me.Check6_1a)
        Me.pUmu5.Controls.Add(Me.Label48)
        Me.pUmu5.Controls.Add(Me.Label49)
        Me.pUmu5.Controls.Add(Me.Label50)
        Me.pUmu5.Controls.Add(Me.Check6_1)
        Me.pUmu5.Controls.Add(Me.Check6_2)
        Me.pUmu5.Location = New System.Drawing.Point(216, 32)
        Me.pUmu5.Name = "pUmu5"
        Me.pUmu5.Size = New System.Drawing.Size(576, 112)
        Me.pUmu5.TabIndex = 260
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(560, 88)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(16, 19)
        Me.Label45.TabIndex = 128
        Me.Label45.Text = "）"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(56, 89)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(16, 19)
        Me.Label46.TabIndex = 127
        Me.Label46.Text = "（"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(40, 72)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(304, 19)
        Me.Label47.TabIndex = 126
        Me.Label47.Text = "ａ．鉄筋の間隔が適切ではない場所"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check6_1a
        '
        Me.Check6_1a.Location = New System.Drawing.Point(80, 32)
        Me.Check6_1a.Name = "Check6_1a"
        Me.Check6_1a.Size = New System.Drawing.Size(192, 19)
        Me.Check6_1a.TabIndex = 125
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(272, 32)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(48, 19)
        Me.Label48.TabIndex = 124
        Me.Label48.Text = "）㎜"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(56, 33)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(24, 19)
        Me.Label49.TabIndex = 123
        Me.Label49.Text = "（＠"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(40, 16)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(304, 19)
        Me.Label50.TabIndex = 122
        Me.Label50.Text = "ａ．鉄筋の間隔"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check6_1
        '
        Me.Check6_1.Location = New System.Drawing.Point(0, 0)
        Me.Check6_1.Name = "Check6_1"
        Me.Check6_1.Size = New System.Drawing.Size(344, 19)
        Me.Check6_1.TabIndex = 3
        Me.Check6_1.TabStop = True
        Me.Check6_1.Text = "ア　　鉄筋の間隔が設計図書以内"
        Me.Check6_1.UseVisualStyleBackColor = True
        '
        'Check6_2
        '
        Me.Check6_2.Location = New System.Drawing.Point(0, 56)
        Me.Check6_2.Name = "Check6_2"
        Me.Check6_2.Size = New System.Drawing.Size(344, 19)
        Me.Check6_2.TabIndex = 2
        Me.Check6_2.TabStop = True
        Me.Check6_2.Text = "イ　　鉄筋の間隔が設計図書を超える。（下表に記入）"
        Me.Check6_2.UseVisualStyleBackColor = True
        '
        'Check5_loc
        '
        Me.Check5_loc.Location = New System.Drawing.Point(280, 8)
        Me.Check5_loc.Name = "Check5_loc"
        Me.Check5_loc.Size = New System.Drawing.Size(512, 19)
        Me.Check5_loc.TabIndex = 254
        '
        'pCheck4_1
        '
        Me.pCheck4_1.Location = New System.Drawing.Point(8, 8)
        Me.pCheck4_1.Name = "pCheck4_1"
        Me.pCheck4_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck4_1.TabIndex = 253
        Me.pCheck4_1.Text = "（４）鉄筋の本数及び間隔"
        Me.pCheck4_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(216, 8)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(72, 19)
        Me.Label43.TabIndex = 252
        Me.Label43.Text = "（調査位置）"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check5_2a
        '
        Me.Check5_2a.Location = New System.Drawing.Point(64, 88)
        Me.Check5_2a.Name = "Check5_2a"
        Me.Check5_2a.Size = New System.Drawing.Size(496, 19)
        Me.Check5_2a.TabIndex = 129
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(560, 88)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(16, 19)
        Me.Label36.TabIndex = 128
        Me.Label36.Text = "）"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(56, 89)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(16, 19)
        Me.Label37.TabIndex = 127
        Me.Label37.Text = "（"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(40, 72)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(304, 19)
        Me.Label38.TabIndex = 126
        Me.Label38.Text = "ａ．鉄筋の間隔が適切ではない場所"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label35.Location = New System.Drawing.Point(8, 680)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(784, 1)
        Me.Label35.TabIndex = 256
        '
        'pCheck3_1
        '
        Me.pCheck3_1.Location = New System.Drawing.Point(8, 8)
        Me.pCheck3_1.Name = "pCheck3_1"
        Me.pCheck3_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck3_1.TabIndex = 248
        Me.pCheck3_1.Text = "（３）鉄筋の本数及び間隔"
        Me.pCheck3_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(216, 8)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(72, 19)
        Me.Label34.TabIndex = 247
        Me.Label34.Text = "（調査位置）"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check5_1a
        '
        Me.Check5_1a.Location = New System.Drawing.Point(80, 32)
        Me.Check5_1a.Name = "Check5_1a"
        Me.Check5_1a.Size = New System.Drawing.Size(192, 19)
        Me.Check5_1a.TabIndex = 125
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(272, 32)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(48, 19)
        Me.Label39.TabIndex = 124
        Me.Label39.Text = "）㎜"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(56, 33)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(24, 19)
        Me.Label40.TabIndex = 123
        Me.Label40.Text = "（＠"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(40, 16)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(304, 19)
        Me.Label41.TabIndex = 122
        Me.Label41.Text = "ａ．鉄筋の間隔"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check5_1
        '
        Me.Check5_1.Location = New System.Drawing.Point(0, 0)
        Me.Check5_1.Name = "Check5_1"
        Me.Check5_1.Size = New System.Drawing.Size(344, 19)
        Me.Check5_1.TabIndex = 3
        Me.Check5_1.TabStop = True
        Me.Check5_1.Text = "ア　　鉄筋の間隔が設計図書以内"
        Me.Check5_1.UseVisualStyleBackColor = True
        '
        'Check5_2
        '
        Me.Check5_2.Location = New System.Drawing.Point(0, 56)
        Me.Check5_2.Name = "Check5_2"
        Me.Check5_2.Size = New System.Drawing.Size(344, 19)
        Me.Check5_2.TabIndex = 2
        Me.Check5_2.TabStop = True
        Me.Check5_2.Text = "イ　　鉄筋の間隔が設計図書を超える。（下表に記入）"
        Me.Check5_2.UseVisualStyleBackColor = True
        '
        'pCheck6_1
        '
        Me.pCheck6_1.Location = New System.Drawing.Point(8, 8)
        Me.pCheck6_1.Name = "pCheck6_1"
        Me.pCheck6_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck6_1.TabIndex = 263
        Me.pCheck6_1.Text = "（６）鉄筋の本数及び間隔"
        Me.pCheck6_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check4_loc
        '
        Me.Check4_loc.Location = New System.Drawing.Point(280, 8)
        Me.Check4_loc.Name = "Check4_loc"
        Me.Check4_loc.Size = New System.Drawing.Size(512, 19)
        Me.Check4_loc.TabIndex = 249
        '
        'Check4_2a
        '
        Me.Check4_2a.Location = New System.Drawing.Point(64, 88)
        Me.Check4_2a.Name = "Check4_2a"
        Me.Check4_2a.Size = New System.Drawing.Size(496, 19)
        Me.Check4_2a.TabIndex = 129
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(40, 72)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(304, 19)
        Me.Label27.TabIndex = 126
        Me.Label27.Text = "ａ．鉄筋の間隔が適切ではない場所"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pUmu4
        '
        Me.pUmu4.Controls.Add(Me.Check5_2a)
        Me.pUmu4.Controls.Add(Me.Label36)
        Me.pUmu4.Controls.Add(Me.Label37)
        Me.pUmu4.Controls.Add(Me.Label38)
        Me.pUmu4.Controls.Add(Me.Check5_1a)
        Me.pUmu4.Controls.Add(Me.Label39)
        Me.pUmu4.Controls.Add(Me.Label40)
        Me.pUmu4.Controls.Add(Me.Label41)
        Me.pUmu4.Controls.Add(Me.Check5_1)
        Me.pUmu4.Controls.Add(Me.Check5_2)
        Me.pUmu4.Location = New System.Drawing.Point(216, 32)
        Me.pUmu4.Name = "pUmu4"
        Me.pUmu4.Size = New System.Drawing.Size(576, 112)
        Me.pUmu4.TabIndex = 255
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(56, 89)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(16, 19)
        Me.Label26.TabIndex = 127
        Me.Label26.Text = "（"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pUmu6
        '
        Me.pUmu6.Controls.Add(Me.Check7_2a)
        Me.pUmu6.Controls.Add(Me.Label55)
        Me.pUmu6.Controls.Add(Me.Label56)
        Me.pUmu6.Controls.Add(Me.Label57)
        Me.pUmu6.Controls.Add(Me.Check7_1a)
        Me.pUmu6.Controls.Add(Me.Label58)
        Me.pUmu6.Controls.Add(Me.Label60)
        Me.pUmu6.Controls.Add(Me.Label61)
        Me.pUmu6.Controls.Add(Me.Check7_1)
        Me.pUmu6.Controls.Add(Me.Check7_2)
        Me.pUmu6.Location = New System.Drawing.Point(216, 32)
        Me.pUmu6.Name = "pUmu6"
        Me.pUmu6.Size = New System.Drawing.Size(576, 112)
        Me.pUmu6.TabIndex = 265
        '
        'Check7_2a
        '
        Me.Check7_2a.Location = New System.Drawing.Point(64, 88)
        Me.Check7_2a.Name = "Check7_2a"
        Me.Check7_2a.Size = New System.Drawing.Size(496, 19)
        Me.Check7_2a.TabIndex = 129
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(560, 88)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(16, 19)
        Me.Label55.TabIndex = 128
        Me.Label55.Text = "）"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(56, 89)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(16, 19)
        Me.Label56.TabIndex = 127
        Me.Label56.Text = "（"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(40, 72)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(304, 19)
        Me.Label57.TabIndex = 126
        Me.Label57.Text = "ａ．鉄筋の間隔が適切ではない場所"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check7_1a
        '
        Me.Check7_1a.Location = New System.Drawing.Point(80, 32)
        Me.Check7_1a.Name = "Check7_1a"
        Me.Check7_1a.Size = New System.Drawing.Size(192, 19)
        Me.Check7_1a.TabIndex = 125
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(272, 32)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(48, 19)
        Me.Label58.TabIndex = 124
        Me.Label58.Text = "）㎜"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(56, 33)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(24, 19)
        Me.Label60.TabIndex = 123
        Me.Label60.Text = "（＠"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(40, 16)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(304, 19)
        Me.Label61.TabIndex = 122
        Me.Label61.Text = "ａ．鉄筋の間隔"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check7_1
        '
        Me.Check7_1.Location = New System.Drawing.Point(0, 0)
        Me.Check7_1.Name = "Check7_1"
        Me.Check7_1.Size = New System.Drawing.Size(344, 19)
        Me.Check7_1.TabIndex = 3
        Me.Check7_1.TabStop = True
        Me.Check7_1.Text = "ア　　鉄筋の間隔が設計図書以内"
        Me.Check7_1.UseVisualStyleBackColor = True
        '
        'Check7_2
        '
        Me.Check7_2.Location = New System.Drawing.Point(0, 56)
        Me.Check7_2.Name = "Check7_2"
        Me.Check7_2.Size = New System.Drawing.Size(344, 19)
        Me.Check7_2.TabIndex = 2
        Me.Check7_2.TabStop = True
        Me.Check7_2.Text = "イ　　鉄筋の間隔が設計図書を超える。（下表に記入）"
        Me.Check7_2.UseVisualStyleBackColor = True
        '
        'Check7_loc
        '
        Me.Check7_loc.Location = New System.Drawing.Point(280, 8)
        Me.Check7_loc.Name = "Check7_loc"
        Me.Check7_loc.Size = New System.Drawing.Size(512, 19)
        Me.Check7_loc.TabIndex = 264
        '
        'Label54
        '
        Me.Label54.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label54.Location = New System.Drawing.Point(8, 1032)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(784, 1)
        Me.Label54.TabIndex = 266
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(216, 8)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(72, 19)
        Me.Label63.TabIndex = 262
        Me.Label63.Text = "（調査位置）"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check6_loc
        '
        Me.Check6_loc.Location = New System.Drawing.Point(280, 8)
        Me.Check6_loc.Name = "Check6_loc"
        Me.Check6_loc.Size = New System.Drawing.Size(512, 19)
        Me.Check6_loc.TabIndex = 259
        '
        'pCheck5_1
        '
        Me.pCheck5_1.Location = New System.Drawing.Point(8, 8)
        Me.pCheck5_1.Name = "pCheck5_1"
        Me.pCheck5_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck5_1.TabIndex = 258
        Me.pCheck5_1.Text = "（５）鉄筋の本数及び間隔"
        Me.pCheck5_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(216, 8)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(72, 19)
        Me.Label52.TabIndex = 257
        Me.Label52.Text = "（調査位置）"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(560, 88)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(16, 19)
        Me.Label25.TabIndex = 128
        Me.Label25.Text = "）"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check4_1a
        '
        Me.Check4_1a.Location = New System.Drawing.Point(80, 32)
        Me.Check4_1a.Name = "Check4_1a"
        Me.Check4_1a.Size = New System.Drawing.Size(192, 19)
        Me.Check4_1a.TabIndex = 125
        '
        'Check2_2a
        '
        Me.Check2_2a.Location = New System.Drawing.Point(64, 88)
        Me.Check2_2a.Name = "Check2_2a"
        Me.Check2_2a.Size = New System.Drawing.Size(496, 19)
        Me.Check2_2a.TabIndex = 129
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(560, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 19)
        Me.Label7.TabIndex = 128
        Me.Label7.Text = "）"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(56, 89)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(16, 19)
        Me.Label53.TabIndex = 127
        Me.Label53.Text = "（"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(40, 72)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(304, 19)
        Me.Label59.TabIndex = 126
        Me.Label59.Text = "ａ．鉄筋の間隔が適切ではない場所"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check2_1a
        '
        Me.Check2_1a.Location = New System.Drawing.Point(80, 32)
        Me.Check2_1a.Name = "Check2_1a"
        Me.Check2_1a.Size = New System.Drawing.Size(192, 19)
        Me.Check2_1a.TabIndex = 125
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(56, 33)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(24, 19)
        Me.Label32.TabIndex = 123
        Me.Label32.Text = "（＠"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pUmu1
        '
        Me.pUmu1.Controls.Add(Me.Check2_2a)
        Me.pUmu1.Controls.Add(Me.Label7)
        Me.pUmu1.Controls.Add(Me.Label53)
        Me.pUmu1.Controls.Add(Me.Label59)
        Me.pUmu1.Controls.Add(Me.Check2_1a)
        Me.pUmu1.Controls.Add(Me.Label31)
        Me.pUmu1.Controls.Add(Me.Label32)
        Me.pUmu1.Controls.Add(Me.Label20)
        Me.pUmu1.Controls.Add(Me.Check2_1)
        Me.pUmu1.Controls.Add(Me.Check2_2)
        Me.pUmu1.Location = New System.Drawing.Point(216, 32)
        Me.pUmu1.Name = "pUmu1"
        Me.pUmu1.Size = New System.Drawing.Size(576, 112)
        Me.pUmu1.TabIndex = 238
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(272, 32)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(48, 19)
        Me.Label31.TabIndex = 124
        Me.Label31.Text = "）㎜"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(40, 16)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(304, 19)
        Me.Label20.TabIndex = 122
        Me.Label20.Text = "ａ．鉄筋の間隔"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check2_1
        '
        Me.Check2_1.Location = New System.Drawing.Point(0, 0)
        Me.Check2_1.Name = "Check2_1"
        Me.Check2_1.Size = New System.Drawing.Size(344, 19)
        Me.Check2_1.TabIndex = 3
        Me.Check2_1.TabStop = True
        Me.Check2_1.Text = "ア　　鉄筋の間隔が設計図書以内"
        Me.Check2_1.UseVisualStyleBackColor = True
        '
        'Check2_2
        '
        Me.Check2_2.Location = New System.Drawing.Point(0, 56)
        Me.Check2_2.Name = "Check2_2"
        Me.Check2_2.Size = New System.Drawing.Size(344, 19)
        Me.Check2_2.TabIndex = 2
        Me.Check2_2.TabStop = True
        Me.Check2_2.Text = "イ　　鉄筋の間隔が設計図書を超える。（下表に記入）"
        Me.Check2_2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Location = New System.Drawing.Point(8, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(784, 1)
        Me.Label3.TabIndex = 237
        '
        'Check2_loc
        '
        Me.Check2_loc.Location = New System.Drawing.Point(280, 8)
        Me.Check2_loc.Name = "Check2_loc"
        Me.Check2_loc.Size = New System.Drawing.Size(512, 19)
        Me.Check2_loc.TabIndex = 236
        '
        'Bikou
        '
        Me.Bikou.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bikou.Location = New System.Drawing.Point(216, 1040)
        Me.Bikou.Multiline = True
        Me.Bikou.Name = "Bikou"
        Me.Bikou.Size = New System.Drawing.Size(576, 48)
        Me.Bikou.TabIndex = 235
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(8, 1048)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(200, 19)
        Me.Label24.TabIndex = 234
        Me.Label24.Text = "備考"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck1_1
        '
        Me.pCheck1_1.Location = New System.Drawing.Point(8, 8)
        Me.pCheck1_1.Name = "pCheck1_1"
        Me.pCheck1_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck1_1.TabIndex = 233
        Me.pCheck1_1.Text = "（１）鉄筋の本数及び間隔"
        Me.pCheck1_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(216, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 19)
        Me.Label15.TabIndex = 232
        Me.Label15.Text = "（調査位置）"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(0, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(200, 19)
        Me.Label6.TabIndex = 202
        Me.Label6.Text = "※調査対象住宅の状況により判断"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Select1_1
        '
        Me.Select1_1.Location = New System.Drawing.Point(0, 0)
        Me.Select1_1.Name = "Select1_1"
        Me.Select1_1.Size = New System.Drawing.Size(64, 19)
        Me.Select1_1.TabIndex = 3
        Me.Select1_1.TabStop = True
        Me.Select1_1.Text = "不要"
        Me.Select1_1.UseVisualStyleBackColor = True
        '
        'Select1_2
        '
        Me.Select1_2.Location = New System.Drawing.Point(0, 16)
        Me.Select1_2.Name = "Select1_2"
        Me.Select1_2.Size = New System.Drawing.Size(64, 19)
        Me.Select1_2.TabIndex = 2
        Me.Select1_2.TabStop = True
        Me.Select1_2.Text = "要"
        Me.Select1_2.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Controls.Add(Me.Select1_1)
        Me.Panel5.Controls.Add(Me.Select1_2)
        Me.Panel5.Location = New System.Drawing.Point(216, 48)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(576, 56)
        Me.Panel5.TabIndex = 231
        '
        'label
        '
        Me.label.Location = New System.Drawing.Point(8, 48)
        Me.label.Name = "label"
        Me.label.Size = New System.Drawing.Size(200, 19)
        Me.label.TabIndex = 230
        Me.label.Text = "鉄筋探査の要否"
        Me.label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'pResult
        '
        Me.pResult.Controls.Add(Me.Result4)
        Me.pResult.Controls.Add(Me.Result3)
        Me.pResult.Controls.Add(Me.Result2)
        Me.pResult.Controls.Add(Me.Result1)
        Me.pResult.Location = New System.Drawing.Point(216, 14)
        Me.pResult.Name = "pResult"
        Me.pResult.Size = New System.Drawing.Size(576, 19)
        Me.pResult.TabIndex = 229
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Location = New System.Drawing.Point(8, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(784, 1)
        Me.Label2.TabIndex = 228
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 19)
        Me.Label1.TabIndex = 227
        Me.Label1.Text = "劣化事象等"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.Location = New System.Drawing.Point(8, 536)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(784, 1)
        Me.Label22.TabIndex = 251
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(272, 32)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(48, 19)
        Me.Label28.TabIndex = 124
        Me.Label28.Text = "）㎜"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(56, 33)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(24, 19)
        Me.Label29.TabIndex = 123
        Me.Label29.Text = "（＠"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(40, 16)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(304, 19)
        Me.Label30.TabIndex = 122
        Me.Label30.Text = "ａ．鉄筋の間隔"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check4_1
        '
        Me.Check4_1.Location = New System.Drawing.Point(0, 0)
        Me.Check4_1.Name = "Check4_1"
        Me.Check4_1.Size = New System.Drawing.Size(344, 19)
        Me.Check4_1.TabIndex = 3
        Me.Check4_1.TabStop = True
        Me.Check4_1.Text = "ア　　鉄筋の間隔が設計図書以内"
        Me.Check4_1.UseVisualStyleBackColor = True
        '
        'Check4_2
        '
        Me.Check4_2.Location = New System.Drawing.Point(0, 56)
        Me.Check4_2.Name = "Check4_2"
        Me.Check4_2.Size = New System.Drawing.Size(344, 19)
        Me.Check4_2.TabIndex = 2
        Me.Check4_2.TabStop = True
        Me.Check4_2.Text = "イ　　鉄筋の間隔が設計図書を超える。（下表に記入）"
        Me.Check4_2.UseVisualStyleBackColor = True
        '
        'Check3_2a
        '
        Me.Check3_2a.Location = New System.Drawing.Point(64, 88)
        Me.Check3_2a.Name = "Check3_2a"
        Me.Check3_2a.Size = New System.Drawing.Size(496, 19)
        Me.Check3_2a.TabIndex = 129
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(560, 88)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(16, 19)
        Me.Label10.TabIndex = 128
        Me.Label10.Text = "）"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(56, 89)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(16, 19)
        Me.Label11.TabIndex = 127
        Me.Label11.Text = "（"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(40, 72)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(304, 19)
        Me.Label12.TabIndex = 126
        Me.Label12.Text = "ａ．鉄筋の間隔が適切ではない場所"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check3_1a
        '
        Me.Check3_1a.Location = New System.Drawing.Point(80, 32)
        Me.Check3_1a.Name = "Check3_1a"
        Me.Check3_1a.Size = New System.Drawing.Size(192, 19)
        Me.Check3_1a.TabIndex = 125
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(272, 32)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 19)
        Me.Label13.TabIndex = 124
        Me.Label13.Text = "）㎜"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck2_1
        '
        Me.pCheck2_1.Location = New System.Drawing.Point(8, 8)
        Me.pCheck2_1.Name = "pCheck2_1"
        Me.pCheck2_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck2_1.TabIndex = 243
        Me.pCheck2_1.Text = "（２）鉄筋の本数及び間隔"
        Me.pCheck2_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(56, 33)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(24, 19)
        Me.Label16.TabIndex = 123
        Me.Label16.Text = "（＠"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(40, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(304, 19)
        Me.Label17.TabIndex = 122
        Me.Label17.Text = "ａ．鉄筋の間隔"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check3_2
        '
        Me.Check3_2.Location = New System.Drawing.Point(0, 56)
        Me.Check3_2.Name = "Check3_2"
        Me.Check3_2.Size = New System.Drawing.Size(344, 19)
        Me.Check3_2.TabIndex = 2
        Me.Check3_2.TabStop = True
        Me.Check3_2.Text = "イ　　鉄筋の間隔が設計図書を超える。（下表に記入）"
        Me.Check3_2.UseVisualStyleBackColor = True
        '
        'pUmu3
        '
        Me.pUmu3.Controls.Add(Me.Check4_2a)
        Me.pUmu3.Controls.Add(Me.Label25)
        Me.pUmu3.Controls.Add(Me.Label26)
        Me.pUmu3.Controls.Add(Me.Label27)
        Me.pUmu3.Controls.Add(Me.Check4_1a)
        Me.pUmu3.Controls.Add(Me.Label28)
        Me.pUmu3.Controls.Add(Me.Label29)
        Me.pUmu3.Controls.Add(Me.Label30)
        Me.pUmu3.Controls.Add(Me.Check4_1)
        Me.pUmu3.Controls.Add(Me.Check4_2)
        Me.pUmu3.Location = New System.Drawing.Point(216, 32)
        Me.pUmu3.Name = "pUmu3"
        Me.pUmu3.Size = New System.Drawing.Size(576, 112)
        Me.pUmu3.TabIndex = 250
        '
        'Label9
        '
        Me.Label9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Location = New System.Drawing.Point(8, 392)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(784, 1)
        Me.Label9.TabIndex = 246
        '
        'pUmu2
        '
        Me.pUmu2.Controls.Add(Me.Check3_2a)
        Me.pUmu2.Controls.Add(Me.Label10)
        Me.pUmu2.Controls.Add(Me.Label11)
        Me.pUmu2.Controls.Add(Me.Label12)
        Me.pUmu2.Controls.Add(Me.Check3_1a)
        Me.pUmu2.Controls.Add(Me.Label13)
        Me.pUmu2.Controls.Add(Me.Label16)
        Me.pUmu2.Controls.Add(Me.Label17)
        Me.pUmu2.Controls.Add(Me.Check3_1)
        Me.pUmu2.Controls.Add(Me.Check3_2)
        Me.pUmu2.Location = New System.Drawing.Point(216, 32)
        Me.pUmu2.Name = "pUmu2"
        Me.pUmu2.Size = New System.Drawing.Size(576, 112)
        Me.pUmu2.TabIndex = 245
        '
        'Check3_1
        '
        Me.Check3_1.Location = New System.Drawing.Point(0, 0)
        Me.Check3_1.Name = "Check3_1"
        Me.Check3_1.Size = New System.Drawing.Size(344, 19)
        Me.Check3_1.TabIndex = 3
        Me.Check3_1.TabStop = True
        Me.Check3_1.Text = "ア　　鉄筋の間隔が設計図書以内"
        Me.Check3_1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(200, 19)
        Me.Label5.TabIndex = 241
        Me.Label5.Text = "　　 （鉄筋の本数及び間隔） "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(200, 19)
        Me.Label4.TabIndex = 240
        Me.Label4.Text = "　　 鉄筋探査機による調査"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Location = New System.Drawing.Point(8, 240)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(784, 1)
        Me.Label8.TabIndex = 239
        '
        'pSel1
        '
        Me.pSel1.Controls.Add(Me.pUmu1)
        Me.pSel1.Controls.Add(Me.Check2_loc)
        Me.pSel1.Controls.Add(Me.pCheck1_1)
        Me.pSel1.Controls.Add(Me.Label15)
        Me.pSel1.Location = New System.Drawing.Point(0, 112)
        Me.pSel1.Name = "pSel1"
        Me.pSel1.Size = New System.Drawing.Size(800, 152)
        Me.pSel1.TabIndex = 267
        '
        'pSel6
        '
        Me.pSel6.Controls.Add(Me.pCheck6_1)
        Me.pSel6.Controls.Add(Me.pUmu6)
        Me.pSel6.Controls.Add(Me.Check7_loc)
        Me.pSel6.Controls.Add(Me.Label63)
        Me.pSel6.Location = New System.Drawing.Point(0, 872)
        Me.pSel6.Name = "pSel6"
        Me.pSel6.Size = New System.Drawing.Size(800, 152)
        Me.pSel6.TabIndex = 268
        '
        'pSel5
        '
        Me.pSel5.Controls.Add(Me.pUmu5)
        Me.pSel5.Controls.Add(Me.Check6_loc)
        Me.pSel5.Controls.Add(Me.pCheck5_1)
        Me.pSel5.Controls.Add(Me.Label52)
        Me.pSel5.Location = New System.Drawing.Point(0, 720)
        Me.pSel5.Name = "pSel5"
        Me.pSel5.Size = New System.Drawing.Size(800, 152)
        Me.pSel5.TabIndex = 269
        '
        'pSel4
        '
        Me.pSel4.Controls.Add(Me.Check5_loc)
        Me.pSel4.Controls.Add(Me.pCheck4_1)
        Me.pSel4.Controls.Add(Me.Label43)
        Me.pSel4.Controls.Add(Me.pUmu4)
        Me.pSel4.Location = New System.Drawing.Point(0, 568)
        Me.pSel4.Name = "pSel4"
        Me.pSel4.Size = New System.Drawing.Size(800, 152)
        Me.pSel4.TabIndex = 270
        '
        'pSel3
        '
        Me.pSel3.Controls.Add(Me.Check4_loc)
        Me.pSel3.Controls.Add(Me.pCheck3_1)
        Me.pSel3.Controls.Add(Me.Label34)
        Me.pSel3.Controls.Add(Me.pUmu3)
        Me.pSel3.Location = New System.Drawing.Point(0, 416)
        Me.pSel3.Name = "pSel3"
        Me.pSel3.Size = New System.Drawing.Size(800, 152)
        Me.pSel3.TabIndex = 271
        '
        'pSel2
        '
        Me.pSel2.Controls.Add(Me.Check3_loc)
        Me.pSel2.Controls.Add(Me.Label21)
        Me.pSel2.Controls.Add(Me.pCheck2_1)
        Me.pSel2.Controls.Add(Me.pUmu2)
        Me.pSel2.Location = New System.Drawing.Point(0, 264)
        Me.pSel2.Name = "pSel2"
        Me.pSel2.Size = New System.Drawing.Size(800, 152)
        Me.pSel2.TabIndex = 272
        '
        'Check3_loc
        '
        Me.Check3_loc.Location = New System.Drawing.Point(280, 8)
        Me.Check3_loc.Name = "Check3_loc"
        Me.Check3_loc.Size = New System.Drawing.Size(512, 19)
        Me.Check3_loc.TabIndex = 247
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(216, 8)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(72, 19)
        Me.Label21.TabIndex = 246
        Me.Label21.Text = "（調査位置）"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cldTypeA09
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(800, 1100)
        Me.Controls.Add(Me.pSel2)
        Me.Controls.Add(Me.pSel3)
        Me.Controls.Add(Me.pSel4)
        Me.Controls.Add(Me.pSel5)
        Me.Controls.Add(Me.pSel6)
        Me.Controls.Add(Me.pSel1)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Bikou)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.label)
        Me.Controls.Add(Me.pResult)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label8)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "cldTypeA09"
        Me.pUmu5.ResumeLayout(False)
        Me.pUmu5.PerformLayout()
        Me.pUmu4.ResumeLayout(False)
        Me.pUmu4.PerformLayout()
        Me.pUmu6.ResumeLayout(False)
        Me.pUmu6.PerformLayout()
        Me.pUmu1.ResumeLayout(False)
        Me.pUmu1.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.pResult.ResumeLayout(False)
        Me.pUmu3.ResumeLayout(False)
        Me.pUmu3.PerformLayout()
        Me.pUmu2.ResumeLayout(False)
        Me.pUmu2.PerformLayout()
        Me.pSel1.ResumeLayout(False)
        Me.pSel1.PerformLayout()
        Me.pSel6.ResumeLayout(False)
        Me.pSel6.PerformLayout()
        Me.pSel5.ResumeLayout(False)
        Me.pSel5.PerformLayout()
        Me.pSel4.ResumeLayout(False)
        Me.pSel4.PerformLayout()
        Me.pSel3.ResumeLayout(False)
        Me.pSel3.PerformLayout()
        Me.pSel2.ResumeLayout(False)
        Me.pSel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Check6_2a As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents pUmu5 As System.Windows.Forms.Panel
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Check6_1a As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Check6_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check6_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Check5_loc As System.Windows.Forms.TextBox
    Friend WithEvents pCheck4_1 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Check5_2a As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents pCheck3_1 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Check5_1a As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Check5_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check5_2 As System.Windows.Forms.RadioButton
    Friend WithEvents pCheck6_1 As System.Windows.Forms.Label
    Friend WithEvents Check4_loc As System.Windows.Forms.TextBox
    Friend WithEvents Check4_2a As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents pUmu4 As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents pUmu6 As System.Windows.Forms.Panel
    Friend WithEvents Check7_2a As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Check7_1a As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Check7_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check7_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Check7_loc As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Check6_loc As System.Windows.Forms.TextBox
    Friend WithEvents pCheck5_1 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Check4_1a As System.Windows.Forms.TextBox
    Friend WithEvents Check2_2a As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Check2_1a As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents pUmu1 As System.Windows.Forms.Panel
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Check2_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check2_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Check2_loc As System.Windows.Forms.TextBox
    Friend WithEvents Bikou As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents pCheck1_1 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Select1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Select1_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents label As System.Windows.Forms.Label
    Friend WithEvents Result4 As System.Windows.Forms.RadioButton
    Friend WithEvents Result3 As System.Windows.Forms.RadioButton
    Friend WithEvents Result2 As System.Windows.Forms.RadioButton
    Friend WithEvents Result1 As System.Windows.Forms.RadioButton
    Friend WithEvents pResult As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Check4_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check4_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Check3_2a As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Check3_1a As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents pCheck2_1 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Check3_2 As System.Windows.Forms.RadioButton
    Friend WithEvents pUmu3 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents pUmu2 As System.Windows.Forms.Panel
    Friend WithEvents Check3_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents pSel1 As System.Windows.Forms.Panel
    Friend WithEvents pSel6 As System.Windows.Forms.Panel
    Friend WithEvents pSel5 As System.Windows.Forms.Panel
    Friend WithEvents pSel4 As System.Windows.Forms.Panel
    Friend WithEvents pSel3 As System.Windows.Forms.Panel
    Friend WithEvents pSel2 As System.Windows.Forms.Panel
    Friend WithEvents Check3_loc As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label

End Class
