' Builds the photo screen for one inspection part. Callers set Type, Bui, Insp and the other
' properties, which are untyped and so hold Object under Option Strict Off. On load, Display fills
' the part combo box with the list for form type A or B and selects the stored part without
' raising the change event. It then sets up the photo grid and builds the inspection selection and
' photo list from Bui and Insp.
Option Explicit On
Option Strict Off
Imports System.IO
Imports QUABERA.clsConst

Partial Public Class FrmPhotos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Type only chooses which part list Display loads. Setting it does not refresh the form, so
    ''' set it before Load or call Display again afterwards.
    ''' </summary>
    Public Property Type
        Get
            Return _Type
        End Get
        Set(value)
            _Type = value
        End Set
    End Property

    Public Property Data
        Get
            Return _Data
        End Get
        Set(value)
            _Data = value
        End Set
    End Property

    ''' <summary>
    ''' Bui is matched by text against the combo box items in Display and is passed with Insp to
    ''' CreatePhotoList.
    ''' </summary>
    Public Property Bui
        Get
            Return _Bui
        End Get
        Set(value)
            _Bui = value
        End Set
    End Property

    Public Property Insp
        Get
            Return _Insp
        End Get
        Set(value)
            _Insp = value
        End Set
    End Property

    Public Property Path
        Get
            Return _path
        End Get
        Set(value)
            _path = value
        End Set
    End Property

    Public Property tgFrmList
        Get
            Return _tgFrmList
        End Get
        Set(value)
            _tgFrmList = value
        End Set
    End Property

#Region "表示"

    Private Sub FrmPhotos_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Call Display()

    End Sub

    ''' <summary>
    ''' Display clears the combo box and grid first, so calling it again after changing the
    ''' properties rebuilds the screen without duplicate items or rows.
    ''' </summary>
    Public Sub Display()

        Dim Config As New clsConfig

        Me.cmbSelBui.Items.Clear()

        Me.GrdvPhoto.Rows.Clear()

        'フォームタイプＡ、Ｂによってコンボボックスの内容を切り換える
        Select Case _Type
            Case InputType.A
                cmbSelBui.Items.Add("基本情報")
                cmbSelBui.Items.Add("【 １ 】 基礎(構造)")
                cmbSelBui.Items.Add("【 ２ 】 床(構造)")
                cmbSelBui.Items.Add("【 ３ 】 柱及び梁(構造)")
                cmbSelBui.Items.Add("【 ４ 】 外壁１(構造)")
                cmbSelBui.Items.Add("【 ４ 】 外壁２(構造)")
                cmbSelBui.Items.Add("【 ５ 】 バルコニー(及び共用廊下)(構造)")
                cmbSelBui.Items.Add("【 ６ 】 内壁(構造)")
                cmbSelBui.Items.Add("【 ７ 】 天井(構造)")
                cmbSelBui.Items.Add("【 ９ 】 鉄筋探査(構造)")
                cmbSelBui.Items.Add("【 ８ 】 コンクリート圧縮強度(構造)")
                cmbSelBui.Items.Add("【１０】 外壁(雨水)")
                cmbSelBui.Items.Add("【１１】 内壁(雨水)")
                cmbSelBui.Items.Add("【１２】 天井(雨水)")
                cmbSelBui.Items.Add("【１３】 屋根(雨水)")
                cmbSelBui.Items.Add("【１５】 オプション設備配管【給水・給湯管】【排水管】【換気ダクト】")
                cmbSelBui.Items.Add("【１６】 オプション給排水設備・電気設備・ガス設備")

            Case InputType.B
                cmbSelBui.Items.Add("基本情報")
                cmbSelBui.Items.Add("【 １ 】 基礎(構造)")
                cmbSelBui.Items.Add("【 ２ 】 土台・床組(構造)")
                cmbSelBui.Items.Add("【 ３ 】 床(構造)")
                cmbSelBui.Items.Add("【 ４ 】 柱及び梁(構造)")
                cmbSelBui.Items.Add("【 ５ 】 外壁及び軒裏(構造)")
                cmbSelBui.Items.Add("【 ６ 】 バルコニー(構造)")
                cmbSelBui.Items.Add("【 ７ 】 内壁(構造)")
                cmbSelBui.Items.Add("【 ８ 】 天井(構造)")
                cmbSelBui.Items.Add("【 ９ 】 小屋組(下屋部分を含む)(構造)")
                cmbSelBui.Items.Add("【１０】 蟻害(構造)")
                cmbSelBui.Items.Add("【１１】 腐朽等(構造)")
                cmbSelBui.Items.Add("【１２】 鉄筋探査(構造)")
                cmbSelBui.Items.Add("【１３】 コンクリート圧縮強度(構造)")
                cmbSelBui.Items.Add("【１４】 外壁(雨水)")
                cmbSelBui.Items.Add("【１５】 軒裏(雨水)")
                cmbSelBui.Items.Add("【１６】 バルコニー(及び共用廊下)(雨水)")
                cmbSelBui.Items.Add("【１７】 内壁(雨水)")
                cmbSelBui.Items.Add("【１８】 天井(雨水)")
                cmbSelBui.Items.Add("【１９】 小屋組(雨水)")
                cmbSelBui.Items.Add("【２０】 屋根(雨水)")
                cmbSelBui.Items.Add("【２２】 オプション設備配管【給水・給湯管】【排水管】【換気ダクト】")
                cmbSelBui.Items.Add("【２３】 オプション給排水設備・電気設備・ガス設備")

        End Select

        ' The handler is detached so that assigning Text here does not run
        ' cmbSelBui_SelectedValueChanged. It is reattached right after so that later user
        ' selections are handled.
        RemoveHandler Me.cmbSelBui.SelectedValueChanged, AddressOf Me.cmbSelBui_SelectedValueChanged
        Me.cmbSelBui.Text = _Bui
        AddHandler Me.cmbSelBui.SelectedValueChanged, AddressOf Me.cmbSelBui_SelectedValueChanged

        ' With this turned off, the grid keeps only its designed columns instead of adding one per
        ' bound field.
        Me.GrdvPhoto.AutoGenerateColumns = False

        'レコードの高さ
        Me.GrdvPhoto.RowTemplate.Height = 200

        ' These run last, after the combo box and grid have been reset.
        Call CreateSelInsp()
        Call CreatePhotoList(Bui, Insp)

    End Sub

#End Region

End Class
