Imports System.IO
Imports System.Threading.Tasks
Imports AdvanceSoftware.ExcelCreator

''' <summary>
''' 帳票出力。物件タイプのテンプレートを開き、選ばれた様式のシートだけを書き込んで残し、Excel（プレビュー
''' のときは PDF も）に保存する。呼び出し元は出力ファイルの有無で成否を見る。
''' </summary>
Public Class clsExcel

    Public Const TEMPLATE_DIR As String = "Template"

    Private Data As Inspection

    ''' <summary>
    ''' 出力する Excel ファイル（一時フォルダの「建物名称_日時.xlsx」）
    ''' </summary>
    Public ReadOnly OutputExcel As String
    ''' <summary>
    ''' プレビュー用の PDF ファイル（OutputExcel と同じ名前）
    ''' </summary>
    Public ReadOnly OutputPDF As String

    Public Sub New(ByVal pData As Inspection)
        Data = pData
        ' The name is the trimmed building name, an underscore and a 14-digit local timestamp
        ' (yyyyMMddHHmmss), so " ABC " gives ABC_ plus those digits and .xlsx; two exports of one
        ' building in the same second share a name.
        OutputExcel = Path.Combine(Path.GetTempPath(), Data.Info.TatemonoName.Trim & "_" & Now.ToString("yyyyMMddHHmmss") & ".xlsx")
        OutputPDF = Path.ChangeExtension(OutputExcel, ".pdf")
    End Sub

    ''' <summary>
    ''' Type A の帳票を出力する
    ''' </summary>
    ''' <param name="pNames">様式名（clsExcelTypeA.Report の名前）</param>
    ''' <param name="pPreview">PDF も作る</param>
    Public Function PrintTypeA(ByVal pNames As List(Of String), ByVal pPreview As Boolean) As Task
        Dim creator As New Creator
        ' The Creator is made here, but all template work runs on a pool thread; any exception,
        ' including a writer method that does not exist, faults the returned Task instead of
        ' reaching the caller directly.
        Return Task.Run(Sub() Print(creator, "TypeA.xlsx", New clsExcelTypeA(creator, OutputExcel, Data), New clsCheckPrintA(creator), pNames, pPreview))
    End Function

    ''' <summary>
    ''' Type B の帳票を出力する
    ''' </summary>
    ''' <param name="pNames">様式名（clsExcelTypeB.Report の名前）</param>
    ''' <param name="pPreview">PDF も作る</param>
    Public Function PrintTypeB(ByVal pNames As List(Of String), ByVal pPreview As Boolean) As Task
        Dim creator As New Creator
        Return Task.Run(Sub() Print(creator, "TypeB.xlsx", New clsExcelTypeB(creator, OutputExcel, Data), New clsCheckPrintB(creator), pNames, pPreview))
    End Function

    ''' <summary>
    ''' 様式ごとに同じ名前の書込みメソッドで書き、選ばれなかったシートを削除して保存する。
    ''' 書込みに失敗したシートがあるときはファイルを作らない。
    ''' </summary>
    Private Sub Print(ByVal pCreator As Creator, ByVal pTemplate As String, ByVal pExcel As Object, ByVal pCheck As Object,
                      ByVal pNames As List(Of String), ByVal pPreview As Boolean)
        Dim ok As Boolean = True
        pCreator.Open(Path.Combine(Application.StartupPath, TEMPLATE_DIR, pTemplate))
        ' 写真シートはシートを追加・削除するので最後に書く（様式名はツリーの順で、写真シートが最後）
        For Each name As String In pNames
            ' CallByName binds late: each name must be a method on the writer and a settable
            ' property on the checker, or MissingMemberException is thrown. VB And does not
            ' short-circuit, so after one writer returns False the remaining sheets are still
            ' written, but ok stays False.
            ok = ok And CBool(CallByName(pExcel, name, CallType.Method))
            CallByName(pCheck, name, CallType.Let, True)
        Next
        ' Unchosen sheets are removed even when a writer failed; the result is simply not saved
        ' then.
        pCheck.DeleteSheets()
        If ok Then
            ' Whatever sheet the writers left selected, SheetNo goes back to the first one before
            ' saving.
            pCreator.SheetNo = 0
            pCreator.Save(OutputExcel)
            If pPreview Then
                pCreator.SavePdf(OutputPDF)
            End If
        End If
    End Sub

    ''' <summary>
    ''' 対象外の項目の行を消す：マーカー pCellName（"**～_DL"）のセルから pLength 列分に二重線を引く
    ''' </summary>
    Public Shared Sub LineStyleDoubleAdd(ByVal pCreator As Creator, ByVal pCellName As String, ByVal pLength As String)
        ' pLength is a string turned into the column count; a non-numeric value throws
        ' InvalidCastException.
        pCreator.Cell(pCellName).Drawing.AddDoubleLine(CInt(pLength))
    End Sub

End Class
