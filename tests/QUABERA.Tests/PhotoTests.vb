Imports QUABERA.clsConst

''' <summary>
''' The photo screen, opened from the main window on the shown section (【 ２ 】 床(構造)).
''' </summary>
Public Class PhotoTests

    Private Shared Function Grid(ByVal pForm As Form) As DataGridView
        Return MainTests.Find(Of DataGridView)(pForm, "GrdvPhoto")
    End Function

    ''' <summary>
    ''' Only visible rows count, so photos filtered out by the item combo or deleted are left out;
    ''' the name comes from the ファイル名 column.
    ''' </summary>
    Private Shared Function VisibleFiles(ByVal pForm As Form) As String()
        Return Grid(pForm).Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Visible) _
            .Select(Function(r) CStr(r.Cells(QUABERA.FrmPhotos.eCol.ファイル名).Value)).ToArray()
    End Function

    ''' <summary>
    ''' Opens a type-A case whose 床 photos 2 and 3 are item 2 (or pData), shows 床 (or pLabel) and
    ''' opens the photo screen; pTest runs while it is open. Returns the main window (still open)
    ''' and the case folder.
    ''' </summary>
    Private Shared Function WithPhotos(ByVal pTest As Action(Of QUABERA.FrmPhotos), ByRef pCaseFolder As String, Optional ByVal pData As QUABERA.Inspection = Nothing, Optional ByVal pLabel As String = TypeA_Inspection02) As QUABERA.frmMain
        Dim data As QUABERA.Inspection = pData
        If data Is Nothing Then
            data = TestCases.NewCase(InputType.A, "写真邸")
            ' Photo 2 gets Check 2 and photo 3 CheckState "2", so both fall under 調査項目（2） while
            ' photo 1 stays under item 1.
            data.A02.Photos(1).Check = 2
            data.A02.Photos(2).CheckState = "2"
        End If
        pCaseFolder = TestCases.WriteCase(TestCases.NewDataFolder(), data)
        ' The case is opened by TatemonoName, so a case passed as pData must carry its own name.
        Dim main As QUABERA.frmMain = MainTests.OpenInMain(data.Info.TatemonoName)
        MainTests.ShowSection(main, pLabel)
        ' pTest runs in Answer's timer tick while the photo form's modal loop runs; its exception
        ' is caught, the form closed in Finally so btnPhotos_Click can return, and the exception
        ' rethrown afterwards with its stack kept.
        Dim failure As Exception = Nothing
        Dialogs.Answer(Sub() Dialogs.Press(main, "btnPhotos_Click"), pOther:=
            Sub(f)
                Try
                    pTest(CType(f, QUABERA.FrmPhotos))
                Catch ex As Exception
                    failure = ex
                Finally
                    f.Close()
                End Try
            End Sub)
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
        ' The main window is returned still open; callers must close it.
        Return main
    End Function

    <Fact>
    Public Sub ShowsOnlyTheChosenItemsPhotos()
        Dim caseFolder As String = Nothing
        WithPhotos(Sub(f)
                       Dim items = MainTests.Find(Of ComboBox)(f, "cmbSelInsp")
                       Assert.Equal({"全て", "調査項目（1）", "調査項目（2）"}, items.Items.Cast(Of String)())
                       Assert.Equal({"photo1.jpg", "photo2.jpg", "photo3.jpg"}, VisibleFiles(f))
                       ' The 写真 cell holds a loaded Bitmap, not a file path.
                       Assert.IsType(Of Bitmap)(Grid(f).Rows(0).Cells(QUABERA.FrmPhotos.eCol.写真).Value)
                       ' Index 0 (全て) shows all three photos, 1 only photo1, 2 photos 2 and 3.
                       items.SelectedIndex = 1
                       Assert.Equal({"photo1.jpg"}, VisibleFiles(f))
                       items.SelectedIndex = 2
                       Assert.Equal({"photo2.jpg", "photo3.jpg"}, VisibleFiles(f))
                   End Sub, caseFolder).Close()
    End Sub

    <Fact>
    Public Sub MergesTheTickedPhotosIntoTheSection()
        Dim caseFolder As String = Nothing
        WithPhotos(Sub(f)
                       MainTests.Find(Of ComboBox)(f, "cmbSelInsp").SelectedIndex = 2
                       Dim btnMax = MainTests.Find(Of Button)(f, "btnMax")
                       Assert.False(btnMax.Enabled)
                       For Each row As Integer In {1, 2}
                           ' Clicking the 選択 cell of rows 1 and 2 ticks photos 2 and 3, which
                           ' enables btnMax.
                           Dialogs.Press(f, "GrdvPhoto_CellClick", New DataGridViewCellEventArgs(QUABERA.FrmPhotos.eCol.選択, row))
                       Next
                       Assert.True(btnMax.Enabled)
                       Dim data As QUABERA.Inspection = CType(f.Data, QUABERA.Inspection)
                       ' tgFrmList maps a section label to its screen, so merged values can be
                       ' checked on the screen as well as in Data.
                       Dim screen As Form = CType(f.tgFrmList, Dictionary(Of String, Form))(TypeA_Inspection02)

                       ' 最大値 takes the larger value with its own text.
                       Dialogs.Press(f, "btnMax_Click")
                       ' Photos 2 and 3 carry 位置2 with 20 and 位置3 with 30; 30 is the larger, so
                       ' 位置3 is taken with it and Check2 becomes 2.
                       Assert.Equal({2, "位置3", "30"}, New Object() {data.A02.Check2, data.A02.Check2_a, data.A02.Check2_b})
                       Assert.True(MainTests.Find(Of RadioButton)(screen, "Check2_2").Checked)
                       Assert.Equal("位置3", MainTests.Find(Of TextBox)(screen, "Check2_a").Text)

                       ' すべて joins every ticked photo's values.
                       Dialogs.Press(f, "btnAll_Click")
                       Assert.Equal({"位置2 , 位置3", "20 , 30"}, {data.A02.Check2_a, data.A02.Check2_b})
                       Assert.Equal("20 , 30", MainTests.Find(Of TextBox)(screen, "Check2_b").Text)
                       ' SelPict follows the ticks: photo 1 unticked, photos 2 and 3 ticked.
                       Assert.Equal({False, True, True}, data.A02.Photos.Select(Function(p) p.SelPict))
                   End Sub, caseFolder).Close()
    End Sub

    <Fact>
    Public Sub MergesBothSubChecksOfTypeBInnerWallItem2()
        Dim data As QUABERA.Inspection = TestCases.NewCase(InputType.B, "内壁邸")
        ' B07 is given B02's photos so the same three photos back the 内壁 section; only row 2 is
        ' ticked, so 最大値 copies photo 3's 位置3 and 30.
        data.B07.Photos = data.B02.Photos
        Dim caseFolder As String = Nothing
        WithPhotos(Sub(f)
                       MainTests.Find(Of ComboBox)(f, "cmbSelInsp").SelectedIndex = 2
                       Dialogs.Press(f, "GrdvPhoto_CellClick", New DataGridViewCellEventArgs(QUABERA.FrmPhotos.eCol.選択, 2))
                       Dialogs.Press(f, "btnMax_Click")
                       Dim merged As QUABERA.Inspection = CType(f.Data, QUABERA.Inspection)
                       Assert.Equal({"位置3", "30"}, {merged.B07.Check2_a, merged.B07.Check2_b})
                   End Sub, caseFolder, data, TypeB_Inspection07).Close()
    End Sub

    <Fact>
    Public Sub EditsAndDeletionsReachSaveXml()
        Dim caseFolder As String = Nothing
        Dim main As QUABERA.frmMain = WithPhotos(
            Sub(f)
                Dim g As DataGridView = Grid(f)
                g.Rows(0).Cells(QUABERA.FrmPhotos.eCol.備考).Value = "書き換えた写真備考"
                ' Making row 3's 備考 cell current chooses the photo that 削除 removes; the grid must
                ' have a context menu for that item.
                g.CurrentCell = g.Rows(2).Cells(QUABERA.FrmPhotos.eCol.備考)
                Assert.NotNull(g.ContextMenuStrip)
                Dialogs.Press(f, "削除ToolStripMenuItem_Click")
                Assert.Equal({"photo1.jpg", "photo2.jpg"}, VisibleFiles(f))
            End Sub, caseFolder)
        Try
            ' Saving after the photo form has closed must write both photo 1's new comment and the
            ' removal of photo 3 into the case file.
            Dialogs.Answer(Sub() Dialogs.Press(main, "btnSave_Click"))
        Finally
            main.Close()
        End Try
        Dim saved As QUABERA.Inspection = TestCases.ReadCase(caseFolder)
        Assert.Equal({"photo1.jpg", "photo2.jpg"}, saved.A02.Photos.Select(Function(p) p.FileName))
        Assert.Equal({"書き換えた写真備考", "備考2"}, saved.A02.Photos.Select(Function(p) p.InputComment))
    End Sub

End Class
