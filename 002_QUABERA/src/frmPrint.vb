' Lets the user choose which report sheets to produce for an Inspection record. It shows them as a
' checkbox tree and hands the chosen names to clsExcel, which builds a workbook that is either
' saved where the user picks or opened as a PDF preview. The tree is built once on Load, according
' to the record's construction type. Each button reads the checked nodes back into a flat list of
' names and passes it to PrintTypeA or PrintTypeB, using False from the Excel button and True from
' the preview button. The Data field is set by the public constructor and read by Load and both
' buttons, so the form has to be created through that constructor. A progress form is shown while
' generation is awaited and is closed before the outcome or an error is reported.
Option Explicit On
Option Infer Off


Public Class frmPrint

    ''' <summary>
    ''' Only runs the designer setup; because it is private, outside code has to go through the
    ''' Inspection overload, so Data is always assigned before Load runs.
    ''' </summary>
    Private Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()


    End Sub
    Public Sub New(pData As Inspection)
        ' Me.New() must be the first statement of a chained constructor; it creates the controls
        ' before Data is stored. Load reads Data.Info.Construction, so passing Nothing here fails
        ' at Load.
        Me.New()
        Me.Data = pData
    End Sub


    ''' <summary>
    ''' Inspection record for the whole lifetime of the form, read at Load and by both buttons, and
    ''' passed to each new clsExcel.
    ''' </summary>
    Private Data As Inspection

#Region "列挙体"
    ''' <summary>
    ''' 帳票毎のXMLファイル判別 Type A
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum ExcelTypeA
        重要事項説明用
        調査報告書
        現況写真
    End Enum

    ''' <summary>
    ''' 帳票毎のXMLファイル判別　Type B
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum ExcelTypeB
        重要事項説明用
        調査報告書
        現況写真
    End Enum

