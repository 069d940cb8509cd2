' Shows a PDF: the caller sets pdf_file before the form is displayed, and on Load an Acrobat
' ActiveX viewer is created, docked to fill the form, and opens that file.
Option Strict Off
Public Class FrmPreview
    Private pdfOcx As AxAcroPDFLib.AxAcroPDF
    Private m_pdf_file As String
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub
    Public Property pdf_file()
        Get
            Return m_pdf_file
        End Get
        Set(value)
            m_pdf_file = value
        End Set
    End Property

    Private Sub FrmPreview_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pdfOcx = New AxAcroPDFLib.AxAcroPDF
        pdfOcx.Dock = DockStyle.Fill
        Me.Controls.Add(pdfOcx)
        pdfOcx.LoadFile(m_pdf_file)
    End Sub

End Class
