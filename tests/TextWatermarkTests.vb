Public Class TextWatermarkTests
    Private Shared Sub InWatermarkWindow(ByVal input As String, ByVal work As Action(Of Pdf.WATERMARK))
        Dim f = MainWindow()
        f.TabControl1.SelectedTab = f.TabPage9
        f.txtwatermarkinput.Text = input
        Click(f.rbtextwatermark, New Action(Of Form)(Sub(w)
                                                         work(w)
                                                         Click(CType(w, Pdf.WATERMARK).cmdcancel)
                                                     End Sub))
        f.Close()
    End Sub

    <Fact>
    Public Sub SolidTextStandsOnEveryPage()
        Dim output = NewPath(".pdf")
        InWatermarkWindow(NewPdf(2), Sub(w)
                                         Assert.Equal(Pdf.My.MyProject.Forms.Form1.txtwatermarkinput.Text, w.AxAcroPDF1.src)
                                         w.txtwatermark.Text = "CONFIDENTIAL"
                                         Click(w.BOLD_BUTTON)
                                         Click(w.cmdapply, output)
                                     End Sub)
        Dim pages = PageTexts(output)
        Assert.Equal(2, pages.Length)
        Assert.All(pages, Sub(page) Assert.Contains("CONFIDENTIAL", page.Replace(vbLf, "")))
    End Sub

    <Fact>
    Public Sub CancelledSaveWritesNothing()
        Dim before = Directory.GetFiles(Path.GetTempPath(), "*.pdf").Length
        InWatermarkWindow(NewPdf(1), Sub(w)
                                         w.txtwatermark.Text = "CONFIDENTIAL"
                                         Assert.Empty(Click(w.cmdapply, New Object() {Nothing}))
                                     End Sub)
        Assert.Equal(before + 1, Directory.GetFiles(Path.GetTempPath(), "*.pdf").Length)
    End Sub
End Class
