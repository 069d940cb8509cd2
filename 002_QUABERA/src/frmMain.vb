Imports System.IO
Imports System.Xml.Serialization
Imports QUABERA.clsConst

''' <summary>
''' メイン画面：データフォルダの物件を一覧にし、開いた物件の部位毎の入力画面を表示・保存する
''' </summary>
Public Class frmMain

    Private Data As Inspection                                  '開いている物件データ
    Private CasePath As String                                  '開いている物件のフォルダ
    Private CaseFolder As String                                '物件一覧のデータフォルダ（環境設定のデータフォルダ\SAVE）
    ''' <summary>
    ''' Holds only cldBase screens, which later loops rely on when casting; keys match the
    ''' lstSection labels one to one.
    ''' </summary>
    Private FrmList As New Dictionary(Of String, Form)          '部位毎の入力画面（キーは部位名）

#Region "物件一覧"

    Private Sub frmMain_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Call ShowCaseList()
    End Sub

    ''' <summary>
    ''' データフォルダにある物件（SAVE.xml のあるフォルダ）を一覧にする
    ''' </summary>
    Private Sub ShowCaseList()
        Me.lstCase.Items.Clear()
        Try
            ' A missing config file does not throw; it yields an empty SaveFolder. Only a corrupt
            ' one lands in Catch, which leaves the list empty and CaseFolder unchanged.
            CaseFolder = New clsConfig().Load().FolderInfo.SaveFolder & "\" & SAVE_DIR
        Catch ex As Exception
            MsgBox("環境設定ファイルが壊れています。" & vbCrLf & _
                   "[config.xml]を削除し、再度、実行してください。", MsgBoxStyle.SystemModal)
            Exit Sub
        End Try
        If Not Directory.Exists(CaseFolder) Then Exit Sub
        For Each dir As String In Directory.GetDirectories(CaseFolder)
            ' A subfolder counts as a case only if it holds SAVE_FILE; its name is listed and
            ' later joined back onto CaseFolder by OpenCase.
            If File.Exists(Path.Combine(dir, SAVE_FILE)) Then
                Me.lstCase.Items.Add(Path.GetFileName(dir))
            End If
        Next
    End Sub

    '開くボタンクリック時
    Private Sub btnOpen_Click(sender As System.Object, e As System.EventArgs) Handles btnOpen.Click, lstCase.DoubleClick
        If Me.lstCase.SelectedItem Is Nothing Then Exit Sub
        Call OpenCase(CStr(Me.lstCase.SelectedItem))
    End Sub

#End Region

