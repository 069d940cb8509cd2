''' <summary>
''' Stand-in for Adobe's ActiveX PDF viewer (AxAcroPDFLib.AxAcroPDF), which cannot be had here.
''' It does not draw the PDF: LoadFile shows the file's name as text.
''' </summary>
Namespace AxAcroPDFLib

    Public Class AxAcroPDF
        Inherits System.Windows.Forms.Label

        ''' <summary>
        ''' PDFファイルを表示する（ファイル名を文字で示す）
        ''' </summary>
        Public Sub LoadFile(ByVal fileName As String)
            Text = System.IO.Path.GetFileName(fileName)
        End Sub

    End Class

End Namespace
