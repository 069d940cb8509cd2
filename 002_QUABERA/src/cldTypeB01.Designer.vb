<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cldTypeB01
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
        Me.Check2_b = New System.Windows.Forms.TextBox()
        Me.pUmu4 = New System.Windows.Forms.Panel()
        Me.Check5_1 = New System.Windows.Forms.RadioButton()
        Me.Check5_2 = New System.Windows.Forms.RadioButton()
        Me.pCheck4_2 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.pUmu5 = New System.Windows.Forms.Panel()
        Me.Check6_1 = New System.Windows.Forms.RadioButton()
        Me.Check6_2 = New System.Windows.Forms.RadioButton()
        Me.pCheck5_1 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.pCheck4_1 = New System.Windows.Forms.Label()
        Me.pSel5 = New System.Windows.Forms.Panel()
        Me.Check6_a_N = New System.Windows.Forms.CheckBox()
        Me.Check6_a_S = New System.Windows.Forms.CheckBox()
        Me.Check6_a_W = New System.Windows.Forms.CheckBox()
        Me.Check6_a_E = New System.Windows.Forms.CheckBox()
        Me.pSel4 = New System.Windows.Forms.Panel()
        Me.Check5_a_N = New System.Windows.Forms.CheckBox()
        Me.Check5_a_S = New System.Windows.Forms.CheckBox()
        Me.Check5_a_W = New System.Windows.Forms.CheckBox()
        Me.Check5_a_E = New System.Windows.Forms.CheckBox()
        Me.pSel3 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Check4_c_1 = New System.Windows.Forms.RadioButton()
        Me.Check4_c_2 = New System.Windows.Forms.RadioButton()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Check4_b_1 = New System.Windows.Forms.RadioButton()
        Me.Check4_b_2 = New System.Windows.Forms.RadioButton()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Check4_a_N = New System.Windows.Forms.CheckBox()
        Me.Check4_a_S = New System.Windows.Forms.CheckBox()
        Me.Check4_a_W = New System.Windows.Forms.CheckBox()
        Me.Check4_a_E = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.pUmu3 = New System.Windows.Forms.Panel()
        Me.Check4_1 = New System.Windows.Forms.RadioButton()
        Me.Check4_2 = New System.Windows.Forms.RadioButton()
        Me.pCheck3_1 = New System.Windows.Forms.Label()
        Me.pSel2 = New System.Windows.Forms.Panel()
        Me.Check3_a_N = New System.Windows.Forms.CheckBox()
        Me.Check3_a_S = New System.Windows.Forms.CheckBox()
        Me.Check3_a_W = New System.Windows.Forms.CheckBox()
        Me.Check3_a_E = New System.Windows.Forms.CheckBox()
        Me.Check3_b = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.pUmu2 = New System.Windows.Forms.Panel()
        Me.Check3_1 = New System.Windows.Forms.RadioButton()
        Me.Check3_2 = New System.Windows.Forms.RadioButton()
        Me.pCheck2_1 = New System.Windows.Forms.Label()
        Me.pSel1 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Check2_a_N = New System.Windows.Forms.CheckBox()
        Me.Check2_a_S = New System.Windows.Forms.CheckBox()
        Me.Check2_a_W = New System.Windows.Forms.CheckBox()
        Me.Check2_a_E = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pUmu1 = New System.Windows.Forms.Panel()
        Me.Check2_1 = New System.Windows.Forms.RadioButton()
        Me.Check2_2 = New System.Windows.Forms.RadioButton()
        Me.pCheck1_1 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Bikou = New System.Windows.Forms.TextBox()
        Me.Select1_1 = New System.Windows.Forms.RadioButton()
        Me.Select1_2 = New System.Windows.Forms.RadioButton()
        Me.Select1_3 = New System.Windows.Forms.RadioButton()
        Me.Result4 = New System.Windows.Forms.RadioButton()
        Me.Result3 = New System.Windows.Forms.RadioButton()
        Me.Result2 = New System.Windows.Forms.RadioButton()
        Me.Result1 = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.pResult = New System.Windows.Forms.Panel()
        Me.label = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pUmu4.SuspendLayout()
        Me.pUmu5.SuspendLayout()
        Me.pSel5.SuspendLayout()
        Me.pSel4.SuspendLayout()
        Me.pSel3.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.pUmu3.SuspendLayout()
        Me.pSel2.SuspendLayout()
        Me.pUmu2.SuspendLayout()
        Me.pSel1.SuspendLayout()
        Me.pUmu1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.pResult.SuspendLayout()
        Me.SuspendLayout()
        '
        'Check2_b
        '
        Me.Check2_b.Location = New System.Drawing.Point(280, 104)
        Me.Check2_b.Name = "Check2_b"
        Me.Check2_b.Size = New System.Drawing.Size(224, 19)
        Me.Check2_b.TabIndex = 65
        '
        'pUmu4
        '
        Me.pUmu4.Controls.Add(Me.Check5_1)
        Me.pUmu4.Controls.Add(Me.Check5_2)
        Me.pUmu4.Location = New System.Drawing.Point(216, 8)
        Me.pUmu4.Name = "pUmu4"
        Me.pUmu4.Size = New System.Drawing.Size(576, 40)
        Me.pUmu4.TabIndex = 94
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
        'pCheck4_2
        '
        Me.pCheck4_2.Location = New System.Drawing.Point(8, 24)
        Me.pCheck4_2.Name = "pCheck4_2"
        Me.pCheck4_2.Size = New System.Drawing.Size(200, 19)
        Me.pCheck4_2.TabIndex = 93
        Me.pCheck4_2.Text = "　　又は欠損（白華を含む）"
        Me.pCheck4_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(256, 48)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(304, 19)
        Me.Label20.TabIndex = 95
        Me.Label20.Text = "ａ．さび汁を伴うひび割れ又は欠損が確認された場所"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pUmu5
        '
        Me.pUmu5.Controls.Add(Me.Check6_1)
        Me.pUmu5.Controls.Add(Me.Check6_2)
        Me.pUmu5.Location = New System.Drawing.Point(216, 8)
        Me.pUmu5.Name = "pUmu5"
        Me.pUmu5.Size = New System.Drawing.Size(576, 40)
        Me.pUmu5.TabIndex = 101
        '
        'Check6_1
        '
        Me.Check6_1.Location = New System.Drawing.Point(0, 0)
        Me.Check6_1.Name = "Check6_1"
        Me.Check6_1.Size = New System.Drawing.Size(344, 19)
        Me.Check6_1.TabIndex = 3
        Me.Check6_1.TabStop = True
        Me.Check6_1.Text = "ア　　無し"
        Me.Check6_1.UseVisualStyleBackColor = True
        '
        'Check6_2
        '
        Me.Check6_2.Location = New System.Drawing.Point(0, 16)
        Me.Check6_2.Name = "Check6_2"
        Me.Check6_2.Size = New System.Drawing.Size(344, 19)
        Me.Check6_2.TabIndex = 2
        Me.Check6_2.TabStop = True
        Me.Check6_2.Text = "イ　　有り（下表に記入）"
        Me.Check6_2.UseVisualStyleBackColor = True
        '
        'pCheck5_1
        '
        Me.pCheck5_1.Location = New System.Drawing.Point(8, 8)
        Me.pCheck5_1.Name = "pCheck5_1"
        Me.pCheck5_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck5_1.TabIndex = 100
        Me.pCheck5_1.Text = "（５）鉄筋の露出"
        Me.pCheck5_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(256, 48)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(304, 19)
        Me.Label22.TabIndex = 102
        Me.Label22.Text = "ａ．鉄筋の露出が確認された場所"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pCheck4_1
        '
        Me.pCheck4_1.Location = New System.Drawing.Point(8, 8)
        Me.pCheck4_1.Name = "pCheck4_1"
        Me.pCheck4_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck4_1.TabIndex = 92
        Me.pCheck4_1.Text = "（４）さび汁を伴うひび割れ"
        Me.pCheck4_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pSel5
        '
        Me.pSel5.Controls.Add(Me.Check6_a_N)
        Me.pSel5.Controls.Add(Me.Check6_a_S)
        Me.pSel5.Controls.Add(Me.Check6_a_W)
        Me.pSel5.Controls.Add(Me.Check6_a_E)
        Me.pSel5.Controls.Add(Me.Label22)
        Me.pSel5.Controls.Add(Me.pUmu5)
        Me.pSel5.Controls.Add(Me.pCheck5_1)
        Me.pSel5.Location = New System.Drawing.Point(0, 608)
        Me.pSel5.Name = "pSel5"
        Me.pSel5.Size = New System.Drawing.Size(800, 88)
        Me.pSel5.TabIndex = 135
        '
        'Check6_a_N
        '
        Me.Check6_a_N.Location = New System.Drawing.Point(468, 64)
        Me.Check6_a_N.Name = "Check6_a_N"
        Me.Check6_a_N.Size = New System.Drawing.Size(56, 19)
        Me.Check6_a_N.TabIndex = 131
        Me.Check6_a_N.Text = "北面"
        Me.Check6_a_N.UseVisualStyleBackColor = True
        '
        'Check6_a_S
        '
        Me.Check6_a_S.Location = New System.Drawing.Point(404, 64)
        Me.Check6_a_S.Name = "Check6_a_S"
        Me.Check6_a_S.Size = New System.Drawing.Size(56, 19)
        Me.Check6_a_S.TabIndex = 130
        Me.Check6_a_S.Text = "南面"
        Me.Check6_a_S.UseVisualStyleBackColor = True
        '
        'Check6_a_W
        '
        Me.Check6_a_W.Location = New System.Drawing.Point(340, 64)
        Me.Check6_a_W.Name = "Check6_a_W"
        Me.Check6_a_W.Size = New System.Drawing.Size(56, 19)
        Me.Check6_a_W.TabIndex = 129
        Me.Check6_a_W.Text = "西面"
        Me.Check6_a_W.UseVisualStyleBackColor = True
        '
        'Check6_a_E
        '
        Me.Check6_a_E.Location = New System.Drawing.Point(276, 64)
        Me.Check6_a_E.Name = "Check6_a_E"
        Me.Check6_a_E.Size = New System.Drawing.Size(56, 19)
        Me.Check6_a_E.TabIndex = 128
        Me.Check6_a_E.Text = "東面"
        Me.Check6_a_E.UseVisualStyleBackColor = True
        '
        'pSel4
        '
        Me.pSel4.Controls.Add(Me.Check5_a_N)
        Me.pSel4.Controls.Add(Me.Check5_a_S)
        Me.pSel4.Controls.Add(Me.Check5_a_W)
        Me.pSel4.Controls.Add(Me.Check5_a_E)
        Me.pSel4.Controls.Add(Me.Label20)
        Me.pSel4.Controls.Add(Me.pUmu4)
        Me.pSel4.Controls.Add(Me.pCheck4_2)
        Me.pSel4.Controls.Add(Me.pCheck4_1)
        Me.pSel4.Location = New System.Drawing.Point(0, 520)
        Me.pSel4.Name = "pSel4"
        Me.pSel4.Size = New System.Drawing.Size(800, 88)
        Me.pSel4.TabIndex = 134
        '
        'Check5_a_N
        '
        Me.Check5_a_N.Location = New System.Drawing.Point(464, 64)
        Me.Check5_a_N.Name = "Check5_a_N"
        Me.Check5_a_N.Size = New System.Drawing.Size(56, 19)
        Me.Check5_a_N.TabIndex = 127
        Me.Check5_a_N.Text = "北面"
        Me.Check5_a_N.UseVisualStyleBackColor = True
        '
        'Check5_a_S
        '
        Me.Check5_a_S.Location = New System.Drawing.Point(400, 64)
        Me.Check5_a_S.Name = "Check5_a_S"
        Me.Check5_a_S.Size = New System.Drawing.Size(56, 19)
        Me.Check5_a_S.TabIndex = 126
        Me.Check5_a_S.Text = "南面"
        Me.Check5_a_S.UseVisualStyleBackColor = True
        '
        'Check5_a_W
        '
        Me.Check5_a_W.Location = New System.Drawing.Point(336, 64)
        Me.Check5_a_W.Name = "Check5_a_W"
        Me.Check5_a_W.Size = New System.Drawing.Size(56, 19)
        Me.Check5_a_W.TabIndex = 125
        Me.Check5_a_W.Text = "西面"
        Me.Check5_a_W.UseVisualStyleBackColor = True
        '
        'Check5_a_E
        '
        Me.Check5_a_E.Location = New System.Drawing.Point(272, 64)
        Me.Check5_a_E.Name = "Check5_a_E"
        Me.Check5_a_E.Size = New System.Drawing.Size(56, 19)
        Me.Check5_a_E.TabIndex = 124
        Me.Check5_a_E.Text = "東面"
        Me.Check5_a_E.UseVisualStyleBackColor = True
        '
        'pSel3
        '
        Me.pSel3.Controls.Add(Me.Panel7)
        Me.pSel3.Controls.Add(Me.Label17)
        Me.pSel3.Controls.Add(Me.Panel6)
        Me.pSel3.Controls.Add(Me.Label16)
        Me.pSel3.Controls.Add(Me.Check4_a_N)
        Me.pSel3.Controls.Add(Me.Check4_a_S)
        Me.pSel3.Controls.Add(Me.Check4_a_W)
        Me.pSel3.Controls.Add(Me.Check4_a_E)
        Me.pSel3.Controls.Add(Me.Label15)
        Me.pSel3.Controls.Add(Me.pUmu3)
        Me.pSel3.Controls.Add(Me.pCheck3_1)
        Me.pSel3.Location = New System.Drawing.Point(0, 352)
        Me.pSel3.Name = "pSel3"
        Me.pSel3.Size = New System.Drawing.Size(800, 168)
        Me.pSel3.TabIndex = 133
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Check4_c_1)
        Me.Panel7.Controls.Add(Me.Check4_c_2)
        Me.Panel7.Location = New System.Drawing.Point(272, 144)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(520, 19)
        Me.Panel7.TabIndex = 91
        '
        'Check4_c_1
        '
        Me.Check4_c_1.Location = New System.Drawing.Point(0, 0)
        Me.Check4_c_1.Name = "Check4_c_1"
        Me.Check4_c_1.Size = New System.Drawing.Size(104, 19)
        Me.Check4_c_1.TabIndex = 3
        Me.Check4_c_1.TabStop = True
        Me.Check4_c_1.Text = "ア　　ない"
        Me.Check4_c_1.UseVisualStyleBackColor = True
        '
        'Check4_c_2
        '
        Me.Check4_c_2.Location = New System.Drawing.Point(128, 0)
        Me.Check4_c_2.Name = "Check4_c_2"
        Me.Check4_c_2.Size = New System.Drawing.Size(112, 19)
        Me.Check4_c_2.TabIndex = 2
        Me.Check4_c_2.TabStop = True
        Me.Check4_c_2.Text = "イ　　ある"
        Me.Check4_c_2.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(256, 128)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(200, 19)
        Me.Label17.TabIndex = 90
        Me.Label17.Text = "ｃ．広範囲に及ぶ欠損の有無"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Check4_b_1)
        Me.Panel6.Controls.Add(Me.Check4_b_2)
        Me.Panel6.Location = New System.Drawing.Point(272, 104)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(520, 19)
        Me.Panel6.TabIndex = 89
        '
        'Check4_b_1
        '
        Me.Check4_b_1.Location = New System.Drawing.Point(0, 0)
        Me.Check4_b_1.Name = "Check4_b_1"
        Me.Check4_b_1.Size = New System.Drawing.Size(104, 19)
        Me.Check4_b_1.TabIndex = 3
        Me.Check4_b_1.TabStop = True
        Me.Check4_b_1.Text = "ア　　ない"
        Me.Check4_b_1.UseVisualStyleBackColor = True
        '
        'Check4_b_2
        '
        Me.Check4_b_2.Location = New System.Drawing.Point(128, 0)
        Me.Check4_b_2.Name = "Check4_b_2"
        Me.Check4_b_2.Size = New System.Drawing.Size(112, 19)
        Me.Check4_b_2.TabIndex = 2
        Me.Check4_b_2.TabStop = True
        Me.Check4_b_2.Text = "イ　　ある"
        Me.Check4_b_2.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(256, 88)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(200, 19)
        Me.Label16.TabIndex = 88
        Me.Label16.Text = "ｂ．広範囲に及ぶひび割れの有無"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check4_a_N
        '
        Me.Check4_a_N.Location = New System.Drawing.Point(464, 64)
        Me.Check4_a_N.Name = "Check4_a_N"
        Me.Check4_a_N.Size = New System.Drawing.Size(56, 19)
        Me.Check4_a_N.TabIndex = 87
        Me.Check4_a_N.Text = "北面"
        Me.Check4_a_N.UseVisualStyleBackColor = True
        '
        'Check4_a_S
        '
        Me.Check4_a_S.Location = New System.Drawing.Point(400, 64)
        Me.Check4_a_S.Name = "Check4_a_S"
        Me.Check4_a_S.Size = New System.Drawing.Size(56, 19)
        Me.Check4_a_S.TabIndex = 86
        Me.Check4_a_S.Text = "南面"
        Me.Check4_a_S.UseVisualStyleBackColor = True
        '
        'Check4_a_W
        '
        Me.Check4_a_W.Location = New System.Drawing.Point(336, 64)
        Me.Check4_a_W.Name = "Check4_a_W"
        Me.Check4_a_W.Size = New System.Drawing.Size(56, 19)
        Me.Check4_a_W.TabIndex = 85
        Me.Check4_a_W.Text = "西面"
        Me.Check4_a_W.UseVisualStyleBackColor = True
        '
        'Check4_a_E
        '
        Me.Check4_a_E.Location = New System.Drawing.Point(272, 64)
        Me.Check4_a_E.Name = "Check4_a_E"
        Me.Check4_a_E.Size = New System.Drawing.Size(56, 19)
        Me.Check4_a_E.TabIndex = 84
        Me.Check4_a_E.Text = "東面"
        Me.Check4_a_E.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(256, 48)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(200, 19)
        Me.Label15.TabIndex = 83
        Me.Label15.Text = "ａ．著しい劣化が確認された場所"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pUmu3
        '
        Me.pUmu3.Controls.Add(Me.Check4_1)
        Me.pUmu3.Controls.Add(Me.Check4_2)
        Me.pUmu3.Location = New System.Drawing.Point(216, 8)
        Me.pUmu3.Name = "pUmu3"
        Me.pUmu3.Size = New System.Drawing.Size(576, 40)
        Me.pUmu3.TabIndex = 82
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
        'pCheck3_1
        '
        Me.pCheck3_1.Location = New System.Drawing.Point(8, 8)
        Me.pCheck3_1.Name = "pCheck3_1"
        Me.pCheck3_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck3_1.TabIndex = 81
        Me.pCheck3_1.Text = "（３）コンクリートの著しい劣化"
        Me.pCheck3_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pSel2
        '
        Me.pSel2.Controls.Add(Me.Check3_a_N)
        Me.pSel2.Controls.Add(Me.Check3_a_S)
        Me.pSel2.Controls.Add(Me.Check3_a_W)
        Me.pSel2.Controls.Add(Me.Check3_a_E)
        Me.pSel2.Controls.Add(Me.Check3_b)
        Me.pSel2.Controls.Add(Me.Label10)
        Me.pSel2.Controls.Add(Me.Label11)
        Me.pSel2.Controls.Add(Me.Label12)
        Me.pSel2.Controls.Add(Me.Label13)
        Me.pSel2.Controls.Add(Me.pUmu2)
        Me.pSel2.Controls.Add(Me.pCheck2_1)
        Me.pSel2.Location = New System.Drawing.Point(0, 224)
        Me.pSel2.Name = "pSel2"
        Me.pSel2.Size = New System.Drawing.Size(800, 128)
        Me.pSel2.TabIndex = 132
        '
        'Check3_a_N
        '
        Me.Check3_a_N.Location = New System.Drawing.Point(464, 64)
        Me.Check3_a_N.Name = "Check3_a_N"
        Me.Check3_a_N.Size = New System.Drawing.Size(56, 19)
        Me.Check3_a_N.TabIndex = 80
        Me.Check3_a_N.Text = "北面"
        Me.Check3_a_N.UseVisualStyleBackColor = True
        '
        'Check3_a_S
        '
        Me.Check3_a_S.Location = New System.Drawing.Point(400, 64)
        Me.Check3_a_S.Name = "Check3_a_S"
        Me.Check3_a_S.Size = New System.Drawing.Size(56, 19)
        Me.Check3_a_S.TabIndex = 79
        Me.Check3_a_S.Text = "南面"
        Me.Check3_a_S.UseVisualStyleBackColor = True
        '
        'Check3_a_W
        '
        Me.Check3_a_W.Location = New System.Drawing.Point(336, 64)
        Me.Check3_a_W.Name = "Check3_a_W"
        Me.Check3_a_W.Size = New System.Drawing.Size(56, 19)
        Me.Check3_a_W.TabIndex = 78
        Me.Check3_a_W.Text = "西面"
        Me.Check3_a_W.UseVisualStyleBackColor = True
        '
        'Check3_a_E
        '
        Me.Check3_a_E.Location = New System.Drawing.Point(272, 64)
        Me.Check3_a_E.Name = "Check3_a_E"
        Me.Check3_a_E.Size = New System.Drawing.Size(56, 19)
        Me.Check3_a_E.TabIndex = 77
        Me.Check3_a_E.Text = "東面"
        Me.Check3_a_E.UseVisualStyleBackColor = True
        '
        'Check3_b
        '
        Me.Check3_b.Location = New System.Drawing.Point(280, 104)
        Me.Check3_b.Name = "Check3_b"
        Me.Check3_b.Size = New System.Drawing.Size(224, 19)
        Me.Check3_b.TabIndex = 76
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(504, 104)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 19)
        Me.Label10.TabIndex = 75
        Me.Label10.Text = "）㎜"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(272, 104)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(16, 19)
        Me.Label11.TabIndex = 74
        Me.Label11.Text = "（"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(256, 88)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(200, 19)
        Me.Label12.TabIndex = 73
        Me.Label12.Text = "ｂ．最大欠損の深さ"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(256, 48)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(200, 19)
        Me.Label13.TabIndex = 68
        Me.Label13.Text = "ａ．欠損が確認された場所"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pUmu2
        '
        Me.pUmu2.Controls.Add(Me.Check3_1)
        Me.pUmu2.Controls.Add(Me.Check3_2)
        Me.pUmu2.Location = New System.Drawing.Point(216, 8)
        Me.pUmu2.Name = "pUmu2"
        Me.pUmu2.Size = New System.Drawing.Size(576, 40)
        Me.pUmu2.TabIndex = 67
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
        'pCheck2_1
        '
        Me.pCheck2_1.Location = New System.Drawing.Point(8, 8)
        Me.pCheck2_1.Name = "pCheck2_1"
        Me.pCheck2_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck2_1.TabIndex = 66
        Me.pCheck2_1.Text = "（２）深さ２０㎜以上の欠損"
        Me.pCheck2_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pSel1
        '
        Me.pSel1.Controls.Add(Me.Check2_b)
        Me.pSel1.Controls.Add(Me.Label8)
        Me.pSel1.Controls.Add(Me.Label7)
        Me.pSel1.Controls.Add(Me.Label6)
        Me.pSel1.Controls.Add(Me.Check2_a_N)
        Me.pSel1.Controls.Add(Me.Check2_a_S)
        Me.pSel1.Controls.Add(Me.Check2_a_W)
        Me.pSel1.Controls.Add(Me.Check2_a_E)
        Me.pSel1.Controls.Add(Me.Label5)
        Me.pSel1.Controls.Add(Me.pUmu1)
        Me.pSel1.Controls.Add(Me.pCheck1_1)
        Me.pSel1.Location = New System.Drawing.Point(0, 98)
        Me.pSel1.Name = "pSel1"
        Me.pSel1.Size = New System.Drawing.Size(800, 126)
        Me.pSel1.TabIndex = 131
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(504, 104)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 19)
        Me.Label8.TabIndex = 64
        Me.Label8.Text = "）㎜"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(272, 104)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 19)
        Me.Label7.TabIndex = 63
        Me.Label7.Text = "（"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(256, 88)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(200, 19)
        Me.Label6.TabIndex = 62
        Me.Label6.Text = "ｂ．最大のひび割れ幅"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check2_a_N
        '
        Me.Check2_a_N.Location = New System.Drawing.Point(464, 64)
        Me.Check2_a_N.Name = "Check2_a_N"
        Me.Check2_a_N.Size = New System.Drawing.Size(56, 19)
        Me.Check2_a_N.TabIndex = 61
        Me.Check2_a_N.Text = "北面"
        Me.Check2_a_N.UseVisualStyleBackColor = True
        '
        'Check2_a_S
        '
        Me.Check2_a_S.Location = New System.Drawing.Point(400, 64)
        Me.Check2_a_S.Name = "Check2_a_S"
        Me.Check2_a_S.Size = New System.Drawing.Size(56, 19)
        Me.Check2_a_S.TabIndex = 60
        Me.Check2_a_S.Text = "南面"
        Me.Check2_a_S.UseVisualStyleBackColor = True
        '
        'Check2_a_W
        '
        Me.Check2_a_W.Location = New System.Drawing.Point(336, 64)
        Me.Check2_a_W.Name = "Check2_a_W"
        Me.Check2_a_W.Size = New System.Drawing.Size(56, 19)
        Me.Check2_a_W.TabIndex = 59
        Me.Check2_a_W.Text = "西面"
        Me.Check2_a_W.UseVisualStyleBackColor = True
        '
        'Check2_a_E
        '
        Me.Check2_a_E.Location = New System.Drawing.Point(272, 64)
        Me.Check2_a_E.Name = "Check2_a_E"
        Me.Check2_a_E.Size = New System.Drawing.Size(56, 19)
        Me.Check2_a_E.TabIndex = 58
        Me.Check2_a_E.Text = "東面"
        Me.Check2_a_E.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(256, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(200, 19)
        Me.Label5.TabIndex = 57
        Me.Label5.Text = "ａ．ひび割れが確認された場所"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pUmu1
        '
        Me.pUmu1.Controls.Add(Me.Check2_1)
        Me.pUmu1.Controls.Add(Me.Check2_2)
        Me.pUmu1.Location = New System.Drawing.Point(216, 8)
        Me.pUmu1.Name = "pUmu1"
        Me.pUmu1.Size = New System.Drawing.Size(576, 40)
        Me.pUmu1.TabIndex = 56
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
        'pCheck1_1
        '
        Me.pCheck1_1.Location = New System.Drawing.Point(8, 8)
        Me.pCheck1_1.Name = "pCheck1_1"
        Me.pCheck1_1.Size = New System.Drawing.Size(200, 19)
        Me.pCheck1_1.TabIndex = 55
        Me.pCheck1_1.Text = "（１）幅０.５㎜以上のひび割れ"
        Me.pCheck1_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Location = New System.Drawing.Point(8, 704)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(784, 1)
        Me.Label23.TabIndex = 128
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(8, 712)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(200, 19)
        Me.Label24.TabIndex = 129
        Me.Label24.Text = "備考"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bikou
        '
        Me.Bikou.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bikou.Location = New System.Drawing.Point(216, 712)
        Me.Bikou.Multiline = True
        Me.Bikou.Name = "Bikou"
        Me.Bikou.Size = New System.Drawing.Size(576, 144)
        Me.Bikou.TabIndex = 130
        '
        'Select1_1
        '
        Me.Select1_1.Location = New System.Drawing.Point(0, 0)
        Me.Select1_1.Name = "Select1_1"
        Me.Select1_1.Size = New System.Drawing.Size(344, 19)
        Me.Select1_1.TabIndex = 3
        Me.Select1_1.TabStop = True
        Me.Select1_1.Text = "ア　　コンクリート仕上げ"
        Me.Select1_1.UseVisualStyleBackColor = True
        '
        'Select1_2
        '
        Me.Select1_2.Location = New System.Drawing.Point(0, 16)
        Me.Select1_2.Name = "Select1_2"
        Me.Select1_2.Size = New System.Drawing.Size(344, 19)
        Me.Select1_2.TabIndex = 2
        Me.Select1_2.TabStop = True
        Me.Select1_2.Text = "イ　　モルタル仕上その他の塗り仕上げ"
        Me.Select1_2.UseVisualStyleBackColor = True
        '
        'Select1_3
        '
        Me.Select1_3.Location = New System.Drawing.Point(0, 32)
        Me.Select1_3.Name = "Select1_3"
        Me.Select1_3.Size = New System.Drawing.Size(344, 19)
        Me.Select1_3.TabIndex = 1
        Me.Select1_3.TabStop = True
        Me.Select1_3.Text = "ウ　　その他の仕上げ"
        Me.Select1_3.UseVisualStyleBackColor = True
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
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Select1_1)
        Me.Panel2.Controls.Add(Me.Select1_2)
        Me.Panel2.Controls.Add(Me.Select1_3)
        Me.Panel2.Location = New System.Drawing.Point(216, 42)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(576, 56)
        Me.Panel2.TabIndex = 119
        '
        'pResult
        '
        Me.pResult.Controls.Add(Me.Result4)
        Me.pResult.Controls.Add(Me.Result3)
        Me.pResult.Controls.Add(Me.Result2)
        Me.pResult.Controls.Add(Me.Result1)
        Me.pResult.Location = New System.Drawing.Point(216, 10)
        Me.pResult.Name = "pResult"
        Me.pResult.Size = New System.Drawing.Size(576, 19)
        Me.pResult.TabIndex = 118
        '
        'label
        '
        Me.label.Location = New System.Drawing.Point(8, 42)
        Me.label.Name = "label"
        Me.label.Size = New System.Drawing.Size(200, 19)
        Me.label.TabIndex = 117
        Me.label.Text = "仕上げの種類の確認"
        Me.label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Location = New System.Drawing.Point(8, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(784, 1)
        Me.Label2.TabIndex = 116
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 19)
        Me.Label1.TabIndex = 115
        Me.Label1.Text = "劣化事象等"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cldTypeB01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(800, 880)
        Me.Controls.Add(Me.pSel5)
        Me.Controls.Add(Me.pSel4)
        Me.Controls.Add(Me.pSel3)
        Me.Controls.Add(Me.pSel2)
        Me.Controls.Add(Me.pSel1)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Bikou)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.pResult)
        Me.Controls.Add(Me.label)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "cldTypeB01"
        Me.pUmu4.ResumeLayout(False)
        Me.pUmu5.ResumeLayout(False)
        Me.pSel5.ResumeLayout(False)
        Me.pSel4.ResumeLayout(False)
        Me.pSel3.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.pUmu3.ResumeLayout(False)
        Me.pSel2.ResumeLayout(False)
        Me.pSel2.PerformLayout()
        Me.pUmu2.ResumeLayout(False)
        Me.pSel1.ResumeLayout(False)
        Me.pSel1.PerformLayout()
        Me.pUmu1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.pResult.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Check2_b As System.Windows.Forms.TextBox
    Friend WithEvents pUmu4 As System.Windows.Forms.Panel
    Friend WithEvents Check5_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check5_2 As System.Windows.Forms.RadioButton
    Friend WithEvents pCheck4_2 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents pUmu5 As System.Windows.Forms.Panel
    Friend WithEvents Check6_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check6_2 As System.Windows.Forms.RadioButton
    Friend WithEvents pCheck5_1 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents pCheck4_1 As System.Windows.Forms.Label
    Friend WithEvents pSel5 As System.Windows.Forms.Panel
    Friend WithEvents pSel4 As System.Windows.Forms.Panel
    Friend WithEvents pSel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Check4_c_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check4_c_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Check4_b_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check4_b_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Check4_a_N As System.Windows.Forms.CheckBox
    Friend WithEvents Check4_a_S As System.Windows.Forms.CheckBox
    Friend WithEvents Check4_a_W As System.Windows.Forms.CheckBox
    Friend WithEvents Check4_a_E As System.Windows.Forms.CheckBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents pUmu3 As System.Windows.Forms.Panel
    Friend WithEvents Check4_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check4_2 As System.Windows.Forms.RadioButton
    Friend WithEvents pCheck3_1 As System.Windows.Forms.Label
    Friend WithEvents pSel2 As System.Windows.Forms.Panel
    Friend WithEvents Check3_a_N As System.Windows.Forms.CheckBox
    Friend WithEvents Check3_a_S As System.Windows.Forms.CheckBox
    Friend WithEvents Check3_a_W As System.Windows.Forms.CheckBox
    Friend WithEvents Check3_a_E As System.Windows.Forms.CheckBox
    Friend WithEvents Check3_b As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents pUmu2 As System.Windows.Forms.Panel
    Friend WithEvents Check3_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check3_2 As System.Windows.Forms.RadioButton
    Friend WithEvents pCheck2_1 As System.Windows.Forms.Label
    Friend WithEvents pSel1 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Check2_a_N As System.Windows.Forms.CheckBox
    Friend WithEvents Check2_a_S As System.Windows.Forms.CheckBox
    Friend WithEvents Check2_a_W As System.Windows.Forms.CheckBox
    Friend WithEvents Check2_a_E As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pUmu1 As System.Windows.Forms.Panel
    Friend WithEvents Check2_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Check2_2 As System.Windows.Forms.RadioButton
    Friend WithEvents pCheck1_1 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Bikou As System.Windows.Forms.TextBox
    Friend WithEvents Select1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Select1_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Select1_3 As System.Windows.Forms.RadioButton
    Friend WithEvents Result4 As System.Windows.Forms.RadioButton
    Friend WithEvents Result3 As System.Windows.Forms.RadioButton
    Friend WithEvents Result2 As System.Windows.Forms.RadioButton
    Friend WithEvents Result1 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents pResult As System.Windows.Forms.Panel
    Friend WithEvents label As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Check6_a_N As System.Windows.Forms.CheckBox
    Friend WithEvents Check6_a_S As System.Windows.Forms.CheckBox
    Friend WithEvents Check6_a_W As System.Windows.Forms.CheckBox
    Friend WithEvents Check6_a_E As System.Windows.Forms.CheckBox
    Friend WithEvents Check5_a_N As System.Windows.Forms.CheckBox
    Friend WithEvents Check5_a_S As System.Windows.Forms.CheckBox
    Friend WithEvents Check5_a_W As System.Windows.Forms.CheckBox
    Friend WithEvents Check5_a_E As System.Windows.Forms.CheckBox
End Class
