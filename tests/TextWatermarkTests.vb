''' <summary>
''' Drives the text watermark window that selecting the text option on the Water Mark tab opens
''' modally. InWatermarkWindow hands that window to a test body as Click's Action(Of Form) answer,
''' then presses Cancel so the modal call returns. Checks on the written PDF run after the window
''' has closed.
''' </summary>
Public Class TextWatermarkTests
    Private Shared Sub InWatermarkWindow(ByVal input As String, ByVal work As Action(Of Pdf.WATERMARK))
        Dim f = MainWindow()
        f.TabControl1.SelectedTab = f.TabPage9
        f.txtwatermarkinput.Text = input
        ' Click stops its timer before it runs the Action, so message boxes and dialogs raised
        ' inside the body are answered by the nested Click calls there.
        Click(f.rbtextwatermark, New Action(Of Form)(Sub(w)
                                                         work(w)
                                                         Click(CType(w, Pdf.WATERMARK).cmdcancel)
                                                     End Sub))
        ' The next test opens a new window, not this one with its settings.
        Pdf.My.MyProject.Forms.WATERMARK = Nothing
        f.Close()
    End Sub

    <Fact>
    Public Sub SolidTextStandsOnEveryPage()
        Dim output = NewPath(".pdf")
        InWatermarkWindow(NewPdf(2), Sub(w)
                                         ' The window's viewer is given the same input path that
                                         ' the main form holds.
                                         Assert.Equal(Pdf.My.MyProject.Forms.Form1.txtwatermarkinput.Text, w.AxAcroPDF1.src)
                                         w.txtwatermark.Text = "CONFIDENTIAL"
                                         Click(w.BOLD_BUTTON)
                                         Click(w.cmdapply, output)
                                     End Sub)
        Dim pages = PageTexts(output)
        Assert.Equal(2, pages.Length)
        ' Line feeds are removed before the search, so a mark that pdftotext breaks across lines
        ' still matches.
        Assert.All(pages, Sub(page) Assert.Contains("CONFIDENTIAL", page.Replace(vbLf, "")))
    End Sub

    <Fact>
    Public Sub FractionalSizeIsRoundedAndADamagedInputEndsInAMessage()
        Dim input = NewPath(".pdf")
        File.WriteAllText(input, "not a pdf")
        InWatermarkWindow(input, Sub(w)
                                     w.txtwatermark.Text = "CONFIDENTIAL"
                                     w.tsfontsize.Text = "20.5"
                                     ' The typed size of 20.5 ends up as a 20-point font on the
                                     ' text box.
                                     Assert.Equal(20, w.txtwatermark.Font.Size)
                                     Dim said = Click(w.cmdapply, NewPath(".pdf"))
                                     ' The damaged input yields exactly one message, and that
                                     ' message is not the offer to open the result, so no
                                     ' watermarked file is offered.
                                     Assert.Single(said)
                                     Assert.DoesNotContain("Do you want to open newly WaterMarked PDF?", said)
                                 End Sub)
    End Sub

    <Fact>
    Public Sub SavedOntoItsInputTheFileIsWatermarkedInPlace()
        Dim input = NewPdf(1)
        InWatermarkWindow(input, Sub(w)
                                     w.txtwatermark.Text = "CONFIDENTIAL"
                                     ' Stands for the person who confirms the overwrite prompt.
                                     w.SaveFileDialog1.OverwritePrompt = False
                                     ' The save dialog is given the input's own path, so the mark
                                     ' is written over the source file.
                                     Click(w.cmdapply, input)
                                 End Sub)
        Assert.Contains("CONFIDENTIAL", PageTexts(input)(0).Replace(vbLf, ""))
    End Sub

    <Fact>
    Public Sub TransparentMarkKeepsAWhitePenWhite()
        Dim output = NewPath(".pdf")
        InWatermarkWindow(NewPdf(1), Sub(w)
                                         w.txtwatermark.Text = "CONFIDENTIAL"
                                         w.txtwatermark.ForeColor = System.Drawing.Color.White
                                         w.rbtransparentpath.Checked = True
                                         Click(w.cmdapply, output)
                                     End Sub)
        ' Once uncompressed, the page content shows its drawing operators as text, and 1 1 1 RG
        ' sets a white stroke color.
        Run("pdftk", """" & output & """ output """ & output & ".txt"" uncompress")
        Assert.Contains("1 1 1 RG", File.ReadAllText(output & ".txt"))
    End Sub

    <Fact>
    Public Sub CancelledSaveWritesNothing()
        Dim before = Directory.GetFiles(Path.GetTempPath(), "*.pdf").Length
        InWatermarkWindow(NewPdf(1), Sub(w)
                                         w.txtwatermark.Text = "CONFIDENTIAL"
                                         ' A Nothing answer cancels the save dialog, and no
                                         ' message box may appear after the cancel.
                                         Assert.Empty(Click(w.cmdapply, New Object() {Nothing}))
                                     End Sub)
        ' The one extra PDF in the temporary folder is the input that NewPdf made, so the
        ' cancelled save wrote nothing.
        Assert.Equal(before + 1, Directory.GetFiles(Path.GetTempPath(), "*.pdf").Length)
    End Sub
End Class
