Imports PdfSharp.Drawing
Imports PdfSharp.Pdf
Imports PdfSharp
Imports System.IO
Imports System.Security.Cryptography
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public pid As String
    Public pcaption As String
    Private n As Integer

    Friend WithEvents txtsaveaswatermark As System.Windows.Forms.TextBox
    Friend WithEvents txtwatermarkinput As System.Windows.Forms.TextBox
    Friend WithEvents rbAppbackpdf As System.Windows.Forms.RadioButton
    Friend WithEvents txtinputpdf As System.Windows.Forms.TextBox
    Friend WithEvents rbpdfwatermark As System.Windows.Forms.RadioButton
    Friend WithEvents rbAppbackimage As System.Windows.Forms.RadioButton
    Friend WithEvents txtinputimage As System.Windows.Forms.TextBox
    Friend WithEvents rbimagewatermark As System.Windows.Forms.RadioButton
    Friend WithEvents Axwatermark As AxAcroPDFLib.AxAcroPDF

#Region "Watermark Apply"
    Private Sub cmdapplywatermark_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdapplywatermark.Click
        ' The file in txtwatermarkinput is the document being watermarked. The PDF or image
        ' becomes the background or stamp layer.
        If Not Check_As_PDF(txtwatermarkinput.Text) Then Exit Sub
        If Not Check_As_Saveas(txtsaveaswatermark.Text) Then Exit Sub

        If rbpdfwatermark.Checked = True Then
            If Not Check_As_PDF(txtinputpdf.Text) Then Exit Sub
            If rbAppbackpdf.Checked = True Then
                ' 1 puts the layer behind each page and 0 puts it over each page.
                Apply_PDF_As_Background_Or_Stamp(txtwatermarkinput.Text, txtinputpdf.Text, txtsaveaswatermark.Text, 1)
            Else
                Apply_PDF_As_Background_Or_Stamp(txtwatermarkinput.Text, txtinputpdf.Text, txtsaveaswatermark.Text, 0)
            End If
            Dim a As MsgBoxResult
            a = MsgBox("Successfully the given file is WaterMarked!" & vbNewLine & vbNewLine & "Do you want open?", MsgBoxStyle.YesNo Or MsgBoxStyle.Information)

            If a = MsgBoxResult.Yes Then
                ' Starting a file path opens it with the program Windows associates with PDF
                ' files.
                System.Diagnostics.Process.Start(txtsaveaswatermark.Text)
            End If

        ElseIf rbimagewatermark.Checked = True Then
            If Not Check_As_Image(txtinputimage.Text) Then Exit Sub
            ' An image is first turned into a temporary PDF because pdftk layers only PDF files.
            ' The same temp name is reused on every run.
            WATERMARK.Create_PDF_From_Image(txtinputimage.Text, System.IO.Path.GetTempPath() & "tempsivxhypotek1.pdf")
            If rbAppbackimage.Checked = True Then
                Apply_PDF_As_Background_Or_Stamp(txtwatermarkinput.Text, System.IO.Path.GetTempPath() & "tempsivxhypotek1.pdf", txtsaveaswatermark.Text, 1)
            Else
                Apply_PDF_As_Background_Or_Stamp(txtwatermarkinput.Text, System.IO.Path.GetTempPath() & "tempsivxhypotek1.pdf", txtsaveaswatermark.Text, 0)
            End If
            Dim b As MsgBoxResult
            b = MsgBox("Successfully the given file is WaterMarked!" & vbNewLine & vbNewLine & "Do you want open?", MsgBoxStyle.YesNo Or MsgBoxStyle.Information)

            If b = MsgBoxResult.Yes Then
                System.Diagnostics.Process.Start(txtsaveaswatermark.Text)
            End If
        End If
    End Sub

    Private Sub cmdpdfpreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdpdfpreview.Click
        ' The viewer is cleared first, so a failed check leaves it empty instead of showing an old
        ' preview.
        Axwatermark.src = ""
        If Not Check_As_PDF(txtwatermarkinput.Text) Then Exit Sub
        If Not Check_As_PDF(txtinputpdf.Text) Then Exit Sub
        Dim f As New System.IO.FileInfo(txtwatermarkinput.Text)
        Dim a As String
        a = System.IO.Path.GetTempPath()
        ' Overwrite is True so repeated previews can replace the previous temp file.
        f.CopyTo(a + "tempsivxhypotek.pdf", True)
        If rbAppbackpdf.Checked = True Then
            Apply_PDF_As_Background_Or_Stamp(txtwatermarkinput.Text, txtinputpdf.Text, a + "tempsivxhypotek.pdf", 1)
        Else
            Apply_PDF_As_Background_Or_Stamp(txtwatermarkinput.Text, txtinputpdf.Text, a + "tempsivxhypotek.pdf", 0)
        End If
        Axwatermark.src = (a + "tempsivxhypotek.pdf")
    End Sub

    Private Sub cmdimagepreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdimagepreview.Click
        If Not Check_As_PDF(txtwatermarkinput.Text) Then Exit Sub
        If Not Check_As_Image(txtinputimage.Text) Then Exit Sub
        ' Copy file using FileInfo object.
        Dim f As New System.IO.FileInfo(txtwatermarkinput.Text)
        Dim a As String
        a = System.IO.Path.GetTempPath()
        f.CopyTo(a + "tempsivxhypotek.pdf", True)
        WATERMARK.Create_PDF_From_Image(txtinputimage.Text, a + "tempsivxhypotek1.pdf")
        Dim t As New System.IO.FileInfo(a + "tempsivxhypotek1.pdf")
        ' Checks that the image conversion produced a file before pdftk reads it.
        If (t.Exists = True) Then
            If rbAppbackimage.Checked = True Then
                Apply_PDF_As_Background_Or_Stamp(txtwatermarkinput.Text, a + "tempsivxhypotek1.pdf", a + "tempsivxhypotek.pdf", 1)
            Else
                Apply_PDF_As_Background_Or_Stamp(txtwatermarkinput.Text, a + "tempsivxhypotek1.pdf", a + "tempsivxhypotek.pdf", 0)
            End If
            Axwatermark.src = (a + "tempsivxhypotek.pdf")
        Else
            MsgBox("Wait for some time!", MsgBoxStyle.OkOnly)
            If rbAppbackpdf.Checked = True Then
                Apply_PDF_As_Background_Or_Stamp(txtwatermarkinput.Text, a + "tempsivxhypotek1.pdf", a + "tempsivxhypotek.pdf", 1)
            Else
                Apply_PDF_As_Background_Or_Stamp(txtwatermarkinput.Text, a + "tempsivxhypotek1.pdf", a + "tempsivxhypotek.pdf", 0)
            End If
            Axwatermark.src = (a + "tempsivxhypotek.pdf")
        End If
    End Sub
    ''' <summary>
    ''' Runs pdftk on Source_Filename and writes Destination_Filename with Back_Filename laid behind
    ''' every page when bool is True, or over every page when False. Callers pass 1 or 0, which
    ''' convert to True or False.
    ''' </summary>
    Private Sub Apply_PDF_As_Background_Or_Stamp(ByVal Source_Filename As String, ByVal Back_Filename As String, ByVal Destination_Filename As String, ByVal bool As Boolean)
        ' Chr(34) is a double quote. Each path is quoted so that spaces in a path do not split it
        ' into several pdftk arguments.
        Dim comma As String = Chr(34)
        Dim f As String
        If bool = True Then
            f = " background " + comma + Back_Filename + comma
        Else
            f = " stamp " + comma + Back_Filename + comma
        End If
        Dim args As String = " " + comma + Source_Filename + comma + f + " output " + comma + Destination_Filename + comma
        Run_Pdftk(args, "WaterMarking " + Source_Filename + "...")
    End Sub

    ''' <summary>
    ''' Runs pdftk with args, shows Progress while it runs and returns its exit code, which is 0
    ''' when it succeeded.
    ''' </summary>
    Private Function Run_Pdftk(ByVal args As String, ByVal caption As String) As Integer
        Dim p As New Process
        p.StartInfo.FileName = "pdftk.exe"
        ' dont_ask makes pdftk overwrite an existing output file without prompting. The window is
        ' hidden, so nobody could answer a prompt.
        p.StartInfo.Arguments = args + " dont_ask"
        p.StartInfo.CreateNoWindow = True
        p.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
        p.Start()
        ' If pdftk has already finished, no dialog is shown. ShowDialog blocks until Progress
        ' closes after the process exits, so callers can use the output file once this returns.
        If p.HasExited = False Then
            ' pid and pcaption must be set before ShowDialog because Progress reads them when it
            ' paints.
            pid = p.Id
            pcaption = caption
            Progress.ShowDialog()
        End If
        p.WaitForExit()
        Return p.ExitCode
    End Function
#End Region
#Region "Watermark Choose"
    Private Sub cmdwatermarkbrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdwatermarkbrowse.Click
        If Open_File("Pdf Files (*.pdf)|*.pdf", txtwatermarkinput) Then Axwatermark.src = txtwatermarkinput.Text
    End Sub

    Private Sub cmdbrowsepdf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdbrowsepdf.Click
        Open_File("Pdf Files (*.pdf)|*.pdf", txtinputpdf)
    End Sub

    Private Sub cmdbrowseimage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdbrowseimage.Click
        Open_File("Image Files (*.jpg;*.jpeg;*.png;*.bmp;*.gif;*.tif;*.tiff)|*.jpg;*.jpeg;*.png;*.bmp;*.gif;*.tif;*.tiff", txtinputimage)
    End Sub

    Private Sub cmdwatermarksaveas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdwatermarksaveas.Click
        Save_File(txtsaveaswatermark)
    End Sub

    Private Sub rbwatermark_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbpdfwatermark.CheckedChanged, rbimagewatermark.CheckedChanged
        gbpdfwatermark.Enabled = rbpdfwatermark.Checked
        gbimagewatermark.Enabled = rbimagewatermark.Checked
    End Sub

    Private Sub rbtextwatermark_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtextwatermark.Click
        If Not Check_As_PDF(txtwatermarkinput.Text) Then Exit Sub
        WATERMARK.ShowDialog()
    End Sub

    ''' <summary>
    ''' Asks OpenFileDialog1 for a file of the filter's kind and puts it into Box; False when the
    ''' dialog was cancelled.
    ''' </summary>
    Private Function Open_File(ByVal Filter As String, ByVal Box As TextBox) As Boolean
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = Filter
        If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Return False
        Box.Text = OpenFileDialog1.FileName
        Return True
    End Function

    ''' <summary>Asks SaveFileDialog1 for a PDF file to write and puts it into Box.</summary>
    Private Sub Save_File(ByVal Box As TextBox)
        SaveFileDialog1.FileName = ""
        SaveFileDialog1.Filter = "Pdf Files (*.pdf)|*.pdf"
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then Box.Text = SaveFileDialog1.FileName
    End Sub