#Region "物件の表示・保存"

    ''' <summary>
    ''' 物件を開く：SAVE.xml を読み、物件タイプの入力画面を作って表示する
    ''' </summary>
    ''' <param name="pName">物件のフォルダ名（建物名称）</param>
    Private Sub OpenCase(ByVal pName As String)
        Dim wPath As String = CaseFolder & "\" & pName
        ' If the read throws, it does so before Data, CasePath or the screens change, so the
        ' previous case stays as it was.
        Using sr As New StreamReader(wPath & "\" & SAVE_FILE, System.Text.Encoding.UTF8)
            Data = CType(New XmlSerializer(GetType(Inspection)).Deserialize(sr), Inspection)
        End Using
        CasePath = wPath
        Me.Text = "QUABERA - " & pName

        '前の物件の入力画面を閉じる
        Me.lstSection.Items.Clear()
        ' Disposing each old screen also removes it from pnlInput.
        For Each frm As Form In FrmList.Values
            frm.Dispose()
        Next
        FrmList.Clear()

        ' A Construction other than A or B builds no screens, leaving the section list empty.
        Select Case Data.Info.Construction
            Case InputType.A
                ' The order of these calls is the order of the section list.
                AddScreen(TypeA_Inspection02, New cldTypeA02)
                AddScreen(TypeA_Inspection03, New cldTypeA03)
                AddScreen(TypeA_Inspection04_2, New cldTypeA04_2)
                AddScreen(TypeA_Inspection05, New cldTypeA05)
                AddScreen(TypeA_Inspection06, New cldTypeA06)
                AddScreen(TypeA_Inspection09, New cldTypeA09)
                AddScreen(TypeA_Inspection10, New cldTypeA10)
                AddScreen(TypeA_Inspection11, New cldTypeA11)
                AddScreen(TypeA_Inspection12, New cldTypeA12)
                AddScreen(TypeA_Inspection14, New cldTypeA14)
                AddScreen(TypeA_Inspection16, New cldTypeA16)
                AddScreen(TypeA_Inspection17, New cldTypeA17)
            Case InputType.B
                AddScreen(TypeB_Inspection01, New cldTypeB01)
                AddScreen(TypeB_Inspection02, New cldTypeB02)
                AddScreen(TypeB_Inspection03, New cldTypeB03)
                AddScreen(TypeB_Inspection04, New cldTypeB04)
                AddScreen(TypeB_Inspection05, New cldTypeB05)
                AddScreen(TypeB_Inspection06, New cldTypeB06)
                AddScreen(TypeB_Inspection07, New cldTypeB07)
                AddScreen(TypeB_Inspection08, New cldTypeB08)
                AddScreen(TypeB_Inspection09, New cldTypeB09)
                AddScreen(TypeB_Inspection10, New cldTypeB10)
                AddScreen(TypeB_Inspection11, New cldTypeB11)
                AddScreen(TypeB_Inspection12, New cldTypeB12)
                AddScreen(TypeB_Inspection13, New cldTypeB13)
                AddScreen(TypeB_Inspection14, New cldTypeB14)
                AddScreen(TypeB_Inspection15, New cldTypeB15)
                AddScreen(TypeB_Inspection16, New cldTypeB16)
                AddScreen(TypeB_Inspection17, New cldTypeB17)
                AddScreen(TypeB_Inspection18, New cldTypeB18)
                AddScreen(TypeB_Inspection19, New cldTypeB19)
                AddScreen(TypeB_Inspection20, New cldTypeB20)
                AddScreen(TypeB_Inspection22, New cldTypeB22)
                AddScreen(TypeB_Inspection23, New cldTypeB23)
        End Select

        For Each frm As cldBase In FrmList.Values
            frm.Read(Data)
        Next
        ' Read raised InputChanged while filling controls, which enabled Save; turning it off
        ' afterwards marks the freshly opened case as unchanged.
        Me.btnSave.Enabled = False
        ' Setting the index raises SelectedIndexChanged, which shows the first screen.
        If 0 < Me.lstSection.Items.Count Then Me.lstSection.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' 入力画面を枠なしでメイン画面に埋め込み、部位一覧に加える
    ''' </summary>
    Private Sub AddScreen(ByVal pLabel As String, ByVal pForm As cldBase)
        ' A form must stop being top-level before it can be added to another control's Controls.
        pForm.TopLevel = False
        pForm.Visible = False
        '表示したときにフォーカスが先頭のラジオボタンに入ると、そのボタンが選ばれてしまうので、備考欄に置いておく
        pForm.ActiveControl = pForm.Controls.Find("Bikou", True)(0)
        Me.pnlInput.Controls.Add(pForm)
        AddHandler pForm.InputChanged, AddressOf Screen_InputChanged
        ' Labels must be unique: a duplicate makes Add throw, after the form is already in
        ' pnlInput.
        FrmList.Add(pLabel, pForm)
        Me.lstSection.Items.Add(pLabel)
    End Sub

    '入力項目が変わったら保存できるようにする
    Private Sub Screen_InputChanged(sender As Object, e As System.EventArgs)
        Me.btnSave.Enabled = True
    End Sub

    '部位選択時：選んだ部位の入力画面を表示する
    Private Sub lstSection_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lstSection.SelectedIndexChanged
        ' With no selection, for instance once lstSection is empty, the current screen stays as it
        ' is.
        If Me.lstSection.SelectedItem Is Nothing Then Exit Sub
        Dim wSel As Form = FrmList(CStr(Me.lstSection.SelectedItem))
        For Each frm As Form In FrmList.Values
            ' Only the chosen screen stays visible, since all screens share pnlInput.
            If frm IsNot wSel Then frm.Hide()
        Next
        wSel.Show()
    End Sub

    ''' <summary>
    ''' 各入力画面の内容をデータに格納する
    ''' </summary>
    Private Sub SaveScreens()
        ' This only copies screen values into Data; nothing is written to disk here.
        For Each frm As cldBase In FrmList.Values
            frm.Save(Data)
        Next
    End Sub

    ''' <summary>
    ''' 物件を保存する：各入力画面の内容をデータに格納し、SAVE.xml に書き込む
    ''' </summary>
    Private Sub SaveCase()
        Call SaveScreens()
        ' SaveScreens runs first, so if writing fails Data already holds the screen values, and
        ' Save stays enabled because the line below is not reached.
        Using sw As New StreamWriter(CasePath & "\" & SAVE_FILE, False, System.Text.Encoding.UTF8)
            Call New XmlSerializer(GetType(Inspection)).Serialize(sw, Data)
        End Using
        Me.btnSave.Enabled = False
    End Sub

    '保存ボタンクリック時
    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click
        ' With no case opened, CasePath is Nothing, so saving is refused here.
        If Data Is Nothing Then Exit Sub
        Try
            Call SaveCase()
            MsgBox("保存しました。", MsgBoxStyle.SystemModal)
        Catch ex As Exception
            MsgBox("保存に失敗しました。" & vbCrLf & ex.Message, MsgBoxStyle.SystemModal)
        End Try
    End Sub

#End Region

#Region "他の画面"

    '写真ボタンクリック時：表示中の部位の写真一覧を開く
    Private Sub btnPhotos_Click(sender As System.Object, e As System.EventArgs) Handles btnPhotos.Click
        If Data Is Nothing Then Exit Sub
        Dim objFrm As New FrmPhotos
        objFrm.Type = Data.Info.Construction
        ' The dialog gets the same Data and FrmList objects, so its changes land in this case's
        ' data and screens directly.
        objFrm.Data = Data
        objFrm.Bui = CStr(Me.lstSection.SelectedItem)
        objFrm.Insp = 0
        objFrm.Path = CasePath
        objFrm.tgFrmList = FrmList
        objFrm.ShowDialog(Me)
        objFrm.Dispose()
        '写真の備考・削除は入力画面を通らないので、閉じたら保存できるようにする
        Me.btnSave.Enabled = True
    End Sub

    '帳票出力ボタンクリック時：入力画面の内容をデータに格納してから印刷画面を開く
    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click
        If Data Is Nothing Then Exit Sub
        ' The report is built from the current screen values even if they were never saved;
        ' SAVE.xml and the Save button are left untouched.
        Call SaveScreens()
        Dim objFrm As New frmPrint(Data)
        objFrm.ShowDialog(Me)
        objFrm.Dispose()
    End Sub

    '環境設定ボタンクリック時：閉じたら環境設定を読み直して物件一覧を作り直す
    Private Sub btnConfig_Click(sender As System.Object, e As System.EventArgs) Handles btnConfig.Click
        Dim objFrm As New frmConfig
        objFrm.ShowDialog(Me)
        objFrm.Dispose()
        ' The list is rebuilt even if the dialog was cancelled; the open case stays open even if
        ' its folder is no longer listed.
        Call ShowCaseList()
    End Sub

#End Region

End Class
