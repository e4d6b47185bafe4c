' This form lets the user style a text watermark and stamp it onto every page of the PDF whose
' path is in Form1's input field, showing the result in an embedded Acrobat viewer. The font-name
' and font-size fields and the style toggles feed SetSelectionFont, which rebuilds txtwatermark's
' Font; the colour dialog sets its ForeColor. Preview and apply read that font and colour back and
' pass them to one of three drawing routines, chosen by radio button. Each routine opens the given
' file with PDFsharp, draws rotated text on each page, saves over the same path and points the
' viewer at it. Preview writes to a copy in the current directory, while apply writes to a copy at
' a path the user chooses.
Imports System.IO
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf
Imports PdfSharp.Pdf.IO

Public Class WATERMARK
    ''' <summary>
    ''' Last valid family and size, which SetSelectionFont always builds from and tsfont_TextChanged
    ''' updates only with input that passes its checks.
    ''' </summary>
    Dim fn_fam As New FontFamily("Times new Roman")
    Dim fn_size As Integer = 18

    ''' <summary>
    ''' Paints every pixel from row 12 down to the bottom in the chosen colour, keeping the top 12
    ''' rows, and returns the bitmap taken from the button's Image. On a 16-pixel-high image that
    ''' colours rows 12 to 15, a 4-pixel strip.
    ''' </summary>
    Private Function CreateColorIcon(ByVal color As Color) As Bitmap
        Dim bm As Bitmap = CType(Me.FONT_COLOR_BUTTON.Image, Bitmap)
        For X As Integer = 0 To bm.Width - 1
            ' If the image is 12 pixels high or less this loop never runs and the bitmap is
            ' returned unchanged.
            For Y As Integer = 12 To bm.Height - 1

                bm.SetPixel(X, Y, color)
            Next
        Next
        Return bm
    End Function

    Private Sub FONT_COLOR_BUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FONT_COLOR_BUTTON.Click
        ' Cancelling the dialog leaves both the text colour and the icon as they were.
        If FONT_COLOR_TOOL.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtwatermark.ForeColor = FONT_COLOR_TOOL.Color
            FONT_COLOR_BUTTON.Image = CreateColorIcon(FONT_COLOR_TOOL.Color)

        End If
    End Sub

    Private Sub HIGHLIGHT_COLOR_BUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If HIGHLIGHT_COLOR_TOOL.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtwatermark.SelectionBackColor = HIGHLIGHT_COLOR_TOOL.Color

        End If
    End Sub
    Private Sub SetSelectionFont()
        Try
            txtwatermark.Focus()
            Dim fs As FontStyle
            ' FontStyle.Regular is 0, so ORing it adds nothing; fs starts as Regular and gains
            ' only the checked styles.
            If BOLD_BUTTON.Checked Then fs = fs Or FontStyle.Bold Else fs = fs Or FontStyle.Regular
            If ITALIC_BUTTON.Checked Then fs = fs Or FontStyle.Italic
            If UNDERLINE_BUTTON.Checked Then fs = fs Or FontStyle.Underline
            ' This replaces the whole control's Font, so every character shares one family, size
            ' and style. If the constructor throws, for example on a size of 0, the message is
            ' shown and the previous font stays.
            txtwatermark.Font = New Font(fn_fam, fn_size, fs)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The Checked state is flipped here by hand and then read back by SetSelectionFont. The italic
    ''' and underline handlers below work the same way.
    ''' </summary>
    Private Sub BOLD_BUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BOLD_BUTTON.Click

        If BOLD_BUTTON.Checked Then
            BOLD_BUTTON.Checked = False
        Else
            BOLD_BUTTON.Checked = True
        End If
        SetSelectionFont()
    End Sub

    Private Sub ITALIC_BUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ITALIC_BUTTON.Click
        If ITALIC_BUTTON.Checked Then
            ITALIC_BUTTON.Checked = False
        Else
            ITALIC_BUTTON.Checked = True
        End If
        SetSelectionFont()
    End Sub

    Private Sub UNDERLINE_BUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UNDERLINE_BUTTON.Click
        If UNDERLINE_BUTTON.Checked Then
            UNDERLINE_BUTTON.Checked = False
        Else
            UNDERLINE_BUTTON.Checked = True
        End If
        SetSelectionFont()
    End Sub

    Private Sub WATERMARK_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        AxAcroPDF1.src = ""
    End Sub

    Private Sub WATERMARK_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The font is built first from the field defaults, Times New Roman at 18, with style taken
        ' from the toggles. The colour dialogs are then preset, and the viewer opens the
        ' unmodified input.
        SetSelectionFont()
        FONT_COLOR_TOOL.Color = Color.Black
        HIGHLIGHT_COLOR_TOOL.Color = Color.White
        CreateColorIcon(FONT_COLOR_TOOL.Color)
        AxAcroPDF1.src = Form1.txtwatermarkinput.Text

    End Sub

    ''' <summary>
    ''' Both fields share this handler, so a change to either one rebuilds the font from the current
    ''' family and size.
    ''' </summary>
    Private Sub tsfont_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsfontname.TextChanged, tsfontsize.TextChanged
        ' A partly typed or unknown name keeps the last valid family.
        Try
            fn_fam = New FontFamily(tsfontname.Text)
        Catch ex As ArgumentException
        End Try
        ' Text that isn't numeric keeps the previous size. "12.5" passes, and CInt rounds it to
        ' the even value 12. Zero or negative sizes also pass and fail later inside
        ' SetSelectionFont.
        If IsNumeric(tsfontsize.Text) = True Then
            fn_size = CInt(tsfontsize.Text)
        End If
        SetSelectionFont()
    End Sub

    Private Sub cmdpreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdpreview.Click
        Try
            AxAcroPDF1.src = ""
            ' Any failure here, such as an empty or missing input path, reaches the Catch and is
            ' shown as a critical message.
            Dim infs As New FileInfo(Form1.txtwatermarkinput.Text)
            Dim TEMP_PATH As String = Environment.CurrentDirectory
            ' The preview copy is overwritten on every click, so the input file itself is never
            ' modified by a preview.
            infs.CopyTo(TEMP_PATH & "\tempsivxhypotek.pdf", True)
            ' Solid and outline are tested explicitly; any other radio state falls through to the
            ' transparent style.
            If rbsolidpath.Checked Then
                WaterMark_Solid(TEMP_PATH & "\tempsivxhypotek.pdf", txtwatermark.Text, txtwatermark.Font.Name, txtwatermark.Font.Style, txtwatermark.Font.Size, txtwatermark.ForeColor.ToArgb)
            ElseIf rboutlinepath.Checked Then
                WaterMark_OutLine(TEMP_PATH & "\tempsivxhypotek.pdf", txtwatermark.Text, txtwatermark.Font.Name, txtwatermark.Font.Style, txtwatermark.Font.Size, txtwatermark.ForeColor.ToArgb)
            Else
                WaterMark_Transparent(TEMP_PATH & "\tempsivxhypotek.pdf", txtwatermark.Text, txtwatermark.Font.Name, txtwatermark.Font.Style, txtwatermark.Font.Size, txtwatermark.ForeColor.ToArgb)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub cmdok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdapply.Click
        ' The file name is reset so the dialog opens empty. An empty result means the dialog was
        ' cancelled, and the routine exits before anything is written.
        SaveFileDialog1.FileName = ""
        SaveFileDialog1.Filter = "Pdf Files (*.pdf)|*.pdf"
        SaveFileDialog1.ShowDialog()
        Dim FILE As String = SaveFileDialog1.FileName
        SaveFileDialog1.Dispose()
        If FILE = "" Then
            Exit Sub
        End If
        Dim msgres As MsgBoxResult
        AxAcroPDF1.src = ""
        Dim infs As New FileInfo(Form1.txtwatermarkinput.Text)
        Try
            ' The input is copied to the destination first, and the watermark is then written into
            ' that copy in place. Saved onto the input itself, it is watermarked in place, as a copy
            ' onto itself would empty it.
            If New FileInfo(FILE).FullName <> infs.FullName Then infs.CopyTo(FILE, True)
            If rbsolidpath.Checked Then
                WaterMark_Solid(FILE, txtwatermark.Text, txtwatermark.Font.Name, txtwatermark.Font.Style, txtwatermark.Font.Size, txtwatermark.ForeColor.ToArgb)
            ElseIf rboutlinepath.Checked Then
                WaterMark_OutLine(FILE, txtwatermark.Text, txtwatermark.Font.Name, txtwatermark.Font.Style, txtwatermark.Font.Size, txtwatermark.ForeColor.ToArgb)
            Else
                WaterMark_Transparent(FILE, txtwatermark.Text, txtwatermark.Font.Name, txtwatermark.Font.Style, txtwatermark.Font.Size, txtwatermark.ForeColor.ToArgb)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            ' A failure after the copy leaves the unwatermarked copy at the destination, and the
            ' user is not offered the file.
            Exit Sub
        End Try

        msgres = MsgBox("Do you want to open newly WaterMarked PDF?", MsgBoxStyle.YesNo)
        If msgres = MsgBoxResult.Yes Then
            ' Opens the saved file with whatever program the shell associates with .pdf files.
            Process.Start(FILE)
        End If

    End Sub

    Private Sub cmdcancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdcancel.Click
        AxAcroPDF1.src = ""
        Me.Close()
    End Sub
    'SOLID WATERMARK
    Private Sub WaterMark_Solid(ByVal File_Name As String, ByVal Txt_Message As String, ByVal Font_Name As String, ByVal Font_Style As FontStyle, ByVal Font_Size As Single, ByVal Font_Color As Integer)
        ' The Single font size converts to a whole number here, so fractional sizes are rounded.
        Dim fontsize As Integer = Font_Size
        Dim font As XFont = New XFont(Font_Name, fontsize, Font_Style)

        'Watermarking document
        Dim document As PdfDocument = PdfReader.Open(File_Name)
        ' PDFsharp holds the version as ten times the PDF version, so 14 is 1.4; older files are
        ' raised to it and newer ones are left alone.
        If document.Version < 14 Then
            document.Version = 14
        End If

        For pageIndex As Integer = 0 To document.Pages.Count - 1
            Dim page As PdfPage = document.Pages(pageIndex)
            ' Prepend places the drawing beneath the page's existing content, so solid text can be
            ' hidden by opaque page content.
            Dim gfx As XGraphics = XGraphics.FromPdfPage(page, XGraphicsPdfPageOptions.Prepend)

            Dim strsize As XSize = gfx.MeasureString(Txt_Message, font)

            ' Rotates about the page centre by the angle of the page diagonal. For a 595 by 842
            ' point page that is atan(842/595), about 54.7 degrees; with y pointing down, the
            ' negative angle makes the text rise from lower left to upper right.
            gfx.TranslateTransform(page.Width.Value / 2, page.Height.Value / 2)
            gfx.RotateTransform(-Math.Atan(page.Height.Value / page.Width.Value) * 180 / Math.PI)
            gfx.TranslateTransform(-page.Width.Value / 2, -page.Height.Value / 2)

            Dim wmrk As XStringFormat = New XStringFormat()
            wmrk.Alignment = XStringAlignment.Near
            wmrk.LineAlignment = XLineAlignment.Near

            Dim Brush As XBrush = New XSolidBrush(XColor.FromArgb(Font_Color))
            ' With Near/Near alignment the point is the text box's top-left corner, placed so the
            ' box is centred on the page. A 200-point-wide string on a 595-point page starts at x
            ' = 197.5.
            gfx.DrawString(Txt_Message, font, Brush, New XPoint((page.Width.Value - strsize.Width) / 2, (page.Height.Value - strsize.Height) / 2), wmrk)
        Next
        ' Saves over the same path it opened, so the routine must be given a copy rather than the
        ' only source.
        document.Save(File_Name)
        document.Close()

        AxAcroPDF1.src = File_Name
    End Sub
    ' OUTLINE PATH
    Private Sub WaterMark_OutLine(ByVal File_Name As String, ByVal Txt_Message As String, ByVal Font_Name As String, ByVal Font_Style As FontStyle, ByVal Font_Size As Single, ByVal Font_Color As Integer)
        Dim fontsize As Integer = Font_Size
        Dim font As XFont = New XFont(Font_Name, fontsize, Font_Style)
        Dim document As PdfDocument = PdfReader.Open(File_Name)
        If document.Version < 14 Then
            document.Version = 14
        End If
        For pageIndex As Integer = 0 To document.Pages.Count - 1

            Dim page As PdfPage = document.Pages(pageIndex)
            Dim gfx As XGraphics = XGraphics.FromPdfPage(page, XGraphicsPdfPageOptions.Prepend)
            Dim strsize As XSize = gfx.MeasureString(Txt_Message, font)

            gfx.TranslateTransform(page.Width.Value / 2, page.Height.Value / 2)
            gfx.RotateTransform(-Math.Atan(page.Height.Value / page.Width.Value) * 180 / Math.PI)
            gfx.TranslateTransform(-page.Width.Value / 2, -page.Height.Value / 2)

            Dim Path As XGraphicsPath = New XGraphicsPath
            ' The glyph outlines are added at the whole-number size, then stroked with a 2-point
            ' pen and left unfilled.
            Path.AddString(Txt_Message, font.FontFamily, Font_Style, fontsize, New XPoint((page.Width.Value - strsize.Width) / 2, (page.Height.Value - strsize.Height) / 2), XStringFormat.Default)

            Dim ThePen As XPen = New XPen(XColor.FromArgb(Font_Color), 2)
            gfx.DrawPath(ThePen, Path)

        Next

        document.Save(File_Name)
        document.Close()

        AxAcroPDF1.src = File_Name
    End Sub

    ' TRANSPARENT GRAPHICAL PATH
    Private Sub WaterMark_Transparent(ByVal File_Name As String, ByVal Txt_Message As String, ByVal Font_Name As String, ByVal Font_Style As FontStyle, ByVal Font_Size As Single, ByVal Font_Color As Integer)
        Dim fontsize As Integer = Font_Size
        Dim font As XFont = New XFont(Font_Name, fontsize, Font_Style)

        'Watermarking document
        Dim document As PdfDocument = PdfReader.Open(File_Name)
        If document.Version < 14 Then
            document.Version = 14
        End If

        For pageIndex As Integer = 0 To document.Pages.Count - 1
            Dim page As PdfPage = document.Pages(pageIndex)

            ' Append draws over the existing page content, unlike the solid and outline routines.
            Dim gfx As XGraphics = XGraphics.FromPdfPage(page, XGraphicsPdfPageOptions.Append)
            Dim strsize As XSize = gfx.MeasureString(Txt_Message, font)

            gfx.TranslateTransform(page.Width.Value / 2, page.Height.Value / 2)
            gfx.RotateTransform(-Math.Atan(page.Height.Value / page.Width.Value) * 180 / Math.PI)
            gfx.TranslateTransform(-page.Width.Value / 2, -page.Height.Value / 2)

            Dim Path As XGraphicsPath = New XGraphicsPath
            Path.AddString(Txt_Message, font.FontFamily, Font_Style, fontsize, New XPoint((page.Width.Value - strsize.Width) / 2, (page.Height.Value - strsize.Height) / 2), XStringFormat.Default)

            ' Adding up to 10 to the ARGB value changes only its low (blue) byte, which stops at 255,
            ' so black, -16777216, becomes -16777206 and white stays white.
            Dim ThePen As XPen = New XPen(XColor.FromArgb(Font_Color + Math.Min(10, 255 - (Font_Color And 255))), 0.5)
            ' The fill uses alpha 50 of 255 and the fixed RGB values 106, 90, 205 whatever colour
            ' the user picked; the user's colour reaches only the 0.5-point outline.
            Dim drawingBrush As XBrush = New XSolidBrush(XColor.FromArgb(50, 106, 90, 205))
            gfx.DrawPath(ThePen, drawingBrush, Path)
        Next

        document.Save(File_Name)
        document.Close()

        AxAcroPDF1.src = File_Name
    End Sub

    ''' <summary>
    ''' Builds a one-page PDF at the default page size with the image drawn from its top-left corner
    ''' and saves it to Destination. On any failure it shows the message, and End then terminates
    ''' the whole application.
    ''' </summary>
    Sub Create_PDF_From_Image(ByVal Image_Path As String, ByVal Destination As String)
        'Create New Document
        Dim document As New PdfDocument
        document.Pages.Add(New PdfPage)
        Try
            Dim gfx As XGraphics = XGraphics.FromPdfPage(document.Pages(0))

            Dim img As XImage = XImage.FromFile(Image_Path) 'READ IMAGE FROM PATH

            gfx.DrawImage(img, 0, 0)

            document.Save(Destination) 'Save document
            document.Close()
            gfx.Dispose()
            img.Dispose()

        Catch ex As Exception
            MsgBox(ex.Message)
            End
        End Try
    End Sub
End Class
