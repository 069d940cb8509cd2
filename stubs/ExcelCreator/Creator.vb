' Fills an Excel workbook through NPOI and saves it as xlsx or, by running LibreOffice's soffice
' headless, as PDF. Open must come first, since every other call reads the workbook it loads. Open
' also records each cell whose text starts with "**" under the key sheet name + "!" + text, then
' blanks it. A sheet made later by CopySheet therefore has no markers of its own, and Cell on it
' throws ArgumentException. Cell and Pos build a Range on the sheet chosen by SheetNo; Range
' writes only to its top-left cell and hands its corners to Drawing, which fits a picture inside
' them keeping its aspect ratio, centred, or draws lines.
Imports System.Diagnostics
Imports System.Drawing
Imports System.IO
Imports NPOI.SS.UserModel
Imports NPOI.XSSF.UserModel

''' <summary>
''' Stand-in for AdvanceSoftware.ExcelCreator (a commercial Excel writer), which cannot be had here.
''' Only the members QUABERA calls, written from its callers: the work is done by NPOI, and the PDF
''' by LibreOffice (soffice, on the PATH).
''' </summary>
Namespace AdvanceSoftware.ExcelCreator

    ''' <summary>
    ''' 1冊のブック。テンプレートを開き、シートを選んで書き込み、xlsx と PDF に保存する。
    ''' </summary>
    Public Class Creator

        Private mBook As XSSFWorkbook
        ' テンプレートのマーカー（"**名前"）のセル。キーはシート名 + "!" + マーカー
        Private mMarkers As New Dictionary(Of String, ICell)

        ''' <summary>
        ''' 書き込み先のシート番号（0 から）
        ''' </summary>
        Public Property SheetNo As Integer

        ''' <summary>
        ''' テンプレートを開く。マーカーの位置を覚えて空にするので、書かれなかったマーカーは空のまま残る。
        ''' </summary>
        Public Sub Open(ByVal pTemplate As String)
            Using fs As New FileStream(pTemplate, FileMode.Open, FileAccess.Read)
                mBook = New XSSFWorkbook(fs)
            End Using
            For Each sh As ISheet In mBook
                For Each r As IRow In sh
                    For Each c As ICell In r
                        If c.CellType = CellType.String AndAlso c.StringCellValue.StartsWith("**") Then
                            mMarkers(sh.SheetName & "!" & c.StringCellValue) = c
                            c.SetBlank()
                        End If
                    Next
                Next
            Next
            SheetNo = 0
        End Sub

        ''' <summary>
        ''' シート名からシート番号を返す（無いときは -1）
        ''' </summary>
        Public Function SheetNo2(ByVal pName As String) As Integer
            Return mBook.GetSheetIndex(pName)
        End Function

        ''' <summary>
        ''' pIndex から pCount 枚のシートを削除する
        ''' </summary>
        Public Sub DeleteSheet(ByVal pIndex As Integer, ByVal pCount As Integer)
            For i As Integer = 1 To pCount
                mBook.RemoveSheetAt(pIndex)
            Next
        End Sub

        ''' <summary>
        ''' pSrc のシートを複製して pName と名付け、pDst の位置に置く
        ''' </summary>
        Public Sub CopySheet(ByVal pSrc As Integer, ByVal pDst As Integer, ByVal pName As String)
            Dim src As ISheet = mBook.GetSheetAt(pSrc)
            Dim area As String = mBook.GetPrintArea(pSrc)
            Dim copy As ISheet = mBook.CloneSheet(pSrc)
            mBook.SetSheetName(mBook.GetSheetIndex(copy), pName)
            mBook.SetSheetOrder(pName, pDst)
            ' 複製では用紙サイズ・倍率・印刷範囲が落ちるので写す
            copy.PrintSetup.PaperSize = src.PrintSetup.PaperSize
            copy.PrintSetup.Scale = src.PrintSetup.Scale
            If area IsNot Nothing Then
                mBook.SetPrintArea(pDst, area.Substring(area.LastIndexOf("!") + 1))
            End If
        End Sub

        ''' <summary>
        ''' 選択中のシートで、マーカー pName（"**名前"）が置かれていたセル
        ''' </summary>
        Public Function Cell(ByVal pName As String) As Range
            Dim c As ICell = Nothing
            Dim sh As ISheet = mBook.GetSheetAt(SheetNo)
            If Not mMarkers.TryGetValue(sh.SheetName & "!" & pName, c) Then
                Throw New ArgumentException(sh.SheetName & " に " & pName & " がありません。")
            End If
            Return New Range(sh, c.ColumnIndex, c.RowIndex, c.ColumnIndex, c.RowIndex)
        End Function

        ''' <summary>
        ''' 選択中のシートのセル（列・行とも 0 から）
        ''' </summary>
        Public Function Pos(ByVal pCol As Integer, ByVal pRow As Integer) As Range
            Return Pos(pCol, pRow, pCol, pRow)
        End Function

        ''' <summary>
        ''' 選択中のシートの範囲（左上と右下、0 から）
        ''' </summary>
        Public Function Pos(ByVal pCol1 As Integer, ByVal pRow1 As Integer, ByVal pCol2 As Integer, ByVal pRow2 As Integer) As Range
            Return New Range(mBook.GetSheetAt(SheetNo), pCol1, pRow1, pCol2, pRow2)
        End Function

        ''' <summary>
        ''' xlsx に保存する（選択中のシートを開いた状態で）
        ''' </summary>
        Public Sub Save(ByVal pPath As String)
            mBook.SetActiveSheet(SheetNo)
            Using fs As New FileStream(pPath, FileMode.Create)
                mBook.Write(fs)
            End Using
        End Sub

        ''' <summary>
        ''' PDF に保存する（作業フォルダに xlsx を書き、LibreOffice で変換する）
        ''' </summary>
        Public Sub SavePdf(ByVal pPath As String)
            Dim work As String = Path.Combine(Path.GetTempPath(), "excelcreator-" & Guid.NewGuid().ToString("N"))
            Dim xlsx As String = Path.Combine(work, Path.GetFileNameWithoutExtension(pPath) & ".xlsx")
            Directory.CreateDirectory(work)
            Save(xlsx)
            Dim profile As String = Path.Combine(Path.GetTempPath(), "excelcreator-soffice")
            Dim psi As New ProcessStartInfo("soffice", String.Format(
                "--headless --norestore -env:UserInstallation=file://{0} --convert-to pdf --outdir ""{1}"" ""{2}""", profile, work, xlsx))
            psi.UseShellExecute = False
            psi.RedirectStandardOutput = True
            psi.RedirectStandardError = True
            Using p As Process = Process.Start(psi)
                p.StandardOutput.ReadToEnd()
                p.StandardError.ReadToEnd()
                p.WaitForExit()
            End Using
            File.Copy(Path.ChangeExtension(xlsx, ".pdf"), pPath, True)
            Directory.Delete(work, True)
        End Sub

    End Class

    ''' <summary>
    ''' シート上のセル範囲。値は左上のセルに書く。
    ''' </summary>
    Public Class Range

        Private ReadOnly mSheet As ISheet
        Private ReadOnly mCol1, mRow1, mCol2, mRow2 As Integer

        Friend Sub New(ByVal pSheet As ISheet, ByVal pCol1 As Integer, ByVal pRow1 As Integer, ByVal pCol2 As Integer, ByVal pRow2 As Integer)
            mSheet = pSheet
            mCol1 = pCol1 : mRow1 = pRow1 : mCol2 = pCol2 : mRow2 = pRow2
        End Sub

        ''' <summary>
        ''' 文字列を書く
        ''' </summary>
        Public WriteOnly Property Str As String
            Set(ByVal value As String)
                GetCell().SetCellValue(value)
            End Set
        End Property

        ''' <summary>
        ''' 値を書く（数値は数値のまま、それ以外は文字列で）
        ''' </summary>
        Public WriteOnly Property Value As Object
            Set(ByVal value As Object)
                If TypeOf value Is String OrElse Not IsNumeric(value) Then
                    GetCell().SetCellValue(CStr(value))
                Else
                    GetCell().SetCellValue(CDbl(value))
                End If
            End Set
        End Property

        ''' <summary>
        ''' この範囲に置く図形
        ''' </summary>
        Public ReadOnly Property Drawing As Drawing
            Get
                Return New Drawing(mSheet, mCol1, mRow1, mCol2, mRow2)
            End Get
        End Property

        Private Function GetCell() As ICell
            Dim r As IRow = If(mSheet.GetRow(mRow1), mSheet.CreateRow(mRow1))
            Return If(r.GetCell(mCol1), r.CreateCell(mCol1))
        End Function

    End Class

    ''' <summary>
    ''' 範囲に画像や線を置く
    ''' </summary>
    Public Class Drawing

        Private Const EMU_PER_PIXEL As Double = 9525
        Private Const EMU_PER_POINT As Double = 12700
        Private ReadOnly mSheet As ISheet
        Private ReadOnly mCol1, mRow1, mCol2, mRow2 As Integer

        Friend Sub New(ByVal pSheet As ISheet, ByVal pCol1 As Integer, ByVal pRow1 As Integer, ByVal pCol2 As Integer, ByVal pRow2 As Integer)
            mSheet = pSheet
            mCol1 = pCol1 : mRow1 = pRow1 : mCol2 = pCol2 : mRow2 = pRow2
        End Sub

        ''' <summary>
        ''' 画像を縦横比を保って範囲に収め、中央に置く
        ''' </summary>
        Public Sub AddImage(ByVal pImage As Image)
            Dim bytes As Byte()
            Using ms As New MemoryStream
                pImage.Save(ms, Imaging.ImageFormat.Jpeg)
                bytes = ms.ToArray()
            End Using
            Dim w As Double = 0, h As Double = 0
            For c As Integer = mCol1 To mCol2 : w += ColWidth(c) : Next
            For r As Integer = mRow1 To mRow2 : h += RowHeight(r) : Next
            Dim scale As Double = Math.Min(w / pImage.Width, h / pImage.Height)
            Dim x As Double = (w - pImage.Width * scale) / 2, y As Double = (h - pImage.Height * scale) / 2
            Dim dx1, dy1, dx2, dy2 As Integer
            Dim col1 As Integer = Locate(mCol1, x, AddressOf ColWidth, dx1)
            Dim row1 As Integer = Locate(mRow1, y, AddressOf RowHeight, dy1)
            Dim col2 As Integer = Locate(mCol1, w - x, AddressOf ColWidth, dx2)
            Dim row2 As Integer = Locate(mRow1, h - y, AddressOf RowHeight, dy2)
            Dim index As Integer = mSheet.Workbook.AddPicture(bytes, PictureType.JPEG)
            mSheet.CreateDrawingPatriarch().CreatePicture(New XSSFClientAnchor(dx1, dy1, dx2, dy2, col1, row1, col2, row2), index)
        End Sub

        ''' <summary>
        ''' 範囲の左上のセルの高さの中ほどに、左端から pColumns 列分の二重線を引く
        ''' </summary>
        Public Sub AddDoubleLine(ByVal pColumns As Integer)
            Dim patriarch As XSSFDrawing = CType(mSheet.CreateDrawingPatriarch(), XSSFDrawing)
            For Each part As Double In {0.4, 0.6}
                Dim dy As Integer = CInt(RowHeight(mRow1) * part)
                Dim line As XSSFSimpleShape = patriarch.CreateSimpleShape(New XSSFClientAnchor(0, dy, 0, dy, mCol1, mRow1, mCol1 + pColumns, mRow1))
                line.ShapeType = ShapeTypes.Line
                line.SetLineStyleColor(0, 0, 0)
            Next
        End Sub

        ' 列の幅・行の高さ（EMU）
        Private Function ColWidth(ByVal pCol As Integer) As Double
            Return mSheet.GetColumnWidthInPixels(pCol) * EMU_PER_PIXEL
        End Function

        Private Function RowHeight(ByVal pRow As Integer) As Double
            Dim r As IRow = mSheet.GetRow(pRow)
            Return If(r Is Nothing, mSheet.DefaultRowHeightInPoints, r.HeightInPoints) * EMU_PER_POINT
        End Function

        ' pStart から pOffset 進んだ位置の列（行）番号と、その中での位置 pRest
        Private Shared Function Locate(ByVal pStart As Integer, ByVal pOffset As Double, ByVal pSize As Func(Of Integer, Double), ByRef pRest As Integer) As Integer
            Dim i As Integer = pStart
            Do While pOffset >= pSize(i)
                pOffset -= pSize(i)
                i += 1
            Loop
            pRest = CInt(pOffset)
            Return i
        End Function

    End Class

End Namespace
