<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormProgress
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
        Me.LabelSrc = New System.Windows.Forms.Label()
        Me.LabelDst = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ProgressCopy = New System.Windows.Forms.ProgressBar()
        Me.ButtonStop = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LabelSrc
        '
        Me.LabelSrc.Location = New System.Drawing.Point(12, 9)
        Me.LabelSrc.Name = "LabelSrc"
        Me.LabelSrc.Size = New System.Drawing.Size(581, 43)
        Me.LabelSrc.TabIndex = 0
        '
        'LabelDst
        '
        Me.LabelDst.Location = New System.Drawing.Point(12, 94)
        Me.LabelDst.Name = "LabelDst"
        Me.LabelDst.Size = New System.Drawing.Size(581, 43)
        Me.LabelDst.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(292, 67)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 18)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "↓"
        '
        'ProgressCopy
        '
        Me.ProgressCopy.Location = New System.Drawing.Point(15, 154)
        Me.ProgressCopy.Name = "ProgressCopy"
        Me.ProgressCopy.Size = New System.Drawing.Size(578, 22)
        Me.ProgressCopy.TabIndex = 3
        '
        'ButtonStop
        '
        Me.ButtonStop.Location = New System.Drawing.Point(267, 188)
        Me.ButtonStop.Name = "ButtonStop"
        Me.ButtonStop.Size = New System.Drawing.Size(75, 27)
        Me.ButtonStop.TabIndex = 4
        Me.ButtonStop.Text = "中止"
        Me.ButtonStop.UseVisualStyleBackColor = True
        '
        'FormProgress
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(605, 226)
        Me.Controls.Add(Me.ButtonStop)
        Me.Controls.Add(Me.ProgressCopy)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LabelDst)
        Me.Controls.Add(Me.LabelSrc)
        Me.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormProgress"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "コピー進捗"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelSrc As Label
    Friend WithEvents LabelDst As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents ProgressCopy As ProgressBar
    Friend WithEvents ButtonStop As Button
End Class
