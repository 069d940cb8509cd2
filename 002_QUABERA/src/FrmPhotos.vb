' Declares the grid columns and the state of a form that is given inspection data, a part name, an
' inspection code and a property folder, plus a string-keyed dictionary of forms. The constructor
' runs the designer setup, and Dispose frees the designer's component container before handing off
' to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmPhotos
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers in the other part of this partial class attach to these columns
    ''' through Handles clauses.
    ''' </summary>
    Friend WithEvents Image As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataComment As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InputComment As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ファイル名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Check As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckState As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Check_e As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Check_w As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Check_s As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Check_n As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Check_1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Check_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Check_3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Check_4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Check_5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NaiGai As System.Windows.Forms.DataGridViewTextBoxColumn

    Const GRD_TOP As Integer = 50

    Private _Type As clsConst.InputType

    Private _Data As Inspection         '画面に渡された物件データ
    Private _Bui As String              '指定部位名
    Private _Insp As String             '指定点検CD
    Private _path As String             '物件フォルダ（写真の場所）
    ''' <summary>
    ''' Created together with the form, so lookups never meet a Nothing dictionary; keys must be
    ''' unique or Add throws.
    ''' </summary>
    Private _tgFrmList As New Dictionary(Of String, Form)

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base form release its resources even if disposing the components
        ' throws.
        Try
            ' When disposing is False, managed objects are left alone, and components is Nothing
            ' if the designer added nothing to it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