#End Region
#Region "Split"
    Private Sub cmdbrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdbrowse.Click
        If Not Open_File("Pdf Files (*.pdf)|*.pdf", txtinput) Then Exit Sub
        wbsplit.Navigate(txtinput.Text)
        cbbasefilename.Enabled = True
        cbbasefilename_CheckedChanged(sender, e)
    End Sub

    Private Sub rbmethod_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbmethod1.CheckedChanged, rbmethod2.CheckedChanged
        txtmethod1.Enabled = rbmethod1.Checked
        txtmethod2.Enabled = rbmethod2.Checked
    End Sub

    Private Sub rbdestination_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbsameassource.CheckedChanged, rbchoose.CheckedChanged
        txtchoosen.Enabled = rbchoose.Checked
        cmdchoose.Enabled = rbchoose.Checked
    End Sub

    Private Sub cmdchoose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdchoose.Click
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then txtchoosen.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    Private Sub cbbasefilename_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbbasefilename.CheckedChanged
        If cbbasefilename.Checked Then txtoutputfilename.Text = System.IO.Path.GetFileNameWithoutExtension(txtinput.Text)
    End Sub

    Private Sub cmdsplit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsplit.Click
        If Not Check_As_PDF(txtinput.Text) Then Exit Sub
        ' Each part is a list of pdftk page ranges separated by spaces, such as "3 4 5" or "6-10".
        Dim parts As New List(Of String)
        If rbmethod1.Checked Then
            Dim size As Integer
            If Not Integer.TryParse(txtmethod1.Text, size) OrElse size < 1 Then
                MsgBox("Please enter the number of pages for each file!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            Dim total As Integer = Page_Count(txtinput.Text)
            For first As Integer = 1 To total Step size
                parts.Add(first & "-" & Math.Min(first + size - 1, total))
            Next
        ElseIf rbmethod2.Checked Then
            ' "3,4,5; 6-10; 15" gives the parts "3 4 5", "6-10" and "15".
            For Each group As String In txtmethod2.Text.Split(";"c)
                If group.Trim() <> "" Then parts.Add(group.Replace(",", " ").Trim())
            Next
            If parts.Count = 0 Then
                MsgBox("Please enter the page range!", MsgBoxStyle.Critical)
                Exit Sub
            End If
        Else
            MsgBox("Please select a split method!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim folder As String = txtchoosen.Text
        If rbsameassource.Checked Then folder = System.IO.Path.GetDirectoryName(txtinput.Text)
        If Not (rbsameassource.Checked Or rbchoose.Checked) OrElse Not Directory.Exists(folder) Then
            MsgBox("Please select the destination folder!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If txtoutputfilename.Text.Trim() = "" Then
            MsgBox("Please enter the base file name!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim comma As String = Chr(34)
        For i As Integer = 0 To parts.Count - 1
            Dim part As String = System.IO.Path.Combine(folder, txtoutputfilename.Text.Trim() & "_" & (i + 1) & ".pdf")
            If Run_Pdftk(" " + comma + txtinput.Text + comma + " cat " + parts(i) + " output " + comma + part + comma, "Splitting " + txtinput.Text + "...") <> 0 Then
                MsgBox("Could not write " & part & "!" & vbNewLine & "Please check the page range.", MsgBoxStyle.Critical)
                Exit Sub
            End If
        Next
        MsgBox("Successfully the given file is split into " & parts.Count & " files!", MsgBoxStyle.Information)
    End Sub

    ''' <summary>Counts the pages of a PDF through pdftk's dump_data; 0 when pdftk can't read it.</summary>
    Private Function Page_Count(ByVal File_Name As String) As Integer
        Dim dump As String = System.IO.Path.GetTempPath() & "temp1.txt"
        If Run_Pdftk(" " + Chr(34) + File_Name + Chr(34) + " dump_data output " + Chr(34) + dump + Chr(34), "Validate the user input...") <> 0 Then Return 0
        For Each line As String In File.ReadAllLines(dump)
            If line.StartsWith("NumberOfPages: ") Then Return CInt(line.Substring(15))
        Next
        Return 0
    End Function
#End Region
#Region "Checks"
    Private Function Check_As_PDF(ByVal File_Name As String) As Boolean
        If Not File.Exists(File_Name) OrElse System.IO.Path.GetExtension(File_Name).ToLower <> ".pdf" Then
            MsgBox("Please choose an existing PDF file!" & vbNewLine & File_Name, MsgBoxStyle.Critical)
            Return False
        End If
        Return True
    End Function

    Private Function Check_As_Saveas(ByVal File_Name As String) As Boolean
        If System.IO.Path.GetExtension(File_Name).ToLower <> ".pdf" OrElse Not Directory.Exists(System.IO.Path.GetDirectoryName(File_Name)) Then
            MsgBox("Please choose a PDF file name in an existing folder to save as!" & vbNewLine & File_Name, MsgBoxStyle.Critical)
            Return False
        End If
        Return True
    End Function

    Private Function Check_As_Image(ByVal File_Name As String) As Boolean
        Dim ext As String = System.IO.Path.GetExtension(File_Name).ToLower
        If Not File.Exists(File_Name) OrElse Array.IndexOf(New String() {".jpg", ".jpeg", ".png", ".bmp", ".gif", ".tif", ".tiff"}, ext) < 0 Then
            MsgBox("Please choose an existing image file!" & vbNewLine & File_Name, MsgBoxStyle.Critical)
            Return False
        End If
        Return True
    End Function
#End Region
#Region "Link Click"
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

        Dim a As String
        Dim ic As String
        ic = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)
        a = ic + "\Internet Explorer\IEXPLORE.EXE " + "https://sourceforge.net/projects/pdfexploiter"
        Call Shell(a, AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

        Dim a As String
        Dim ic As String
        ic = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)
        a = ic + "\Internet Explorer\IEXPLORE.EXE " + "https://sourceforge.net/projects/pdfexploiter"
        Call Shell(a, AppWinStyle.MinimizedFocus)
    End Sub
#End Region

End Class
