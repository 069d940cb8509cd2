Imports QUABERA.clsConst

Partial Public Class FrmPhotos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the photo list from every grid row, including rows hidden by the category filter,
    ''' and replaces the Photos list of the part named by Bui.
    ''' </summary>
    Private Sub setPhotos()
        ' Row order in the grid becomes list order, and CreatePhotoList adds rows in list order,
        ' so the order of photos in a part is kept across a rebuild.
        Dim p As Photo
        ' A new list is built on each call and assigned over the part's Photos, so the previous
        ' list object is replaced rather than edited. A grid with no rows stores an empty list,
        ' not Nothing.
        Dim PhotoList As New List(Of Photo)
        For Each r In Me.GrdvPhoto.Rows
            p = New Photo
            ' Only the exact "✓" mark counts as selected; an empty or Nothing cell gives False.
            If r.Cells(eCol.選択).Value = "✓" Then
                p.SelPict = True
            Else
                p.SelPict = False
            End If
            ' Cell values are Object and are converted implicitly to each Photo field's type as
            ' they are assigned.
            p.DataComment = r.Cells(eCol.黒板情報).Value
            p.InputComment = r.Cells(eCol.備考).Value
            ' The image cell is not copied back; CreatePhotoList rebuilds it from Path and
            ' FileName on each load.
            p.FileName = r.Cells(eCol.ファイル名).Value
            ' The Check columns hold the values CreatePhotoList loaded and carry them back
            ' unchanged. Check is the category number that the row filter compares with Insp.
            p.Check = r.Cells(eCol.Check).Value
            p.CheckState = r.Cells(eCol.CheckState).Value
            p.Check_e = r.Cells(eCol.Check_e).Value
            p.Check_w = r.Cells(eCol.Check_w).Value
            p.Check_s = r.Cells(eCol.Check_s).Value
            p.Check_n = r.Cells(eCol.Check_n).Value
            p.Check_1 = r.Cells(eCol.Check_1).Value
            p.Check_2 = r.Cells(eCol.Check_2).Value
            p.Check_3 = r.Cells(eCol.Check_3).Value
            p.Check_4 = r.Cells(eCol.Check_4).Value
            p.Check_5 = r.Cells(eCol.Check_5).Value
            p.NaiGai = r.Cells(eCol.NaiGai).Value
            PhotoList.Add(p)
        Next
        ' _Type picks the A or B set of parts. A Bui text that matches no label, or any other
        ' _Type, leaves _Data unchanged.
        Select Case _Type
            ' The target part comes from the Bui field, not from the combo. setPhotos must
            ' therefore run while Bui still names the part shown in the grid, or the rows are
            ' written into another part's Photos.
            Case InputType.A
                ' Bui must equal the combo label character for character, including full-width
                ' digits and spaces. Label numbers and field names differ (for example label 15
                ' writes A16), so match by text only.
                Select Case Bui
                    ' 基本情報 maps to the shared Info member in both types, so both types store those
                    ' photos in the same place.
                    Case "基本情報" : _Data.Info.Photos = PhotoList
                    Case "【 １ 】 基礎(構造)" : _Data.A01.Photos = PhotoList
                    Case "【 ２ 】 床(構造)" : _Data.A02.Photos = PhotoList
                    Case "【 ３ 】 柱及び梁(構造)" : _Data.A03.Photos = PhotoList
                    Case "【 ４ 】 外壁１(構造)" : _Data.A04_1.Photos = PhotoList
                    Case "【 ４ 】 外壁２(構造)" : _Data.A04_2.Photos = PhotoList
                    Case "【 ５ 】 バルコニー(及び共用廊下)(構造)" : _Data.A05.Photos = PhotoList
                    Case "【 ６ 】 内壁(構造)" : _Data.A06.Photos = PhotoList
                    Case "【 ７ 】 天井(構造)" : _Data.A07.Photos = PhotoList
                    Case "【 ８ 】 コンクリート圧縮強度(構造)" : _Data.A08.Photos = PhotoList
                    Case "【 ９ 】 鉄筋探査(構造)" : _Data.A09.Photos = PhotoList
                    Case "【１０】 外壁(雨水)" : _Data.A10.Photos = PhotoList
                    Case "【１１】 内壁(雨水)" : _Data.A11.Photos = PhotoList
                    Case "【１２】 天井(雨水)" : _Data.A12.Photos = PhotoList
                    Case "【１３】 屋根(雨水)" : _Data.A13.Photos = PhotoList
                    Case "【１４】 耐震性に関する書類の確認" : _Data.A14.Photos = PhotoList
                    Case "【１５】 オプション設備配管【給水・給湯管】【排水管】【換気ダクト】" : _Data.A16.Photos = PhotoList
                    Case "【１６】 オプション給排水設備・電気設備・ガス設備" : _Data.A17.Photos = PhotoList
                End Select
            Case InputType.B
                Select Case Bui
                    Case "基本情報" : _Data.Info.Photos = PhotoList
                    Case "【 １ 】 基礎(構造)" : _Data.B01.Photos = PhotoList
                    Case "【 ２ 】 土台・床組(構造)" : _Data.B02.Photos = PhotoList
                    Case "【 ３ 】 床(構造)" : _Data.B03.Photos = PhotoList
                    Case "【 ４ 】 柱及び梁(構造)" : _Data.B04.Photos = PhotoList
                    Case "【 ５ 】 外壁及び軒裏(構造)" : _Data.B05.Photos = PhotoList
                    Case "【 ６ 】 バルコニー(構造)" : _Data.B06.Photos = PhotoList
                    Case "【 ７ 】 内壁(構造)" : _Data.B07.Photos = PhotoList
                    Case "【 ８ 】 天井(構造)" : _Data.B08.Photos = PhotoList
                    Case "【 ９ 】 小屋組(下屋部分を含む)(構造)" : _Data.B09.Photos = PhotoList
                    Case "【１０】 蟻害(構造)" : _Data.B10.Photos = PhotoList
                    ' Here 【１１】 writes B24, and from 【１２】 on each label writes a member one number
                    ' lower. getPhotos uses the same pairs, so a photo stored under a label is
                    ' read back under that label.
                    Case "【１１】 腐朽等(構造)" : _Data.B24.Photos = PhotoList
                    Case "【１２】 鉄筋探査(構造)" : _Data.B11.Photos = PhotoList
                    Case "【１３】 コンクリート圧縮強度(構造)" : _Data.B12.Photos = PhotoList
                    Case "【１４】 外壁(雨水)" : _Data.B13.Photos = PhotoList
                    Case "【１５】 軒裏(雨水)" : _Data.B14.Photos = PhotoList
                    Case "【１６】 バルコニー(及び共用廊下)(雨水)" : _Data.B15.Photos = PhotoList
                    Case "【１７】 内壁(雨水)" : _Data.B16.Photos = PhotoList
                    Case "【１８】 天井(雨水)" : _Data.B17.Photos = PhotoList
                    Case "【１９】 小屋組(雨水)" : _Data.B18.Photos = PhotoList
                    Case "【２０】 屋根(雨水)" : _Data.B19.Photos = PhotoList
                    Case "【２１】 耐震性に関する書類の確認" : _Data.B20.Photos = PhotoList
                    Case "【２２】 オプション設備配管【給水・給湯管】【排水管】【換気ダクト】" : _Data.B22.Photos = PhotoList
                    Case "【２３】 オプション給排水設備・電気設備・ガス設備" : _Data.B23.Photos = PhotoList
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' The current Insp filter is kept when the building part changes.
    ''' </summary>
    Private Sub cmbSelBui_SelectedValueChanged(sender As System.Object, e As System.EventArgs) Handles cmbSelBui.SelectedValueChanged
        ' The selected item's text is the label that the Select Case tables in setPhotos,
        ' getPhotos, CreateSelInsp and ResetValue compare against.
        Dim SelectBui As String = cmbSelBui.Items(cmbSelBui.SelectedIndex).ToString
        ' Bui is updated before the reload, so later edits saved through setPhotos go to the newly
        ' chosen part.
        Bui = SelectBui
        ' CreateSelInsp must run before CreatePhotoList. CreatePhotoList writes
        ' cmbSelInsp.SelectedIndex, and that index has to exist in the item list rebuilt for the
        ' new part.
        Me.CreateSelInsp()
        Me.CreatePhotoList(SelectBui, CType(Me.Insp, Integer))
    End Sub

    ''' <summary>
    ''' Runs when the user picks a category. It filters the current part again without rebuilding
    ''' the category list.
    ''' </summary>
    Private Sub cmbSelInsp_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbSelInsp.SelectedIndexChanged

        Dim SelectBui As String = cmbSelBui.Items(cmbSelBui.SelectedIndex).ToString
        ' The combo index is the category code: 0 shows every photo, and n shows photos whose
        ' Check equals n.
        Insp = cmbSelInsp.SelectedIndex
        ' The grid is rebuilt from _Data, not just re-filtered, so cell edits must already be
        ' stored. They get there through GrdvPhoto_CellValueChanged.
        Me.CreatePhotoList(SelectBui, CType(Me.Insp, Integer))

    End Sub

    ''' <summary>
    ''' Fills the grid with the photos of one part and hides rows outside category Insp. Also syncs
    ''' the category combo and the two buttons.
    ''' </summary>
    Private Sub CreatePhotoList(ByVal bui As String, ByVal Insp As Integer)
        ' The parameter Insp shadows the form field of the same name, so every Insp inside this
        ' method refers to the value passed in.
        Dim PhotoList As List(Of Photo) = Nothing
        Dim rowIndex As Integer
        Dim PicFile As String
        Dim Selected As Boolean = False
        ' getPhotos returns Nothing for a label with no mapping. In that case the fill is skipped
        ' and the grid stays empty.
        PhotoList = getPhotos(bui)
        ' Cleared first so a part with no photos shows an empty grid.
        Me.GrdvPhoto.Rows.Clear()
        If PhotoList Is Nothing = False Then
            ' Detached while cells are filled so loading values does not run the edit handler; it
            ' is attached again after the loop.
            RemoveHandler GrdvPhoto.CellValueChanged, AddressOf GrdvPhoto_CellValueChanged
            For Each pht As Photo In PhotoList
                GrdvPhoto.Rows.Add()
                ' The last row is the one just added, so each photo's values land in its own new
                ' row.
                rowIndex = GrdvPhoto.Rows.Count - 1
                ' For example, Path "photos" and FileName "p01.jpg" give "photos\p01.jpg".
                PicFile = CStr(Me.Path & "\" & pht.FileName)
                If pht.SelPict Then
                    GrdvPhoto.Rows(rowIndex).Cells(eCol.選択).Value = "✓"
                    ' Set for any selected photo in the part, hidden rows included.
                    Selected = True
                Else
                    GrdvPhoto.Rows(rowIndex).Cells(eCol.選択).Value = ""
                End If
                ' CreateImage falls back to the noimage resource when the file is missing, so a
                ' missing file still produces a row with its data.
                GrdvPhoto.Rows(rowIndex).Cells(eCol.写真).Value = Me.CreateImage(PicFile)
                GrdvPhoto.Rows(rowIndex).Cells(eCol.黒板情報).Value = pht.DataComment
                GrdvPhoto.Rows(rowIndex).Cells(eCol.備考).Value = pht.InputComment
                GrdvPhoto.Rows(rowIndex).Cells(eCol.ファイル名).Value = pht.FileName
                GrdvPhoto.Rows(rowIndex).Cells(eCol.Check).Value = pht.Check
                GrdvPhoto.Rows(rowIndex).Cells(eCol.CheckState).Value = pht.CheckState
                GrdvPhoto.Rows(rowIndex).Cells(eCol.Check_e).Value = pht.Check_e
                GrdvPhoto.Rows(rowIndex).Cells(eCol.Check_w).Value = pht.Check_w
                GrdvPhoto.Rows(rowIndex).Cells(eCol.Check_s).Value = pht.Check_s
                GrdvPhoto.Rows(rowIndex).Cells(eCol.Check_n).Value = pht.Check_n
                GrdvPhoto.Rows(rowIndex).Cells(eCol.Check_1).Value = pht.Check_1
                GrdvPhoto.Rows(rowIndex).Cells(eCol.Check_2).Value = pht.Check_2
                GrdvPhoto.Rows(rowIndex).Cells(eCol.Check_3).Value = pht.Check_3
                GrdvPhoto.Rows(rowIndex).Cells(eCol.Check_4).Value = pht.Check_4
                GrdvPhoto.Rows(rowIndex).Cells(eCol.Check_5).Value = pht.Check_5
                GrdvPhoto.Rows(rowIndex).Cells(eCol.NaiGai).Value = pht.NaiGai
                ' Or evaluates both sides, so pht.Check is compared even when Insp is 0.
                If Insp = 0 Or pht.Check = Insp Then
                    ' Example: with Insp 2, a photo whose Check is 2 is shown and one whose Check
                    ' is 1 is hidden. With Insp 0 every row is shown.
                    Me.GrdvPhoto.Rows(rowIndex).Visible = True
                Else
                    Me.GrdvPhoto.Rows(rowIndex).Visible = False
                End If
            Next
            ' The handler is reattached only inside this branch. When getPhotos returned Nothing,
            ' it was never removed here either.
            AddHandler GrdvPhoto.CellValueChanged, AddressOf GrdvPhoto_CellValueChanged
        End If
        ' Detached so setting the index here does not call CreatePhotoList again through
        ' cmbSelInsp_SelectedIndexChanged.
        RemoveHandler cmbSelInsp.SelectedIndexChanged, AddressOf cmbSelInsp_SelectedIndexChanged
        ' The index written here is the parameter. The callers in this code pass the Insp field,
        ' so after the call the combo and the field agree.
        Me.cmbSelInsp.SelectedIndex = Insp
        AddHandler cmbSelInsp.SelectedIndexChanged, AddressOf cmbSelInsp_SelectedIndexChanged
        ' btnMax and btnAll stay off in the all-categories view. Otherwise they are enabled only
        ' when at least one photo of the part is selected.
        If Insp = 0 Then
            btnMax.Enabled = False
            btnAll.Enabled = False
        Else
            btnMax.Enabled = Selected
            btnAll.Enabled = Selected
        End If
    End Sub

    ''' <summary>
    ''' 部位の写真一覧を返す（setPhotos と同じ部位名とデータの対応）
    ''' </summary>
    Private Function getPhotos(ByVal bui As String) As List(Of Photo)
        ' Each label here must name the same member as the matching case in setPhotos. A label
        ' present here but missing there would show photos whose edits are never stored.
        Select Case _Type
            Case InputType.A
                Select Case bui
                    Case "基本情報" : Return _Data.Info.Photos
                    Case "【 １ 】 基礎(構造)" : Return _Data.A01.Photos
                    Case "【 ２ 】 床(構造)" : Return _Data.A02.Photos
                    Case "【 ３ 】 柱及び梁(構造)" : Return _Data.A03.Photos
                    Case "【 ４ 】 外壁１(構造)" : Return _Data.A04_1.Photos
                    Case "【 ４ 】 外壁２(構造)" : Return _Data.A04_2.Photos
                    Case "【 ５ 】 バルコニー(及び共用廊下)(構造)" : Return _Data.A05.Photos
                    Case "【 ６ 】 内壁(構造)" : Return _Data.A06.Photos
                    Case "【 ７ 】 天井(構造)" : Return _Data.A07.Photos
                    Case "【 ８ 】 コンクリート圧縮強度(構造)" : Return _Data.A08.Photos
                    Case "【 ９ 】 鉄筋探査(構造)" : Return _Data.A09.Photos
                    Case "【１０】 外壁(雨水)" : Return _Data.A10.Photos
                    Case "【１１】 内壁(雨水)" : Return _Data.A11.Photos
                    Case "【１２】 天井(雨水)" : Return _Data.A12.Photos
                    Case "【１３】 屋根(雨水)" : Return _Data.A13.Photos
                    Case "【１４】 耐震性に関する書類の確認" : Return _Data.A14.Photos
                    Case "【１５】 オプション設備配管【給水・給湯管】【排水管】【換気ダクト】" : Return _Data.A16.Photos
                    Case "【１６】 オプション給排水設備・電気設備・ガス設備" : Return _Data.A17.Photos
                End Select
            Case InputType.B
                Select Case bui
                    Case "基本情報" : Return _Data.Info.Photos
                    Case "【 １ 】 基礎(構造)" : Return _Data.B01.Photos
                    Case "【 ２ 】 土台・床組(構造)" : Return _Data.B02.Photos
                    Case "【 ３ 】 床(構造)" : Return _Data.B03.Photos
                    Case "【 ４ 】 柱及び梁(構造)" : Return _Data.B04.Photos
                    Case "【 ５ 】 外壁及び軒裏(構造)" : Return _Data.B05.Photos
                    Case "【 ６ 】 バルコニー(構造)" : Return _Data.B06.Photos
                    Case "【 ７ 】 内壁(構造)" : Return _Data.B07.Photos
                    Case "【 ８ 】 天井(構造)" : Return _Data.B08.Photos
                    Case "【 ９ 】 小屋組(下屋部分を含む)(構造)" : Return _Data.B09.Photos
                    Case "【１０】 蟻害(構造)" : Return _Data.B10.Photos
                    Case "【１１】 腐朽等(構造)" : Return _Data.B24.Photos
                    Case "【１２】 鉄筋探査(構造)" : Return _Data.B11.Photos
                    Case "【１３】 コンクリート圧縮強度(構造)" : Return _Data.B12.Photos
                    Case "【１４】 外壁(雨水)" : Return _Data.B13.Photos
                    Case "【１５】 軒裏(雨水)" : Return _Data.B14.Photos
                    Case "【１６】 バルコニー(及び共用廊下)(雨水)" : Return _Data.B15.Photos
                    Case "【１７】 内壁(雨水)" : Return _Data.B16.Photos
                    Case "【１８】 天井(雨水)" : Return _Data.B17.Photos
                    Case "【１９】 小屋組(雨水)" : Return _Data.B18.Photos
                    Case "【２０】 屋根(雨水)" : Return _Data.B19.Photos
                    Case "【２１】 耐震性に関する書類の確認" : Return _Data.B20.Photos
                    Case "【２２】 オプション設備配管【給水・給湯管】【排水管】【換気ダクト】" : Return _Data.B22.Photos
                    Case "【２３】 オプション給排水設備・電気設備・ガス設備" : Return _Data.B23.Photos
                End Select
        End Select
        ' Reached for a _Type other than A or B, or for a label with no case, including an empty
        ' Bui.
        Return Nothing
    End Function

    ''' <summary>
    ''' 調査項目の一覧を作る。先頭が「全て」で、続く項目の番号が写真の Check（ResetValue の Insp）になる。
    ''' 部位は部位コンボで選ばれているもので、Bui は変えない。
    ''' </summary>
    Private Sub CreateSelInsp()
        ' Labels not listed below, such as 基本情報 and the seismic-documents label, keep count 0. The
        ' combo then offers only 全て, so Insp can only be 0 for those parts.
        Dim count As Integer = 0
        Select Case _Type
            Case InputType.A
                ' The label is read from cmbSelBui.Text rather than from Bui. The two agree
                ' because cmbSelBui_SelectedValueChanged sets Bui from the selected item before
                ' calling here.
                Select Case cmbSelBui.Text
                    Case "【 ５ 】 バルコニー(及び共用廊下)(構造)", "【１１】 内壁(雨水)", "【１２】 天井(雨水)", "【１３】 屋根(雨水)"
                        count = 1
                    Case "【 ２ 】 床(構造)", "【 ３ 】 柱及び梁(構造)", "【１０】 外壁(雨水)", "【１６】 オプション給排水設備・電気設備・ガス設備"
                        count = 2
                    Case "【 ７ 】 天井(構造)"
                        count = 3
                    Case "【 １ 】 基礎(構造)", "【 ４ 】 外壁１(構造)", "【 ４ 】 外壁２(構造)", "【 ６ 】 内壁(構造)", "【１５】 オプション設備配管【給水・給湯管】【排水管】【換気ダクト】"
                        count = 5
                    Case "【 ９ 】 鉄筋探査(構造)"
                        count = 6
                    Case "【 ８ 】 コンクリート圧縮強度(構造)"
                        ' Each count equals the highest Insp that ResetValue handles for the same
                        ' label, for example 8 here and Insp 1 to 8 there. Changing one without
                        ' the other leaves category entries with no copy target, or targets with
                        ' no entry.
                        count = 8
                End Select
            Case InputType.B
                Select Case cmbSelBui.Text
                    Case "【 ２ 】 土台・床組(構造)", "【 ６ 】 バルコニー(構造)", "【 ８ 】 天井(構造)", "【 ９ 】 小屋組(下屋部分を含む)(構造)", "【１０】 蟻害(構造)", "【１１】 腐朽等(構造)", "【１６】 バルコニー(及び共用廊下)(雨水)", "【１７】 内壁(雨水)", "【１８】 天井(雨水)", "【１９】 小屋組(雨水)"
                        count = 1
                    Case "【 ７ 】 内壁(構造)", "【１２】 鉄筋探査(構造)", "【１３】 コンクリート圧縮強度(構造)", "【１４】 外壁(雨水)", "【１５】 軒裏(雨水)", "【２０】 屋根(雨水)", "【２３】 オプション給排水設備・電気設備・ガス設備"
                        count = 2
                    Case "【 ３ 】 床(構造)"
                        count = 3
                    Case "【 ４ 】 柱及び梁(構造)"
                        count = 4
                    Case "【 １ 】 基礎(構造)", "【２２】 オプション設備配管【給水・給湯管】【排水管】【換気ダクト】"
                        count = 5
                    Case "【 ５ 】 外壁及び軒裏(構造)"
                        count = 6
                End Select
        End Select

        ' 項目を入れ替える間は選択変更の処理を動かさない
        RemoveHandler cmbSelInsp.SelectedIndexChanged, AddressOf cmbSelInsp_SelectedIndexChanged
        ' After Clear the combo has no selection. The caller's later CreatePhotoList sets the
        ' index.
        Me.cmbSelInsp.Items.Clear()
        Me.cmbSelInsp.Items.Add("全て")
        ' Entry i sits at combo index i because 全て holds index 0, so the index read in
        ' cmbSelInsp_SelectedIndexChanged equals the item number. Example: count 3 gives 全て,
        ' 調査項目（1）, 調査項目（2） and 調査項目（3） at indexes 0 to 3.
        For i As Integer = 1 To count
            Me.cmbSelInsp.Items.Add("調査項目（" & i & "）")
        Next
        AddHandler cmbSelInsp.SelectedIndexChanged, AddressOf cmbSelInsp_SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' 写真のファイルから一覧の画像を作る。ファイルが無いときは noimage。
    ''' </summary>
    Private Function CreateImage(ByVal path As String) As System.Drawing.Image
        ' File.Exists returns False for an empty path as well as for a missing file, so such rows
        ' show the noimage resource instead of failing.
        If Not IO.File.Exists(path) Then
            Return My.Resources.noimage
        End If
        ' GDI+ はパスの \ を読み替えないので、clsExcelTypeA/B と同じくファイルの中身から作る
        Return New System.Drawing.Bitmap(New IO.MemoryStream(IO.File.ReadAllBytes(path)))
    End Function

    ''' <summary>
    ''' 一覧の値（備考など）が変わったら物件データに書き戻す
    ''' </summary>
    Private Sub GrdvPhoto_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs)
        ' This has no Handles clause. In this code it is attached by AddHandler in CreatePhotoList
        ' after the rows are filled. RowIndex is negative for header cells. A change in any data
        ' cell saves the whole part's list again.
        If e.RowIndex < 0 Then Exit Sub
        Call setPhotos()
    End Sub

    ''' <summary>
    ''' 選択列のクリックで ✓ を付け外しする（列は読み取り専用なので値はここで変える）
    ''' </summary>
    Private Sub GrdvPhoto_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles GrdvPhoto.CellClick
        ' Header clicks and clicks on other columns do nothing.
        If e.RowIndex < 0 OrElse e.ColumnIndex <> eCol.選択 Then Exit Sub
        Dim cell As DataGridViewCell = GrdvPhoto.Rows(e.RowIndex).Cells(eCol.選択)
        ' Writing Value raises CellValueChanged. While that handler is attached, the new mark is
        ' therefore stored in _Data through setPhotos without a separate call here.
        cell.Value = If(CStr(cell.Value) = "✓", "", "✓")
        ' 最大値・すべては、調査項目を絞っていて選択中の写真があるときだけ使える
        btnMax.Enabled = CInt(Insp) <> 0 AndAlso _
            GrdvPhoto.Rows.Cast(Of DataGridViewRow).Any(Function(r) CStr(r.Cells(eCol.選択).Value) = "✓")
        ' Both buttons share one state, as in CreatePhotoList. The Any check also scans hidden
        ' rows, matching the Selected flag computed there.
        btnAll.Enabled = btnMax.Enabled
    End Sub

    ''' <summary>
    ''' 削除：選んだ写真を部位の写真一覧から除く（一覧と物件データ）
    ''' </summary>
    Private Sub 削除ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 削除ToolStripMenuItem.Click
        ' CurrentRow is Nothing when the grid has no current cell, for example when it has no
        ' rows.
        If GrdvPhoto.CurrentRow Is Nothing Then Exit Sub
        GrdvPhoto.Rows.Remove(GrdvPhoto.CurrentRow)
        ' Removing a row does not raise CellValueChanged, so the list is stored here explicitly.
        ' The deleted photo leaves _Data because setPhotos rebuilds the list from the remaining
        ' rows only.
        Call setPhotos()
    End Sub

End Class
