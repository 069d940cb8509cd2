<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.pnlTool = New System.Windows.Forms.Panel()
        Me.btnConfig = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnPhotos = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnOpen = New System.Windows.Forms.Button()
        Me.lblCase = New System.Windows.Forms.Label()
        Me.lstCase = New System.Windows.Forms.ListBox()
        Me.lblSection = New System.Windows.Forms.Label()
        Me.lstSection = New System.Windows.Forms.ListBox()
        Me.pnlInput = New System.Windows.Forms.Panel()
        Me.pnlTool.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTool
        '
        Me.pnlTool.Controls.Add(Me.btnConfig)
        Me.pnlTool.Controls.Add(Me.btnPrint)
        Me.pnlTool.Controls.Add(Me.btnPhotos)
        Me.pnlTool.Controls.Add(Me.btnSave)
        Me.pnlTool.Controls.Add(Me.btnOpen)
        Me.pnlTool.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTool.Location = New System.Drawing.Point(0, 0)
        Me.pnlTool.Name = "pnlTool"
        Me.pnlTool.Size = New System.Drawing.Size(1084, 40)
        Me.pnlTool.TabIndex = 0
        '
        'btnOpen
        '
        Me.btnOpen.Location = New System.Drawing.Point(8, 8)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(100, 25)
        Me.btnOpen.TabIndex = 0
        Me.btnOpen.Text = "開く"
        Me.btnOpen.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(114, 8)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(100, 25)
        Me.btnSave.TabIndex = 1
        Me.btnSave.Text = "保存"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnPhotos
        '
        Me.btnPhotos.Location = New System.Drawing.Point(220, 8)
        Me.btnPhotos.Name = "btnPhotos"
        Me.btnPhotos.Size = New System.Drawing.Size(100, 25)
        Me.btnPhotos.TabIndex = 2
        Me.btnPhotos.Text = "写真"
        Me.btnPhotos.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(326, 8)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(100, 25)
        Me.btnPrint.TabIndex = 3
        Me.btnPrint.Text = "帳票出力"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnConfig
        '
        Me.btnConfig.Location = New System.Drawing.Point(432, 8)
        Me.btnConfig.Name = "btnConfig"
        Me.btnConfig.Size = New System.Drawing.Size(100, 25)
        Me.btnConfig.TabIndex = 4
        Me.btnConfig.Text = "環境設定"
        Me.btnConfig.UseVisualStyleBackColor = True
        '
        'lblCase
        '
        Me.lblCase.AutoSize = True
        Me.lblCase.Location = New System.Drawing.Point(8, 48)
        Me.lblCase.Name = "lblCase"
        Me.lblCase.Size = New System.Drawing.Size(53, 12)
        Me.lblCase.TabIndex = 1
        Me.lblCase.Text = "物件一覧"
        '
        'lstCase
        '
        Me.lstCase.FormattingEnabled = True
        Me.lstCase.ItemHeight = 12
        Me.lstCase.Location = New System.Drawing.Point(8, 64)
        Me.lstCase.Name = "lstCase"
        Me.lstCase.Size = New System.Drawing.Size(260, 160)
        Me.lstCase.TabIndex = 2
        '
        'lblSection
        '
        Me.lblSection.AutoSize = True
        Me.lblSection.Location = New System.Drawing.Point(8, 232)
        Me.lblSection.Name = "lblSection"
        Me.lblSection.Size = New System.Drawing.Size(29, 12)
        Me.lblSection.TabIndex = 3
        Me.lblSection.Text = "部位"
        '
        'lstSection
        '
        Me.lstSection.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lstSection.FormattingEnabled = True
        Me.lstSection.HorizontalScrollbar = True
        Me.lstSection.ItemHeight = 12
        Me.lstSection.Location = New System.Drawing.Point(8, 248)
        Me.lstSection.Name = "lstSection"
        Me.lstSection.Size = New System.Drawing.Size(260, 304)
        Me.lstSection.TabIndex = 4
        '
        'pnlInput
        '
        Me.pnlInput.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlInput.AutoScroll = True
        Me.pnlInput.BackColor = System.Drawing.Color.White
        Me.pnlInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlInput.Location = New System.Drawing.Point(276, 48)
        Me.pnlInput.Name = "pnlInput"
        Me.pnlInput.Size = New System.Drawing.Size(800, 504)
        Me.pnlInput.TabIndex = 5
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1084, 561)
        Me.Controls.Add(Me.pnlInput)
        Me.Controls.Add(Me.lstSection)
        Me.Controls.Add(Me.lblSection)
        Me.Controls.Add(Me.lstCase)
        Me.Controls.Add(Me.lblCase)
        Me.Controls.Add(Me.pnlTool)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "QUABERA"
        Me.pnlTool.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlTool As System.Windows.Forms.Panel
    Friend WithEvents btnOpen As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnPhotos As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnConfig As System.Windows.Forms.Button
    Friend WithEvents lblCase As System.Windows.Forms.Label
    Friend WithEvents lstCase As System.Windows.Forms.ListBox
    Friend WithEvents lblSection As System.Windows.Forms.Label
    Friend WithEvents lstSection As System.Windows.Forms.ListBox
    Friend WithEvents pnlInput As System.Windows.Forms.Panel
End Class
