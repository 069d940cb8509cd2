Imports System.IO

''' <summary>
''' The library parts that nothing in the program calls yet, used as README's examples use them:
''' fentaTo's file classes, the JACIC photo check, the PDF preview and the progress dialog.
''' </summary>
Public Class LibraryTests

    ''' <summary>
    ''' Makes a zero-filled file of pBytes bytes in its own new temp folder, so a copy made beside
    ''' it cannot clash with another test; 0 bytes gives an empty file.
    ''' </summary>
    Private Shared Function NewFile(ByVal pName As String, ByVal pBytes As Integer) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "quabera-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim name As String = Path.Combine(folder, pName)
        File.WriteAllBytes(name, New Byte(pBytes - 1) {})
        Return name
    End Function

    <Fact>
    Public Sub FileInfoReportsTheLengthAndCopies()
        ' The destination does not exist yet, so CopyTo without a flag must succeed; the flag test
        ' shows it throws when the file exists.
        Dim src As String = NewFile("写真1.jpg", 1234)
        Dim dst As String = Path.Combine(Path.GetDirectoryName(src), "写真2.jpg")

        Dim info As New QUABERA.fentaTo.FileInfo(src)
        info.CopyTo(dst)

        Assert.Equal(1234L, info.Length)
        Assert.Equal(File.ReadAllBytes(src), File.ReadAllBytes(dst))
        Assert.False(info.IsDirectory)
        Assert.Equal(File.GetLastWriteTimeUtc(src), info.LastWriteTimeUtc)
        Assert.Equal(DateTimeKind.Utc, info.LastWriteTimeUtc.Kind)
    End Sub

    <Fact>
    Public Sub FolderDialogSetsSelectPathOnlyOnOK()
        Dim folder As String = Path.GetDirectoryName(NewFile("a.jpg", 1))
        Dim dialog As New QUABERA.fentaTo.FolderBrowserDialog With {.RootFolder = folder}

        ' With RootFolder set, ShowDialog is expected to return OK and copy it to SelectPath; an
        ' empty RootFolder gives Cancel and leaves the earlier SelectPath as it was.
        Assert.Equal(DialogResult.OK, dialog.ShowDialog())
        Assert.Equal(folder, dialog.SelectPath)
        dialog.RootFolder = ""
        Assert.Equal(DialogResult.Cancel, dialog.ShowDialog())
        Assert.Equal(folder, dialog.SelectPath)
    End Sub

    <Fact>
    Public Sub LengthIsKeptUntilRefresh()
        Dim name As String = NewFile("a.jpg", 10)
        Dim info As New QUABERA.fentaTo.FileInfo(name)
        Assert.Equal(10L, info.Length)

        ' Length is cached: 10 bytes plus 5 appended still reads 10 until Refresh reads the file
        ' again and gives 15.
        File.AppendAllText(name, "12345")
        Assert.Equal(10L, info.Length)
        info.Refresh()
        Assert.Equal(15L, info.Length)
    End Sub

    <Fact>
    Public Sub FindDataJoinsTheHighAndLowWords()
        ' The 64-bit size is the high word shifted 32 bits plus the low word taken unsigned: 1 and
        ' &H80000010 join to &H180000010, and the low word's top bit checks it is not
        ' sign-extended; FILETIME joins the same way into &H180000000.
        Dim data As New QUABERA.fentaTo.WIN32_FIND_DATA With {.cFileName = "a.jpg", .nFileSizeHigh = 1, .nFileSizeLow = &H80000010UI}
        data.ftLastWriteTime = New QUABERA.fentaTo.FILETIME With {.dwHighDateTime = 1, .dwLowDateTime = &H80000000UI}

        Dim info As New QUABERA.fentaTo.FileInfo("/photos", data)

        ' FullName joins the given folder and cFileName with Path.Combine.
        Assert.Equal(Path.Combine("/photos", "a.jpg"), info.FullName)
        Assert.Equal(&H180000010L, info.Length)
        Assert.Equal(DateTime.FromFileTimeUtc(&H180000000L), info.LastWriteTimeUtc)
        Assert.Equal(DateTimeKind.Utc, info.LastWriteTimeUtc.Kind)
    End Sub

    <Fact>
    Public Sub CopyFlagsKeepOrReplaceTheDestination()
        Dim src As String = NewFile("a.jpg", 3)
        Dim dst As String = Path.Combine(Path.GetDirectoryName(src), "b.jpg")
        File.WriteAllText(dst, "x")
        Dim info As New QUABERA.fentaTo.FileInfo(src)

        ' An existing destination raises IOException without a flag and with CopyFailExists; with
        ' CopyNewer the copy goes ahead only over an older file, so a 1-byte file an hour newer
        ' stays at 1 byte and one an hour older becomes the 3-byte source.
        Assert.Throws(Of IOException)(Sub() info.CopyTo(dst))
        Assert.Throws(Of IOException)(Sub() info.CopyTo(dst, QUABERA.fentaTo.FileInfo.CopyFailExists))
        File.SetLastWriteTimeUtc(dst, File.GetLastWriteTimeUtc(src).AddHours(1))
        info.CopyTo(dst, QUABERA.fentaTo.FileInfo.CopyNewer)
        Assert.Equal(1L, New FileInfo(dst).Length)
        File.SetLastWriteTimeUtc(dst, File.GetLastWriteTimeUtc(src).AddHours(-1))
        info.CopyTo(dst, QUABERA.fentaTo.FileInfo.CopyNewer)
        Assert.Equal(3L, New FileInfo(dst).Length)
    End Sub

    <Fact>
    Public Sub CheckHashAnswersForAPhoto()
        ' A 10-byte zero-filled .jpg is expected to make the check return 1.
        Assert.Equal(1, QUABERA.JACIC_CheckHash.JACIC_CheckHashValue(NewFile("写真1.jpg", 10)))
    End Sub

    <Fact>
    Public Sub PreviewOpensOnAPdf()
        Dim pdf As String = NewFile("報告書.pdf", 10)
        Using frm As New QUABERA.FrmPreview
            frm.pdf_file = pdf
            frm.Show()
            Application.DoEvents()

            ' The form is expected to hold exactly one AxAcroPDF control whose Text is the file's
            ' name without its folder.
            Assert.Equal("報告書.pdf", frm.Controls.OfType(Of AxAcroPDFLib.AxAcroPDF)().Single().Text)
        End Using
    End Sub

    <Fact>
    Public Sub ProgressShowsOverItsOwnerUntilStopped()
        ' A fixed owner rectangle makes the centred position computable: Left should be 40 + (1000
        ' - Width) / 2 and Top 30 + (700 - Height) / 2, within one pixel for rounding.
        Using owner As New Form With {.StartPosition = FormStartPosition.Manual, .Location = New Point(40, 30), .Size = New Size(1000, 700)}
            owner.Show()
            Dim frm As New QUABERA.FormProgress
            frm.Show(owner)
            frm.SetMax(10)
            frm.SetPos(4)
            frm.SetMessage("a.jpg", "b.jpg")
            Application.DoEvents()

            Assert.Equal(4, frm.Controls.OfType(Of ProgressBar)().Single().Value)
            Assert.InRange(frm.Left - (40 + (1000 - frm.Width) / 2), -1, 1)
            Assert.InRange(frm.Top - (30 + (700 - frm.Height) / 2), -1, 1)
            ' IsStop starts False and turns True once ButtonStop is clicked.
            Assert.False(frm.IsStop)
            CType(frm.Controls("ButtonStop"), Button).PerformClick()
            Assert.True(frm.IsStop)
            frm.Close()
        End Using
    End Sub

End Class
