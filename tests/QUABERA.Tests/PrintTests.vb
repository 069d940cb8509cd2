Imports System.IO
Imports NPOI.SS.UserModel
Imports NPOI.XSSF.UserModel
Imports QUABERA.clsConst

''' <summary>
''' Report output as frmPrint builds it: sheets ticked in its tree, the Excel or preview button
''' pressed, the workbook (and PDF) read back.
''' </summary>
Public Class PrintTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each starts with QUABERA_PDF_VIEWER set to
    ''' true; the preview test overrides it.
    ''' </summary>
    Public Sub New()
        ' Plugins/SumatraPDF.exe (the viewer stand-in) runs this instead of mupdf: it returns at once.
        Environment.SetEnvironmentVariable("QUABERA_PDF_VIEWER", "true")
    End Sub

    <Fact>
    Public Sub ExcelButtonWritesTheTickedSheetsOfATypeACase()
        Dim folder As String = NewDataFolder()
        ' A random suffix keeps the name unique, since the tests look for output files by name in
        ' the shared temp folder.
        Dim data As QUABERA.Inspection = NewCase(InputType.A, "物件A-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        ' Only A02's photo 2 is selected, so the photo sheet gets one picture; Check1 = 4 must
        ' tick **A01_Check1_4 on 第5面.
        data.A02.Photos(1).SelPict = True
        data.A01.Check1 = 4
        WriteCase(folder, data)
        Dim target As String = Path.Combine(folder, "report.xlsx")

        ' Ticks four tree nodes and answers the save dialog with target; 写真シート comes out as
        ' numbered pages.
        Dim texts As List(Of String) = Run(data, "btnExcel_Click", target, "重要事項説明用", "第5面", "第6面", "写真シート")

        Assert.Equal({"出力しました。"}, texts)
        Using book As XSSFWorkbook = Open(target)
            Assert.Equal({"重要事項説明用", "第5面", "第6面", "写真シート1"}, SheetNames(book))
            Dim sheet As ISheet = book.GetSheet("重要事項説明用")
            ' MarkerValue finds the template cell holding a ** marker and reads the same position
            ' in the output; the DoesNotContain check below proves every marker was replaced.
            Assert.Equal(data.Info.TatemonoName, MarkerValue(sheet, "TypeA", "**TatemonoName"))
            Assert.Equal("■", MarkerValue(sheet, "TypeA", "**ResultA02_1"))
            Assert.Equal("□", MarkerValue(sheet, "TypeA", "**ResultA03_1"))
            ' A05 has no result: its row is struck out with a double line.
            Dim row As Integer = MarkerCell("TypeA", "重要事項説明用", "**ResultA05_DL").RowIndex
            ' The row comes from the template's **ResultA05_DL cell, then the shapes anchored on
            ' that row of the output are counted.
            Assert.Equal(2, CType(sheet.CreateDrawingPatriarch(), XSSFDrawing).GetShapes().OfType(Of XSSFSimpleShape)() _
                            .Count(Function(s) CType(s.GetAnchor(), XSSFClientAnchor).Row1 = row))
            Assert.Equal("居間", MarkerValue(book.GetSheet("第6面"), "TypeA", "**A02_Check1_a1"))
            Assert.Equal("■", MarkerValue(book.GetSheet("第5面"), "TypeA", "**A01_Check1_4"))
            Assert.DoesNotContain(AllTexts(book), Function(t) t.StartsWith("**"))
            ' The selected photo (2 of A02) on the upper half of the first page.
            Dim page As ISheet = book.GetSheet("写真シート1")
            ' Positions on a photo page are fixed by the template: the lower half repeats the
            ' upper layout 28 rows down, as the type-B test shows with 25/53, 3/31, 6/34 and 1/29.
            Assert.Equal(1.0, page.GetRow(3).GetCell(36).NumericCellValue)
            Assert.Equal("■", page.GetRow(6).GetCell(3).StringCellValue)
            Assert.Equal("■", page.GetRow(1).GetCell(18).StringCellValue)
            Assert.Equal("黒板2", page.GetRow(25).GetCell(15).StringCellValue)
            Assert.Equal("備考2", page.GetRow(25).GetCell(30).StringCellValue)
            AssertPhotos(page, 1)
            ' The photo sheet must have a print area set.
            Assert.NotNull(book.GetPrintArea(book.GetSheetIndex(page)))
        End Using
    End Sub

    <Fact>
    Public Sub PreviewButtonWritesThePdfOfATypeBCase()
        Dim folder As String = NewDataFolder()
        Dim data As QUABERA.Inspection = NewCase(InputType.B, "物件B-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        data.B17.Check1 = 3
        WriteCase(folder, data)
        ' The viewer copies the PDF it is given into the data folder.
        Environment.SetEnvironmentVariable("QUABERA_PDF_VIEWER", "cp -t " & folder)

        Dim texts As List(Of String) = Run(data, "btnPreview_Click", Nothing, "第1面", "第14面", "写真シート")

        Assert.Empty(texts)
        ' Output goes to the temp folder as the case name plus _*.pdf, with the workbook under the
        ' same name as .xlsx; Single fails if another such PDF is there, and both files are
        ' deleted at the end.
        Dim pdf As String = Assert.Single(Directory.GetFiles(Path.GetTempPath(), data.Info.TatemonoName & "_*.pdf"))
        ' Reading the data folder's copy, found by the temp PDF's file name, proves the viewer was
        ' given a real PDF: its first four characters must be %PDF.
        Assert.Equal("%PDF", File.ReadAllText(Path.Combine(folder, Path.GetFileName(pdf))).Substring(0, 4))
        Using book As XSSFWorkbook = Open(Path.ChangeExtension(pdf, ".xlsx"))
            Assert.Equal({"第1面", "第14面", "写真シート1", "写真シート2"}, SheetNames(book))
            Assert.Equal(data.Info.TatemonoName, MarkerValue(book.GetSheet("第1面"), "TypeB", "**TatemonoName"))
            Assert.Equal("■", MarkerValue(book.GetSheet("第14面"), "TypeB", "**B17_Check1_3"))
            ' Type B prints every photo (SelPict is not asked): 1 and 2 share the first page, upper
            ' and lower half; 3 opens the second.
            Dim page As ISheet = book.GetSheet("写真シート1")
            Assert.Equal("黒板1", page.GetRow(25).GetCell(15).StringCellValue)
            Assert.Equal("備考2", page.GetRow(53).GetCell(30).StringCellValue)
            Assert.Equal(2.0, page.GetRow(31).GetCell(36).NumericCellValue)
            Assert.Equal("■", page.GetRow(34).GetCell(3).StringCellValue)
            Assert.Equal("■", page.GetRow(29).GetCell(18).StringCellValue)
            ' Three photos at two per page: two on 写真シート1, one on 写真シート2.
            AssertPhotos(page, 2)
            AssertPhotos(book.GetSheet("写真シート2"), 1)
        End Using
        File.Delete(pdf)
        File.Delete(Path.ChangeExtension(pdf, ".xlsx"))
    End Sub

    <Fact>
    Public Sub NoTickedSheetAsksForOneAndWritesNothing()
        Dim data As QUABERA.Inspection = NewCase(InputType.A, "物件N-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        WriteCase(NewDataFolder(), data)

        ' With no sheet ticked both buttons stop with the message before any save dialog, so Run
        ' gets Nothing for the path, and no file named after the case may appear in temp.
        For Each handler As String In {"btnExcel_Click", "btnPreview_Click"}
            Assert.Equal({"様式を選択してください。"}, Run(data, handler, Nothing))
        Next
        Assert.Empty(Directory.GetFiles(Path.GetTempPath(), data.Info.TatemonoName & "_*"))
    End Sub

    ''' <summary>
    ''' Opens frmPrint for pData, ticks pSheets in its tree and presses pHandler, until the handler
    ''' is done. The save dialog is answered with pSaveAs. Returns the message texts.
    ''' </summary>
    Private Shared Function Run(ByVal pData As QUABERA.Inspection, ByVal pHandler As String, ByVal pSaveAs As String,
                                ByVal ParamArray pSheets() As String) As List(Of String)
        ' Using disposes the print form even when the handler or an assertion throws.
        Using form As New QUABERA.frmPrint(pData)
            form.Show()
            Dim tree As TreeView = MainTests.Find(Of TreeView)(form, "tvSelectReport")
            For Each name As String In pSheets
                Dim nodes As IEnumerable(Of TreeNode) = tree.Nodes.Cast(Of TreeNode)()
                ' Searches top-level nodes and their direct children only; First throws if no node
                ' at those levels has the text.
                nodes.Concat(nodes.SelectMany(Function(n) n.Nodes.Cast(Of TreeNode)())).First(Function(n) n.Text = name).Checked = True
            Next
            Return Answer(Sub()
                              Press(form, pHandler)
                              ' The handler may return while work goes on under frmProcessing, so
                              ' WaitFor pumps messages until none is open, failing after 120
                              ' seconds.
                              WaitFor(Function() Not Application.OpenForms.OfType(Of QUABERA.frmProcessing)().Any())
                          End Sub,
                          pOther:=Sub(dialog)
                                      ' Only a modal form other than a message box reaches here;
                                      ' the combo whose text ends in .xlsx is taken as the file
                                      ' name box, replaced with pSaveAs, and Save is clicked.
                                      dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.Text.EndsWith(".xlsx")).Text = pSaveAs
                                      dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save").PerformClick()
                                  End Sub)
        End Using
    End Function

    Private Shared Function Open(ByVal pPath As String) As XSSFWorkbook
        ' The workbook is read from a read-only stream that Using closes once loading ends.
        Using fs As New FileStream(pPath, FileMode.Open, FileAccess.Read)
            Return New XSSFWorkbook(fs)
        End Using
    End Function

    Private Shared Function SheetNames(ByVal pBook As XSSFWorkbook) As String()
        Return Enumerable.Range(0, pBook.NumberOfSheets).Select(Function(i) pBook.GetSheetName(i)).ToArray()
    End Function

    Private Shared Function AllTexts(ByVal pBook As XSSFWorkbook) As IEnumerable(Of String)
        ' Yields the text of every string cell on every sheet, so leftover ** markers anywhere can
        ' be found.
        Return From i In Enumerable.Range(0, pBook.NumberOfSheets), r As IRow In pBook.GetSheetAt(i), c As ICell In r Where c.CellType = CellType.String Select c.StringCellValue
    End Function

    ''' <summary>
    ''' The template cell that holds pMarker on the sheet of that name.
    ''' </summary>
    Private Shared Function MarkerCell(ByVal pTemplate As String, ByVal pSheet As String, ByVal pMarker As String) As ICell
        ' Opens the template, not the output, to find where a marker sits; First throws if it is
        ' missing, and callers use only the cell's row and column.
        Using book As XSSFWorkbook = Open(Path.Combine(Application.StartupPath, QUABERA.clsExcel.TEMPLATE_DIR, pTemplate & ".xlsx"))
            Return (From r As IRow In book.GetSheet(pSheet), c As ICell In r
                    Where c.CellType = CellType.String AndAlso c.StringCellValue = pMarker Select c).First()
        End Using
    End Function

    Private Shared Function MarkerValue(ByVal pSheet As ISheet, ByVal pTemplate As String, ByVal pMarker As String) As String
        Dim marker As ICell = MarkerCell(pTemplate, pSheet.SheetName, pMarker)
        Return pSheet.GetRow(marker.RowIndex).GetCell(marker.ColumnIndex).StringCellValue
    End Function

    ''' <summary>
    ''' The page holds pCount pictures, each the case's 64x48 photo (not the noimage placeholder),
    ''' inside a photo frame (columns 14-37, rows 6-23 or 34-51).
    ''' </summary>
    Private Shared Sub AssertPhotos(ByVal pPage As ISheet, ByVal pCount As Integer)
        ' CreateDrawingPatriarch gives the sheet's drawing, whose picture shapes are counted.
        Dim pictures As List(Of XSSFPicture) = CType(pPage.CreateDrawingPatriarch(), XSSFDrawing).GetShapes().OfType(Of XSSFPicture)().ToList()
        Assert.Equal(pCount, pictures.Count)
        For Each p As XSSFPicture In pictures
            Dim a As XSSFClientAnchor = CType(p.GetAnchor(), XSSFClientAnchor)
            Assert.InRange(a.Col1, 14, 37)
            Assert.InRange(a.Col2, a.Col1, 38)
            ' An anchor may end one past the frame, so Col2 may reach 38 and Row2 24 or 52.
            Assert.True((a.Row1 >= 6 AndAlso a.Row2 <= 24) OrElse (a.Row1 >= 34 AndAlso a.Row2 <= 52))
            ' Decoding the embedded bytes checks the case photo went in: it must be 64x48, so any
            ' image of another size fails.
            Using bmp As New Bitmap(New MemoryStream(p.PictureData.Data))
                Assert.Equal(New Size(64, 48), bmp.Size)
            End Using
        Next
    End Sub

End Class
