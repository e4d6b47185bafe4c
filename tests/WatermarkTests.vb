Imports System.Linq

''' <summary>
''' Drives the Water Mark tab's own layer options: a PDF page laid behind every page of the input,
''' an image stamped on every page, and the checks that refuse bad input before anything is written.
''' Results are read back with pdftotext and pdfimages.
''' </summary>
Public Class WatermarkTests
    Private Function WatermarkTab() As Pdf.Form1
        Dim f = MainWindow()
        f.TabControl1.SelectedTab = f.TabPage9
        Return f
    End Function

    <Fact>
    Public Sub PdfLayerGoesBehindEveryPage()
        Dim f = WatermarkTab()
        Dim output = NewPath(".pdf")
        Click(f.cmdwatermarkbrowse, NewPdf(2))
        Click(f.cmdbrowsepdf, NewPdf(1))
        Click(f.cmdwatermarksaveas, output)
        Dim said = Click(f.cmdapplywatermark)
        Assert.Contains("Successfully the given file is WaterMarked!", said(0))
        Click(f.cmdpdfpreview)
        f.Close()
        ' The preview writes its result to this fixed name in the temporary folder and shows it in
        ' the viewer, and that file is checked below in the same way as the saved output.
        Assert.Equal(Path.GetTempPath() & "tempsivxhypotek.pdf", f.Axwatermark.src)
        For Each file In {output, f.Axwatermark.src}
            Dim pages = PageTexts(file)
            Assert.Equal(2, pages.Length)
            ' The input's second page carries its own "Page 2" and the layer's "Page 1", which
            ' shows that the one-page layer is repeated on every page.
            Assert.Contains("Page 1", pages(1))
            Assert.Contains("Page 2", pages(1))
        Next
    End Sub

    <Fact>
    Public Sub ImageLayerIsStampedOnEveryPage()
        Dim f = WatermarkTab()
        Dim image = NewPath(".png")
        Using bm As New System.Drawing.Bitmap(40, 30, System.Drawing.Imaging.PixelFormat.Format8bppIndexed)
            bm.Save(image, System.Drawing.Imaging.ImageFormat.Png)
        End Using
        Dim output = NewPath(".pdf")
        Click(f.rbimagewatermark)
        Click(f.cmdwatermarkbrowse, NewPdf(2))
        Click(f.cmdbrowseimage, image)
        Click(f.rbAppstampimage)
        Click(f.cmdwatermarksaveas, output)
        Dim said = Click(f.cmdapplywatermark)
        f.Close()
        Assert.Equal({"Successfully the given file is WaterMarked!" & vbNewLine & vbNewLine & "Do you want open?"}, said)
        ' pdfimages -list prints two header lines, then one row per image with the page number in
        ' its first column, so rows for pages 1 and 2 show the stamp reached each page.
        Dim images = From row In Run("pdfimages", "-list """ & output & """").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Skip(2)
                     Select row.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
        Assert.Equal({"1", "2"}, images.Select(Function(columns) columns(0)).ToArray())
    End Sub

    <Fact>
    Public Sub ChecksRefuseAndWriteNothing()
        Dim f = WatermarkTab()
        Dim output = NewPath(".pdf")
        f.txtsaveaswatermark.Text = output
        f.txtinputpdf.Text = NewPdf(1)
        ' The checks are passed one at a time: a missing input, a text file, a damaged PDF, an
        ' empty save path, and an image path that names a PDF, each refused before any output
        ' exists.
        Assert.Contains("Please choose an existing PDF file!", Click(f.cmdapplywatermark)(0))
        f.txtwatermarkinput.Text = NewPath(".txt")
        File.WriteAllText(f.txtwatermarkinput.Text, "not a pdf")
        Assert.Contains("Please choose an existing PDF file!", Click(f.cmdapplywatermark)(0))
        f.txtwatermarkinput.Text = NewPath(".pdf")
        File.WriteAllText(f.txtwatermarkinput.Text, "not a pdf")
        ' A file ending in .pdf passes the file check, so this failure comes from reading the
        ' file.
        Assert.Equal({"Could not watermark " & f.txtwatermarkinput.Text & "!"}, Click(f.cmdapplywatermark))
        f.txtwatermarkinput.Text = NewPdf(2)
        f.txtsaveaswatermark.Text = ""
        Assert.Contains("Please choose a PDF file name in an existing folder", Click(f.cmdapplywatermark)(0))
        f.txtsaveaswatermark.Text = output
        Click(f.rbimagewatermark)
        ' The image path is set to a PDF, which the image check must refuse.
        f.txtinputimage.Text = f.txtinputpdf.Text
        Assert.Contains("Please choose an existing image file!", Click(f.cmdapplywatermark)(0))
        f.Close()
        Assert.False(File.Exists(output))
    End Sub
End Class
