<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfig
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnSelectFolder = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.rdoInitialTrue = New System.Windows.Forms.RadioButton()
        Me.rdoInitialFalse = New System.Windows.Forms.RadioButton()
        Me.InitialPanel = New System.Windows.Forms.Panel()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.rdoEngineerType1 = New System.Windows.Forms.RadioButton()
        Me.rdoEngineerType2 = New System.Windows.Forms.RadioButton()
        Me.rdoEngineerType3 = New System.Windows.Forms.RadioButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rdoEngineerRegistType2 = New System.Windows.Forms.RadioButton()
        Me.rdoEngineerRegistType1 = New System.Windows.Forms.RadioButton()
        Me.txtCertificateNo = New System.Windows.Forms.TextBox()
        Me.txtLectureInstitution = New System.Windows.Forms.TextBox()
        Me.txtEngineerRegistName = New System.Windows.Forms.TextBox()
        Me.txtEngineerRegistNo = New System.Windows.Forms.TextBox()
        Me.txtEngineerName = New System.Windows.Forms.TextBox()
        Me.txtOfficeRegistNo = New System.Windows.Forms.TextBox()
        Me.txtOfficeRegistName = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtOfficeName = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtSaveFolder = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.dgvDevice = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btnUpLoadModule = New System.Windows.Forms.Button()
        Me.Panel2.SuspendLayout()
        Me.InitialPanel.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.dgvDevice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(462, 355)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(382, 355)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 1
        Me.btnSave.Text = "保存"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnSelectFolder
        '
        Me.btnSelectFolder.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelectFolder.Location = New System.Drawing.Point(472, 16)
        Me.btnSelectFolder.Name = "btnSelectFolder"
        Me.btnSelectFolder.Size = New System.Drawing.Size(48, 19)
        Me.btnSelectFolder.TabIndex = 115
        Me.btnSelectFolder.Text = "参照"
        Me.btnSelectFolder.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.rdoInitialTrue)
        Me.Panel2.Controls.Add(Me.rdoInitialFalse)
        Me.Panel2.Controls.Add(Me.InitialPanel)
        Me.Panel2.Location = New System.Drawing.Point(4, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(519, 312)
        Me.Panel2.TabIndex = 135
        '
        'rdoInitialTrue
        '
        Me.rdoInitialTrue.AutoSize = True
        Me.rdoInitialTrue.Location = New System.Drawing.Point(16, 32)
        Me.rdoInitialTrue.Name = "rdoInitialTrue"
        Me.rdoInitialTrue.Size = New System.Drawing.Size(185, 16)
        Me.rdoInitialTrue.TabIndex = 138
        Me.rdoInitialTrue.TabStop = True
        Me.rdoInitialTrue.Text = "入力内容を初期値として使用する"
        Me.rdoInitialTrue.UseVisualStyleBackColor = True
        '
        'rdoInitialFalse
        '
        Me.rdoInitialFalse.AutoSize = True
        Me.rdoInitialFalse.Location = New System.Drawing.Point(16, 9)
        Me.rdoInitialFalse.Name = "rdoInitialFalse"
        Me.rdoInitialFalse.Size = New System.Drawing.Size(195, 16)
        Me.rdoInitialFalse.TabIndex = 137
        Me.rdoInitialFalse.TabStop = True
        Me.rdoInitialFalse.Text = "入力内容を初期値として使用しない"
        Me.rdoInitialFalse.UseVisualStyleBackColor = True
        '
        'InitialPanel
        '
        Me.InitialPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InitialPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialPanel.Controls.Add(Me.Panel26)
        Me.InitialPanel.Controls.Add(Me.Label10)
        Me.InitialPanel.Controls.Add(Me.Panel1)
        Me.InitialPanel.Controls.Add(Me.txtCertificateNo)
        Me.InitialPanel.Controls.Add(Me.txtLectureInstitution)
        Me.InitialPanel.Controls.Add(Me.txtEngineerRegistName)
        Me.InitialPanel.Controls.Add(Me.txtEngineerRegistNo)
        Me.InitialPanel.Controls.Add(Me.txtEngineerName)
        Me.InitialPanel.Controls.Add(Me.txtOfficeRegistNo)
        Me.InitialPanel.Controls.Add(Me.txtOfficeRegistName)
        Me.InitialPanel.Controls.Add(Me.Label9)
        Me.InitialPanel.Controls.Add(Me.Label8)
        Me.InitialPanel.Controls.Add(Me.Label7)
        Me.InitialPanel.Controls.Add(Me.Label6)
        Me.InitialPanel.Controls.Add(Me.Label5)
        Me.InitialPanel.Controls.Add(Me.Label4)
        Me.InitialPanel.Controls.Add(Me.Label3)
        Me.InitialPanel.Controls.Add(Me.Label2)
        Me.InitialPanel.Controls.Add(Me.txtOfficeName)
        Me.InitialPanel.Controls.Add(Me.Label1)
        Me.InitialPanel.Location = New System.Drawing.Point(8, 40)
        Me.InitialPanel.Name = "InitialPanel"
        Me.InitialPanel.Size = New System.Drawing.Size(495, 264)
        Me.InitialPanel.TabIndex = 136
        '
        'Panel26
        '
        Me.Panel26.Controls.Add(Me.rdoEngineerType1)
        Me.Panel26.Controls.Add(Me.rdoEngineerType2)
        Me.Panel26.Controls.Add(Me.rdoEngineerType3)
        Me.Panel26.Location = New System.Drawing.Point(144, 128)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(344, 19)
        Me.Panel26.TabIndex = 157
        '
        'rdoEngineerType1
        '
        Me.rdoEngineerType1.Location = New System.Drawing.Point(0, 0)
        Me.rdoEngineerType1.Name = "rdoEngineerType1"
        Me.rdoEngineerType1.Size = New System.Drawing.Size(56, 19)
        Me.rdoEngineerType1.TabIndex = 2
        Me.rdoEngineerType1.TabStop = True
        Me.rdoEngineerType1.Text = "一級"
        Me.rdoEngineerType1.UseVisualStyleBackColor = True
        '
        'rdoEngineerType2
        '
        Me.rdoEngineerType2.Location = New System.Drawing.Point(72, 0)
        Me.rdoEngineerType2.Name = "rdoEngineerType2"
        Me.rdoEngineerType2.Size = New System.Drawing.Size(56, 19)
        Me.rdoEngineerType2.TabIndex = 1
        Me.rdoEngineerType2.TabStop = True
        Me.rdoEngineerType2.Text = "二級"
        Me.rdoEngineerType2.UseVisualStyleBackColor = True
        '
        'rdoEngineerType3
        '
        Me.rdoEngineerType3.Location = New System.Drawing.Point(144, 0)
        Me.rdoEngineerType3.Name = "rdoEngineerType3"
        Me.rdoEngineerType3.Size = New System.Drawing.Size(56, 19)
        Me.rdoEngineerType3.TabIndex = 0
        Me.rdoEngineerType3.TabStop = True
        Me.rdoEngineerType3.Text = "木造"
        Me.rdoEngineerType3.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.Location = New System.Drawing.Point(432, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 19)
        Me.Label10.TabIndex = 156
        Me.Label10.Text = "知事登録"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.rdoEngineerRegistType2)
        Me.Panel1.Controls.Add(Me.rdoEngineerRegistType1)
        Me.Panel1.Location = New System.Drawing.Point(328, 152)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(160, 19)
        Me.Panel1.TabIndex = 155
        '
        'rdoEngineerRegistType2
        '
        Me.rdoEngineerRegistType2.AutoSize = True
        Me.rdoEngineerRegistType2.Location = New System.Drawing.Point(80, 0)
        Me.rdoEngineerRegistType2.Name = "rdoEngineerRegistType2"
        Me.rdoEngineerRegistType2.Size = New System.Drawing.Size(71, 16)
        Me.rdoEngineerRegistType2.TabIndex = 1
        Me.rdoEngineerRegistType2.TabStop = True
        Me.rdoEngineerRegistType2.Text = "知事登録"
        Me.rdoEngineerRegistType2.UseVisualStyleBackColor = True
        '
        'rdoEngineerRegistType1
        '
        Me.rdoEngineerRegistType1.AutoSize = True
        Me.rdoEngineerRegistType1.Location = New System.Drawing.Point(0, 0)
        Me.rdoEngineerRegistType1.Margin = New System.Windows.Forms.Padding(0)
        Me.rdoEngineerRegistType1.Name = "rdoEngineerRegistType1"
        Me.rdoEngineerRegistType1.Size = New System.Drawing.Size(71, 16)
        Me.rdoEngineerRegistType1.TabIndex = 0
        Me.rdoEngineerRegistType1.TabStop = True
        Me.rdoEngineerRegistType1.Text = "大臣登録"
        Me.rdoEngineerRegistType1.UseVisualStyleBackColor = True
        '
        'txtCertificateNo
        '
        Me.txtCertificateNo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCertificateNo.Location = New System.Drawing.Point(144, 238)
        Me.txtCertificateNo.Name = "txtCertificateNo"
        Me.txtCertificateNo.Size = New System.Drawing.Size(343, 19)
        Me.txtCertificateNo.TabIndex = 154
        '
        'txtLectureInstitution
        '
        Me.txtLectureInstitution.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLectureInstitution.Location = New System.Drawing.Point(144, 214)
        Me.txtLectureInstitution.Name = "txtLectureInstitution"
        Me.txtLectureInstitution.Size = New System.Drawing.Size(343, 19)
        Me.txtLectureInstitution.TabIndex = 153
        '
        'txtEngineerRegistName
        '
        Me.txtEngineerRegistName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEngineerRegistName.Location = New System.Drawing.Point(144, 150)
        Me.txtEngineerRegistName.Name = "txtEngineerRegistName"
        Me.txtEngineerRegistName.Size = New System.Drawing.Size(176, 19)
        Me.txtEngineerRegistName.TabIndex = 152
        '
        'txtEngineerRegistNo
        '
        Me.txtEngineerRegistNo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEngineerRegistNo.Location = New System.Drawing.Point(144, 174)
        Me.txtEngineerRegistNo.Name = "txtEngineerRegistNo"
        Me.txtEngineerRegistNo.Size = New System.Drawing.Size(343, 19)
        Me.txtEngineerRegistNo.TabIndex = 151
        '
        'txtEngineerName
        '
        Me.txtEngineerName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEngineerName.Location = New System.Drawing.Point(144, 102)
        Me.txtEngineerName.Name = "txtEngineerName"
        Me.txtEngineerName.Size = New System.Drawing.Size(343, 19)
        Me.txtEngineerName.TabIndex = 149
        '
        'txtOfficeRegistNo
        '
        Me.txtOfficeRegistNo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOfficeRegistNo.Location = New System.Drawing.Point(144, 62)
        Me.txtOfficeRegistNo.Name = "txtOfficeRegistNo"
        Me.txtOfficeRegistNo.Size = New System.Drawing.Size(343, 19)
        Me.txtOfficeRegistNo.TabIndex = 148
        '
        'txtOfficeRegistName
        '
        Me.txtOfficeRegistName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOfficeRegistName.Location = New System.Drawing.Point(144, 38)
        Me.txtOfficeRegistName.Name = "txtOfficeRegistName"
        Me.txtOfficeRegistName.Size = New System.Drawing.Size(288, 19)
        Me.txtOfficeRegistName.TabIndex = 147
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 38)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(136, 19)
        Me.Label9.TabIndex = 146
        Me.Label9.Text = "建築士事務所登録先："
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 62)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(136, 19)
        Me.Label8.TabIndex = 145
        Me.Label8.Text = "建築士事務所登録番号："
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 14)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(136, 19)
        Me.Label7.TabIndex = 144
        Me.Label7.Text = "所属事務所名："
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 150)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 19)
        Me.Label6.TabIndex = 143
        Me.Label6.Text = "建築士登録先："
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 174)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 19)
        Me.Label5.TabIndex = 142
        Me.Label5.Text = "建築士登録番号："
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 126)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 19)
        Me.Label4.TabIndex = 141
        Me.Label4.Text = "建築士資格種別："
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 238)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 19)
        Me.Label3.TabIndex = 140
        Me.Label3.Text = "修了証明書番号："
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 214)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 19)
        Me.Label2.TabIndex = 139
        Me.Label2.Text = "講習受講機関："
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtOfficeName
        '
        Me.txtOfficeName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOfficeName.Location = New System.Drawing.Point(144, 14)
        Me.txtOfficeName.Name = "txtOfficeName"
        Me.txtOfficeName.Size = New System.Drawing.Size(343, 19)
        Me.txtOfficeName.TabIndex = 138
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 102)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 19)
        Me.Label1.TabIndex = 137
        Me.Label1.Text = "調査実施者："
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSaveFolder
        '
        Me.txtSaveFolder.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSaveFolder.Location = New System.Drawing.Point(96, 16)
        Me.txtSaveFolder.Name = "txtSaveFolder"
        Me.txtSaveFolder.ReadOnly = True
        Me.txtSaveFolder.Size = New System.Drawing.Size(376, 19)
        Me.txtSaveFolder.TabIndex = 138
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(16, 16)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(76, 19)
        Me.Label45.TabIndex = 137
        Me.Label45.Text = "データフォルダ："
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(536, 344)
        Me.TabControl1.TabIndex = 140
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label45)
        Me.TabPage1.Controls.Add(Me.btnSelectFolder)
        Me.TabPage1.Controls.Add(Me.txtSaveFolder)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(528, 318)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "フォルダ設定"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(528, 318)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "初期値設定"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.btnUpLoadModule)
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Me.dgvDevice)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(528, 318)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "調査用端末"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'dgvDevice
        '
        Me.dgvDevice.AllowUserToResizeRows = False
        Me.dgvDevice.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvDevice.BackgroundColor = System.Drawing.Color.White
        Me.dgvDevice.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvDevice.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        Me.dgvDevice.Location = New System.Drawing.Point(16, 32)
        Me.dgvDevice.Name = "dgvDevice"
        Me.dgvDevice.RowHeadersVisible = False
        Me.dgvDevice.RowTemplate.Height = 21
        Me.dgvDevice.Size = New System.Drawing.Size(496, 280)
        Me.dgvDevice.TabIndex = 13
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column1.HeaderText = "端末名称"
        Me.Column1.Name = "Column1"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(16, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(209, 12)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "調査に用いる端末名称を入力してください。"
        '
        'btnUpLoadModule
        '
        Me.btnUpLoadModule.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpLoadModule.Location = New System.Drawing.Point(352, 6)
        Me.btnUpLoadModule.Name = "btnUpLoadModule"
        Me.btnUpLoadModule.Size = New System.Drawing.Size(160, 23)
        Me.btnUpLoadModule.TabIndex = 15
        Me.btnUpLoadModule.Text = "端末へアプリをインストール"
        Me.btnUpLoadModule.UseVisualStyleBackColor = True
        '
        'frmConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(546, 391)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmConfig"
        Me.Text = "環境設定"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.InitialPanel.ResumeLayout(False)
        Me.InitialPanel.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.dgvDevice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnSelectFolder As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents InitialPanel As System.Windows.Forms.Panel
    Friend WithEvents rdoInitialTrue As System.Windows.Forms.RadioButton
    Friend WithEvents rdoInitialFalse As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rdoEngineerRegistType2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoEngineerRegistType1 As System.Windows.Forms.RadioButton
    Friend WithEvents txtCertificateNo As System.Windows.Forms.TextBox
    Friend WithEvents txtLectureInstitution As System.Windows.Forms.TextBox
    Friend WithEvents txtEngineerRegistName As System.Windows.Forms.TextBox
    Friend WithEvents txtEngineerRegistNo As System.Windows.Forms.TextBox
    Friend WithEvents txtEngineerName As System.Windows.Forms.TextBox
    Friend WithEvents txtOfficeRegistNo As System.Windows.Forms.TextBox
    Friend WithEvents txtOfficeRegistName As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtOfficeName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtSaveFolder As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents rdoEngineerType1 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoEngineerType2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoEngineerType3 As System.Windows.Forms.RadioButton
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents dgvDevice As DataGridView
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents btnUpLoadModule As System.Windows.Forms.Button
End Class
