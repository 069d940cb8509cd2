Partial Class FrmPhotos
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GrdvPhoto = New System.Windows.Forms.DataGridView()
        Me.cmbSelBui = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbSelInsp = New System.Windows.Forms.ComboBox()
        Me.btnMax = New System.Windows.Forms.Button()
        Me.btnAll = New System.Windows.Forms.Button()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuGrdvPhoto = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.削除ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.isSelect = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Image = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataComment = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InputComment = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ファイル名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Check = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckState = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Check_e = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Check_w = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Check_s = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Check_n = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Check_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Check_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Check_3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Check_4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Check_5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NaiGai = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.GrdvPhoto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuGrdvPhoto.SuspendLayout()
        Me.SuspendLayout()
        '
        'GrdvPhoto
        '
        Me.GrdvPhoto.AllowUserToAddRows = False
        Me.GrdvPhoto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GrdvPhoto.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.GrdvPhoto.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdvPhoto.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.isSelect, Me.Image, Me.DataComment, Me.InputComment, Me.ファイル名, Me.Check, Me.CheckState, Me.Check_e, Me.Check_w, Me.Check_s, Me.Check_n, Me.Check_1, Me.Check_2, Me.Check_3, Me.Check_4, Me.Check_5, Me.NaiGai})
        Me.GrdvPhoto.Location = New System.Drawing.Point(80, 56)
        Me.GrdvPhoto.MultiSelect = False
        Me.GrdvPhoto.ContextMenuStrip = Me.ContextMenuGrdvPhoto
        Me.GrdvPhoto.Name = "GrdvPhoto"
        Me.GrdvPhoto.RowTemplate.Height = 21
        Me.GrdvPhoto.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GrdvPhoto.Size = New System.Drawing.Size(466, 534)
        Me.GrdvPhoto.TabIndex = 0
        '
        'cmbSelBui
        '
        Me.cmbSelBui.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbSelBui.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSelBui.FormattingEnabled = True
        Me.cmbSelBui.Location = New System.Drawing.Point(80, 10)
        Me.cmbSelBui.Name = "cmbSelBui"
        Me.cmbSelBui.Size = New System.Drawing.Size(454, 20)
        Me.cmbSelBui.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "部位選択"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "調査項目"
        '
        'cmbSelInsp
        '
        Me.cmbSelInsp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbSelInsp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSelInsp.FormattingEnabled = True
        Me.cmbSelInsp.Location = New System.Drawing.Point(80, 32)
        Me.cmbSelInsp.Name = "cmbSelInsp"
        Me.cmbSelInsp.Size = New System.Drawing.Size(454, 20)
        Me.cmbSelInsp.TabIndex = 3
        '
        'btnMax
        '
        Me.btnMax.Location = New System.Drawing.Point(0, 184)
        Me.btnMax.Name = "btnMax"
        Me.btnMax.Size = New System.Drawing.Size(80, 40)
        Me.btnMax.TabIndex = 5
        Me.btnMax.Text = "<- 最大値"
        Me.btnMax.UseVisualStyleBackColor = True
        '
        'btnAll
        '
        Me.btnAll.Location = New System.Drawing.Point(0, 256)
        Me.btnAll.Name = "btnAll"
        Me.btnAll.Size = New System.Drawing.Size(80, 40)
        Me.btnAll.TabIndex = 6
        Me.btnAll.Text = "<<- すべて"
        Me.btnAll.UseVisualStyleBackColor = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn1.FillWeight = 6.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "選択"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 20
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn2.FillWeight = 15.2069!
        Me.DataGridViewTextBoxColumn2.HeaderText = "備考"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 92
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn3.FillWeight = 15.2069!
        Me.DataGridViewTextBoxColumn3.HeaderText = "黒板情報"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 92
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "ファイル名"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Check"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "CheckState"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Check_e"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Check_w"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Check_s"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "Check_n"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "Check_1"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "Check_2"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "Check_3"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Visible = False
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "Check_4"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.HeaderText = "Check_5"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'ContextMenuGrdvPhoto
        '
        Me.ContextMenuGrdvPhoto.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.削除ToolStripMenuItem})
        Me.ContextMenuGrdvPhoto.Name = "ContextMenuGrdvPhoto"
        Me.ContextMenuGrdvPhoto.Size = New System.Drawing.Size(99, 26)
        '
        '削除ToolStripMenuItem
        '
        Me.削除ToolStripMenuItem.Name = "削除ToolStripMenuItem"
        Me.削除ToolStripMenuItem.Size = New System.Drawing.Size(98, 22)
        Me.削除ToolStripMenuItem.Text = "削除"
        '
        'isSelect
        '
        Me.isSelect.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle21.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.Color.Black
        Me.isSelect.DefaultCellStyle = DataGridViewCellStyle21
        Me.isSelect.FillWeight = 6.0!
        Me.isSelect.HeaderText = "選択"
        Me.isSelect.MinimumWidth = 20
        Me.isSelect.Name = "isSelect"
        Me.isSelect.ReadOnly = True
        Me.isSelect.Width = 54
        '
        'Image
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Image.DefaultCellStyle = DataGridViewCellStyle22
        Me.Image.FillWeight = 30.4138!
        Me.Image.HeaderText = "写真"
        Me.Image.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.Image.Name = "Image"
        '
        'DataComment
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataComment.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataComment.FillWeight = 15.2069!
        Me.DataComment.HeaderText = "黒板情報"
        Me.DataComment.Name = "DataComment"
        '
        'InputComment
        '
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.InputComment.DefaultCellStyle = DataGridViewCellStyle24
        Me.InputComment.FillWeight = 15.2069!
        Me.InputComment.HeaderText = "備考"
        Me.InputComment.Name = "InputComment"
        '
        'ファイル名
        '
        Me.ファイル名.HeaderText = "ファイル名"
        Me.ファイル名.Name = "ファイル名"
        Me.ファイル名.Visible = False
        '
        'Check
        '
        Me.Check.HeaderText = "Check"
        Me.Check.Name = "Check"
        Me.Check.Visible = False
        '
        'CheckState
        '
        Me.CheckState.HeaderText = "CheckState"
        Me.CheckState.Name = "CheckState"
        Me.CheckState.Visible = False
        '
        'Check_e
        '
        Me.Check_e.HeaderText = "Check_e"
        Me.Check_e.Name = "Check_e"
        Me.Check_e.Visible = False
        '
        'Check_w
        '
        Me.Check_w.HeaderText = "Check_w"
        Me.Check_w.Name = "Check_w"
        Me.Check_w.Visible = False
        '
        'Check_s
        '
        Me.Check_s.HeaderText = "Check_s"
        Me.Check_s.Name = "Check_s"
        Me.Check_s.Visible = False
        '
        'Check_n
        '
        Me.Check_n.HeaderText = "Check_n"
        Me.Check_n.Name = "Check_n"
        Me.Check_n.Visible = False
        '
        'Check_1
        '
        Me.Check_1.HeaderText = "Check_1"
        Me.Check_1.Name = "Check_1"
        Me.Check_1.Visible = False
        '
        'Check_2
        '
        Me.Check_2.HeaderText = "Check_2"
        Me.Check_2.Name = "Check_2"
        Me.Check_2.Visible = False
        '
        'Check_3
        '
        Me.Check_3.HeaderText = "Check_3"
        Me.Check_3.Name = "Check_3"
        Me.Check_3.Visible = False
        '
        'Check_4
        '
        Me.Check_4.HeaderText = "Check_4"
        Me.Check_4.Name = "Check_4"
        Me.Check_4.Visible = False
        '
        'Check_5
        '
        Me.Check_5.HeaderText = "Check_5"
        Me.Check_5.Name = "Check_5"
        Me.Check_5.Visible = False
        '
        'NaiGai
        '
        Me.NaiGai.HeaderText = "NaiGai"
        Me.NaiGai.Name = "NaiGai"
        Me.NaiGai.Visible = False
        '
        'FrmPhotos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(546, 594)
        Me.Controls.Add(Me.btnAll)
        Me.Controls.Add(Me.btnMax)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbSelInsp)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbSelBui)
        Me.Controls.Add(Me.GrdvPhoto)
        Me.Name = "FrmPhotos"
        Me.Text = "写真台帳"
        CType(Me.GrdvPhoto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuGrdvPhoto.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GrdvPhoto As System.Windows.Forms.DataGridView
    Friend WithEvents cmbSelBui As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbSelInsp As System.Windows.Forms.ComboBox
    Friend WithEvents btnMax As System.Windows.Forms.Button
    Friend WithEvents btnAll As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContextMenuGrdvPhoto As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 削除ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents isSelect As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