#End Region


    Private Sub frmPrint_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Picks the tree layout from the construction type; any other value leaves the tree empty,
        ' and both buttons then reach their Case Else and report an error.
        Select Case Me.Data.Info.Construction
            Case clsConst.InputType.A
                CreateTreeTypeA()
            Case clsConst.InputType.B
                CreateTreeTypeB()
        End Select
    End Sub

    ''' <summary>
    ''' チェックボックスの誤動作防止
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tvSelectReport_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles tvSelectReport.MouseDown
        ' A click that lands on a node's text, not only on its checkbox, flips the check; setting
        ' Checked raises AfterCheck just as a checkbox click would.
        Dim tvi As TreeViewHitTestInfo = tvSelectReport.HitTest(e.Location)
        If tvi.Location = TreeViewHitTestLocations.Label Then
            tvi.Node.Checked = Not tvi.Node.Checked
        End If
    End Sub

    ''' <summary>
    ''' チェックボックス選択処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tvSelectReport_AfterCheck(sender As Object, e As System.Windows.Forms.TreeViewEventArgs) Handles tvSelectReport.AfterCheck

        ' Detaches this handler while it sets Checked on other nodes; otherwise each child or
        ' parent change would raise AfterCheck again and re-run this logic recursively.
        RemoveHandler tvSelectReport.AfterCheck, AddressOf tvSelectReport_AfterCheck
        ' Cascades downward, so for example checking 調査報告書 checks all sixteen of its page nodes at
        ' once.
        For Each tn As TreeNode In e.Node.Nodes
            tn.Checked = e.Node.Checked
        Next
        ' Keeps a parent checked while any child is checked. Unchecking 第1面 while 第2面 is still
        ' checked leaves 調査報告書 checked; unchecking the last checked child unchecks the parent.
        If e.Node.Parent IsNot Nothing Then
            Dim isChecked As Boolean = False
            For Each tn As TreeNode In e.Node.Parent.Nodes
                If tn.Checked Then
                    isChecked = True
                    Exit For
                End If
            Next
            e.Node.Parent.Checked = isChecked
        End If
        ' Reattaches the handler so the next user click is handled again.
        AddHandler tvSelectReport.AfterCheck, AddressOf tvSelectReport_AfterCheck
    End Sub

    ''' <summary>
    ''' Treeビュー作成 TypeA
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CreateTreeTypeA()
        ' Builds three root nodes in a fixed order; the first has no children, so its own checkbox
        ' alone selects it. The same node variable is reused, so each child is added to whichever
        ' root it last pointed at.
        Dim node As New TreeNode
        node.Text = "重要事項説明用"
        Me.tvSelectReport.Nodes.Add(node)

        node = New TreeNode
        node.Text = "調査報告書"
        Me.tvSelectReport.Nodes.Add(node)

        Dim child As New TreeNode
        child.Text = "第1面"
        node.Nodes.Add(child)

        child = New TreeNode
        child.Text = "第2面"
        node.Nodes.Add(child)

        child = New TreeNode
        child.Text = "第3面"
        node.Nodes.Add(child)

        child = New TreeNode
        child.Text = "第4面"
        node.Nodes.Add(child)

        child = New TreeNode
        child.Text = "第5面"
        node.Nodes.Add(child)

        child = New TreeNode
        child.Text = "第6面"
        node.Nodes.Add(child)

        child = New TreeNode
        child.Text = "第7面"
        node.Nodes.Add(child)

        child = New TreeNode
        child.Text = "第8面"
        node.Nodes.Add(child)

        child = New TreeNode
        child.Text = "第9面"
        node.Nodes.Add(child)

        child = New TreeNode
        child.Text = "第10面"
        node.Nodes.Add(child)

        child = New TreeNode
        child.Text = "第11面"
        node.Nodes.Add(child)

        child = New TreeNode
        child.Text = "第12面"
        node.Nodes.Add(child)

        child = New TreeNode
        child.Text = "第13面"
        node.Nodes.Add(child)

        child = New TreeNode
        child.Text = "第14面"
        node.Nodes.Add(child)

        child = New TreeNode
        child.Text = "第15面"
        node.Nodes.Add(child)

        child = New TreeNode
        child.Text = "第16面"
        node.Nodes.Add(child)

        ' Reassigning node here makes the next two children belong to the photo ledger root, not
        ' to the report root.
        node = New TreeNode
        node.Text = "瑕疵担保写真台帳"
        Me.tvSelectReport.Nodes.Add(node)

        child = New TreeNode
        child.Text = "写真シート表紙"
        node.Nodes.Add(child)

        child = New TreeNode
        child.Text = "写真シート"
        node.Nodes.Add(child)


    End Sub

    ''' <summary>
    ''' Treeビュー作成 TypeB
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CreateTreeTypeB()
        ' Builds the same tree as CreateTreeTypeA, with identical labels and order.
        Dim node As New TreeNode
        node.Text = "重要事項説明用"
        Me.tvSelectReport.Nodes.Add(node)

        node = New TreeNode
        node.Text = "調査報告書"
        Me.tvSelectReport.Nodes.Add(node)

        Dim child As New TreeNode
        child.Text = "第1面"
        node.Nodes.Add(child)

        child = New TreeNode
        child.Text = "第2面"
        node.Nodes.Add(child)

        child = New TreeNode
        child.Text = "第3面"
        node.Nodes.Add(child)

        child = New TreeNode
        child.Text = "第4面"
        node.Nodes.Add(child)

        child = New TreeNode
        child.Text = "第5面"
        node.Nodes.Add(child)

        child = New TreeNode
        child.Text = "第6面"
        node.Nodes.Add(child)

        child = New TreeNode
        child.Text = "第7面"
        node.Nodes.Add(child)

        child = New TreeNode
        child.Text = "第8面"
        node.Nodes.Add(child)

        child = New TreeNode
        child.Text = "第9面"
        node.Nodes.Add(child)

        child = New TreeNode
        child.Text = "第10面"
        node.Nodes.Add(child)

        child = New TreeNode
        child.Text = "第11面"
        node.Nodes.Add(child)

        child = New TreeNode
        child.Text = "第12面"
        node.Nodes.Add(child)

        child = New TreeNode
        child.Text = "第13面"
        node.Nodes.Add(child)

        child = New TreeNode
        child.Text = "第14面"
        node.Nodes.Add(child)

        child = New TreeNode
        child.Text = "第15面"
        node.Nodes.Add(child)

        child = New TreeNode
        child.Text = "第16面"
        node.Nodes.Add(child)

        node = New TreeNode
        node.Text = "瑕疵担保写真台帳"
        Me.tvSelectReport.Nodes.Add(node)

        child = New TreeNode
        child.Text = "写真シート表紙"
        node.Nodes.Add(child)

        child = New TreeNode
        child.Text = "写真シート"
        node.Nodes.Add(child)

    End Sub

    ''' <summary>
    ''' 印刷様式名称を取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function getPrintNamesA() As List(Of String)
        ' Walks the roots in display order and returns names in that order. For example, checking
        ' only 第3面 and 写真シート gives 第3面 then 写真シート, since AfterCheck has checked both parents. An
        ' empty list means nothing was selected.
        Dim rtn As New List(Of String)


        For Each tn As TreeNode In Me.tvSelectReport.Nodes
            ' Children are only inspected under a checked root; this relies on AfterCheck keeping
            ' a root checked whenever any of its children is.
            If tn.Checked Then
                ' This root has no children, so the root itself contributes its name.
                If tn.Text.Contains("重要事項説明用") Then
                    rtn.Add("重要事項説明用")
                End If
                ' For this root, only the checked pages are added and the root's own name is not.
                If tn.Text.Contains("調査報告書") Then
                    For Each child As TreeNode In tn.Nodes
                        If child.Checked = True Then
                            If child.Text.Contains("第1面") Then
                                rtn.Add("第1面")
                            ElseIf child.Text.Contains("第2面") Then
                                rtn.Add("第2面")
                            ElseIf child.Text.Contains("第3面") Then
                                rtn.Add("第3面")
                            ElseIf child.Text.Contains("第4面") Then
                                rtn.Add("第4面")
                            ElseIf child.Text.Contains("第5面") Then
                                rtn.Add("第5面")
                            ElseIf child.Text.Contains("第6面") Then
                                rtn.Add("第6面")
                            ElseIf child.Text.Contains("第7面") Then
                                rtn.Add("第7面")
                            ElseIf child.Text.Contains("第8面") Then
                                rtn.Add("第8面")
                            ElseIf child.Text.Contains("第9面") Then
                                rtn.Add("第9面")
                            ElseIf child.Text.Contains("第10面") Then
                                rtn.Add("第10面")
                            ElseIf child.Text.Contains("第11面") Then
                                rtn.Add("第11面")
                            ElseIf child.Text.Contains("第12面") Then
                                rtn.Add("第12面")
                            ElseIf child.Text.Contains("第13面") Then
                                rtn.Add("第13面")
                            ElseIf child.Text.Contains("第14面") Then
                                rtn.Add("第14面")
                            ElseIf child.Text.Contains("第15面") Then
                                rtn.Add("第15面")
                            ElseIf child.Text.Contains("第16面") Then
                                rtn.Add("第16面")
                            End If
                        End If
                    Next
                End If

                If tn.Text.Contains("瑕疵担保写真台帳") Then
                    For Each child As TreeNode In tn.Nodes
                        If child.Checked Then
                            ' Order matters: 写真シート is a substring of 写真シート表紙, so testing the cover
                            ' first keeps the cover from being reported as 写真シート.
                            If child.Text.Contains("写真シート表紙") Then
                                rtn.Add("写真シート表紙")
                            ElseIf child.Text.Contains("写真シート") Then
                                rtn.Add("写真シート")
                            End If
                        End If
                    Next
                End If

            End If
        Next
        Return rtn
    End Function

    ''' <summary>
    ''' 印刷様式名称を取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function getPrintNamesB() As List(Of String)
        ' Same traversal and matching rules as getPrintNamesA, used when the record is of
        ' construction type B.
        Dim rtn As New List(Of String)

        For Each tn As TreeNode In Me.tvSelectReport.Nodes
            If tn.Checked Then
                If tn.Text.Contains("重要事項説明用") Then
                    rtn.Add("重要事項説明用")
                End If
                If tn.Text.Contains("調査報告書") Then
                    For Each child As TreeNode In tn.Nodes
                        If child.Checked = True Then
                            If child.Text.Contains("第1面") Then
                                rtn.Add("第1面")
                            ElseIf child.Text.Contains("第2面") Then
                                rtn.Add("第2面")
                            ElseIf child.Text.Contains("第3面") Then
                                rtn.Add("第3面")
                            ElseIf child.Text.Contains("第4面") Then
                                rtn.Add("第4面")
                            ElseIf child.Text.Contains("第5面") Then
                                rtn.Add("第5面")
                            ElseIf child.Text.Contains("第6面") Then
                                rtn.Add("第6面")
                            ElseIf child.Text.Contains("第7面") Then
                                rtn.Add("第7面")
                            ElseIf child.Text.Contains("第8面") Then
                                rtn.Add("第8面")
                            ElseIf child.Text.Contains("第9面") Then
                                rtn.Add("第9面")
                            ElseIf child.Text.Contains("第10面") Then
                                rtn.Add("第10面")
                            ElseIf child.Text.Contains("第11面") Then
                                rtn.Add("第11面")
                            ElseIf child.Text.Contains("第12面") Then
                                rtn.Add("第12面")
                            ElseIf child.Text.Contains("第13面") Then
                                rtn.Add("第13面")
                            ElseIf child.Text.Contains("第14面") Then
                                rtn.Add("第14面")
                            ElseIf child.Text.Contains("第15面") Then
                                rtn.Add("第15面")
                            ElseIf child.Text.Contains("第16面") Then
                                rtn.Add("第16面")
                            ElseIf child.Text.Contains("第17面") Then
                                rtn.Add("第17面")
                            End If
                        End If
                    Next
                End If
                ' As in getPrintNamesA, the cover label is tested before 写真シート because the shorter
                ' label is contained in the longer one.
                If tn.Text.Contains("瑕疵担保写真台帳") Then
                    For Each child As TreeNode In tn.Nodes
                        If child.Checked Then
                            If child.Text.Contains("写真シート表紙") Then
                                rtn.Add("写真シート表紙")
                            ElseIf child.Text.Contains("写真シート") Then
                                rtn.Add("写真シート")
                            End If
                        End If
                    Next
                End If
            End If
        Next

        Return rtn
    End Function


    ''' <summary>
    ''' 閉じる
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Closes the form without producing any output.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Excel出力 ボタン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Async Sub btnExcel_Click(sender As System.Object, e As System.EventArgs) Handles btnExcel.Click
        ' Collects the selection, generates the workbook, and then moves the generated file to a
        ' location the user chooses.
        Dim _printNames As New List(Of String)
        Dim processingForm As frmProcessing = Nothing
        Dim ExcelControl As clsExcel

        Try
            ' The progress form receives this form and is shown before generation starts, so the
            ' user sees it for the whole await.
            processingForm = New frmProcessing(Me)

            '帳票作成中画面表示
            processingForm.Show()
            ' A new clsExcel is created per click from the same Data, so file paths from an
            ' earlier click are not reused.
            ExcelControl = New clsExcel(Me.Data)

            '構造判定
            Select Case Me.Data.Info.Construction
                Case clsConst.InputType.A
                    _printNames = Me.getPrintNamesA()
                    ' With no selection, the progress form is closed and the user is warned;
                    ' nothing is generated.
                    If _printNames.Count = 0 Then
                        '選択されていない
                        processingForm.Close()

                        MessageBox.Show(Me, "様式を選択してください。", "Excel出力", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub
                    End If
                    ' False is passed from the Excel button, while the preview button passes True
                    ' for the same call.
                    Await ExcelControl.PrintTypeA(_printNames, False)
                Case clsConst.InputType.B
                    _printNames = Me.getPrintNamesB()
                    If _printNames.Count = 0 Then
                        processingForm.Close()

                        MessageBox.Show(Me, "様式を選択してください。", "Excel出力", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub
                    End If

                    Await ExcelControl.PrintTypeB(_printNames, False)
                Case Else
                    ' An unknown construction type raises an exception that the outer Catch turns
                    ' into a message after closing the progress form.
                    Throw New Exception
            End Select

            'プリント処理
            processingForm.Close()


#Region "Excel保存"
            ' The presence of OutputExcel on disk is the only check that generation succeeded.
            If System.IO.File.Exists(ExcelControl.OutputExcel) Then

                Dim sfdExcel As New System.Windows.Forms.SaveFileDialog
                '出力先指定処理追加
                sfdExcel.FileName = System.IO.Path.GetFileName(ExcelControl.OutputExcel)
                sfdExcel.InitialDirectory = My.Settings.ExcelOutputPath
                sfdExcel.Title = "保存先を選択してください"

                Try

                    If sfdExcel.ShowDialog = Windows.Forms.DialogResult.OK Then
                        ' File.Move does not overwrite, so an existing file at the chosen path is
                        ' deleted first. If that file is open, Delete or Move throws, and the
                        ' inner Catch reports that the file may be in use.
                        If System.IO.File.Exists(sfdExcel.FileName) Then
                            System.IO.File.Delete(sfdExcel.FileName)
                        End If
                        ' The file is moved, not copied, so after a successful save it is no
                        ' longer at OutputExcel. If the dialog is cancelled, it stays where it was
                        ' generated.
                        System.IO.File.Move(ExcelControl.OutputExcel, sfdExcel.FileName)
                        MsgBox("出力しました。", MsgBoxStyle.SystemModal)
                    End If
                Catch exSub As Exception
                    MsgBox("Excel出力に失敗しました。" & vbCrLf & vbCrLf & "出力先の同名ファイルが、開かれている可能性が有ります。", MsgBoxStyle.SystemModal)
                End Try
            Else
                MsgBox("Excelファイルの作成に失敗しました。", MsgBoxStyle.SystemModal)
            End If
#End Region

        Catch ex As Exception
            If processingForm IsNot Nothing AndAlso Not processingForm.IsDisposed Then processingForm.Close()
            MsgBox(ex.Message, MsgBoxStyle.SystemModal)
        End Try
    End Sub


    ''' <summary>
    ''' PDFにプレビュー
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Async Sub btnPreview_Click(sender As System.Object, e As System.EventArgs) Handles btnPreview.Click
        ' Generates the selected sheets with the preview flag set and opens the resulting PDF in
        ' an external viewer.
        Dim processingForm As frmProcessing = Nothing
        Dim ExcelControl As clsExcel
        Dim _printNames As New List(Of String)

        Dim psi As System.Diagnostics.ProcessStartInfo
        Dim p As System.Diagnostics.Process

        Dim sumatraPath As String
        Try
            processingForm = New frmProcessing(Me)

            '帳票作成中画面表示
            processingForm.Show()
            ExcelControl = New clsExcel(Me.Data)


            '構造判定
            Select Case Me.Data.Info.Construction
                Case clsConst.InputType.A
                    _printNames = Me.getPrintNamesA()
                    If _printNames.Count = 0 Then
                        '選択されていない
                        processingForm.Close()

                        MessageBox.Show(Me, "様式を選択してください。", "プレビュー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub
                    End If
                    ' True is passed from the preview button; afterwards both OutputExcel and
                    ' OutputPDF are expected to exist.
                    Await ExcelControl.PrintTypeA(_printNames, True)
                Case clsConst.InputType.B
                    _printNames = Me.getPrintNamesB()
                    If _printNames.Count = 0 Then
                        processingForm.Close()

                        MessageBox.Show(Me, "様式を選択してください。", "プレビュー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub
                    End If

                    Await ExcelControl.PrintTypeB(_printNames, True)
                Case Else
                    Throw New Exception
            End Select

            'プリント処理
            processingForm.Close()

            ' Both the workbook and the PDF must exist; each missing file has its own message.
            If System.IO.File.Exists(ExcelControl.OutputExcel) Then

                If System.IO.File.Exists(ExcelControl.OutputPDF) Then

                    psi = New System.Diagnostics.ProcessStartInfo
                    p = New System.Diagnostics.Process

                    ' The viewer is expected in a Plugins folder under the application's startup
                    ' directory.
                    sumatraPath = System.Windows.Forms.Application.StartupPath & "\Plugins\SumatraPDF.exe"

                    Try
                        With psi
                            .FileName = sumatraPath
                            ' Wraps the PDF path in quotes so a path containing spaces reaches the
                            ' viewer as a single argument.
                            .Arguments = """" & ExcelControl.OutputPDF & """"
                            .CreateNoWindow = False
                            .WindowStyle = ProcessWindowStyle.Normal
                        End With

                        p.StartInfo = psi

                        ' WaitForExit is synchronous, so this form stays unresponsive until the
                        ' viewer window is closed.
                        If p.Start Then
                            p.WaitForExit()
                        Else
                            MessageBox.Show("プレビューに失敗しました。", "エラー", MessageBoxButtons.OK)
                        End If
                    Catch ex As InvalidOperationException
                        MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK)
                    Finally
                        ' The Process object is disposed whether or not Start succeeded.
                        p.Dispose()
                    End Try

                Else
                    MsgBox("PDFファイルの作成に失敗しました。", MsgBoxStyle.SystemModal)
                End If
            Else
                MsgBox("ファイルの作成に失敗しました。", MsgBoxStyle.SystemModal)
            End If
        Catch ex As Exception
            ' The IsDisposed check avoids closing a progress form that was already closed before
            ' the exception was raised.
            If processingForm IsNot Nothing AndAlso Not processingForm.IsDisposed Then processingForm.Close()
            MsgBox(ex.Message, MsgBoxStyle.SystemModal)
        End Try

    End Sub
End Class
