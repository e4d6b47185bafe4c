Imports PdfSharp.Drawing
Imports PdfSharp.Pdf
Imports PdfSharp
Imports System.IO
Imports System.Security.Cryptography
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Public so that other forms can read them. Run_Pdftk writes pid and pcaption only when pdftk
    ''' is still running right after it starts, so they keep the values of the last such run.
    ''' </summary>
    Public pid As Integer
    Public pcaption As String

    Friend WithEvents txtsaveaswatermark As System.Windows.Forms.TextBox
    Friend WithEvents txtwatermarkinput As System.Windows.Forms.TextBox
    ''' <summary>
    ''' When this is checked the PDF layer goes behind the pages; when it is not, the layer is
    ''' stamped over them. Its Checked value is passed straight through as the background argument
    ''' of Apply_PDF_As_Background_Or_Stamp, and the image twin rbAppbackimage works the same way.
    ''' </summary>
    Friend WithEvents rbAppbackpdf As System.Windows.Forms.RadioButton
    Friend WithEvents txtinputpdf As System.Windows.Forms.TextBox
    Friend WithEvents rbpdfwatermark As System.Windows.Forms.RadioButton
    Friend WithEvents rbAppbackimage As System.Windows.Forms.RadioButton
    Friend WithEvents txtinputimage As System.Windows.Forms.TextBox
    Friend WithEvents rbimagewatermark As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Setting src to a file path shows that PDF in the viewer. The watermark browse handler and
    ''' both preview handlers set it.
    ''' </summary>
    Friend WithEvents Axwatermark As AxAcroPDFLib.AxAcroPDF

#Region "Watermark Apply"
    ''' <summary>
    ''' The document and the output path are checked before the mode-specific input, and each failed
    ''' check shows its own message and stops. If neither rbpdfwatermark nor rbimagewatermark is
    ''' checked, nothing runs after the first two checks and no message appears.
    ''' </summary>
    Private Sub cmdapplywatermark_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdapplywatermark.Click
        ' The file in txtwatermarkinput is the document being watermarked. The PDF or image
        ' becomes the background or stamp layer.
        If Not Check_As_PDF(txtwatermarkinput.Text) Then Exit Sub
        ' Check_As_Saveas only tests the extension and the folder. An existing file at that path
        ' is replaced without a prompt, because Run_Pdftk always appends dont_ask.
        If Not Check_As_Saveas(txtsaveaswatermark.Text) Then Exit Sub

        If rbpdfwatermark.Checked = True Then
            If Not Check_As_PDF(txtinputpdf.Text) Then Exit Sub
            ' Apply as Background puts the layer behind each page, and Apply as Stamp over each page.
            If Not Apply_PDF_As_Background_Or_Stamp(txtwatermarkinput.Text, txtinputpdf.Text, txtsaveaswatermark.Text, rbAppbackpdf.Checked) Then Exit Sub
            ' This question is reached only on success. Apply_PDF_As_Background_Or_Stamp shows its
            ' own failure message and returns False, which ends the handler at the line above.
            If MsgBox("Successfully the given file is WaterMarked!" & vbNewLine & vbNewLine & "Do you want open?", MsgBoxStyle.YesNo Or MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                ' Starting a file path opens it with the program Windows associates with PDF
                ' files.
                System.Diagnostics.Process.Start(txtsaveaswatermark.Text)
            End If

        ElseIf rbimagewatermark.Checked = True Then
            ' Only the image check runs in this branch. txtinputpdf is not looked at when image
            ' mode is chosen.
            If Not Check_As_Image(txtinputimage.Text) Then Exit Sub
            ' An image is first turned into a temporary PDF because pdftk layers only PDF files.
            ' The same temp name is reused on every run.
            WATERMARK.Create_PDF_From_Image(txtinputimage.Text, System.IO.Path.GetTempPath() & "tempsivxhypotek1.pdf")
            ' pdftk reads the PDF that Create_PDF_From_Image wrote at the temp path just above.
            ' The image preview writes the same temp name, so the apply and the preview overwrite
            ' each other's layer file.
            If Not Apply_PDF_As_Background_Or_Stamp(txtwatermarkinput.Text, System.IO.Path.GetTempPath() & "tempsivxhypotek1.pdf", txtsaveaswatermark.Text, rbAppbackimage.Checked) Then Exit Sub
            If MsgBox("Successfully the given file is WaterMarked!" & vbNewLine & vbNewLine & "Do you want open?", MsgBoxStyle.YesNo Or MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                System.Diagnostics.Process.Start(txtsaveaswatermark.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The preview always uses the PDF layer and rbAppbackpdf, whatever mode radio button is
    ''' chosen, and it never touches txtsaveaswatermark.
    ''' </summary>
    Private Sub cmdpdfpreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdpdfpreview.Click
        ' The viewer is cleared first, so a failed check leaves it empty instead of showing an old
        ' preview.
        Axwatermark.src = ""
        If Not Check_As_PDF(txtwatermarkinput.Text) Then Exit Sub
        If Not Check_As_PDF(txtinputpdf.Text) Then Exit Sub
        ' FileInfo is used only for its CopyTo, which puts a copy of the document at the temp
        ' output path.
        Dim f As New System.IO.FileInfo(txtwatermarkinput.Text)
        Dim TEMP_PATH As String = System.IO.Path.GetTempPath()
        ' Overwrite is True so repeated previews can replace the previous temp file.
        f.CopyTo(TEMP_PATH + "tempsivxhypotek.pdf", True)
        ' The return value is ignored. After a failure message the viewer is still pointed at the
        ' temp path, which holds whatever is there: the plain copy from CopyTo unless pdftk wrote
        ' over it.
        Apply_PDF_As_Background_Or_Stamp(txtwatermarkinput.Text, txtinputpdf.Text, TEMP_PATH + "tempsivxhypotek.pdf", rbAppbackpdf.Checked)
        Axwatermark.src = TEMP_PATH + "tempsivxhypotek.pdf"
    End Sub

    ''' <summary>
    ''' Mirrors the PDF preview, but first converts the image into the shared temp layer file
    ''' tempsivxhypotek1.pdf and uses rbAppbackimage to choose background or stamp.
    ''' </summary>
    Private Sub cmdimagepreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdimagepreview.Click
        If Not Check_As_PDF(txtwatermarkinput.Text) Then Exit Sub
        If Not Check_As_Image(txtinputimage.Text) Then Exit Sub
        ' Copy file using FileInfo object.
        Dim f As New System.IO.FileInfo(txtwatermarkinput.Text)
        Dim TEMP_PATH As String = System.IO.Path.GetTempPath()
        f.CopyTo(TEMP_PATH + "tempsivxhypotek.pdf", True)
        ' The same temp name is used by cmdapplywatermark_Click, so a later apply or preview
        ' replaces this layer file.
        WATERMARK.Create_PDF_From_Image(txtinputimage.Text, TEMP_PATH + "tempsivxhypotek1.pdf")
        Dim imagepdf As New System.IO.FileInfo(TEMP_PATH + "tempsivxhypotek1.pdf")
        ' Checks that the image conversion produced a file before pdftk reads it.
        If imagepdf.Exists = False Then MsgBox("Wait for some time!", MsgBoxStyle.OkOnly)
        ' pdftk runs here whether or not the check above found the converted file. Its result is
        ' ignored, and the viewer is pointed at the output either way.
        Apply_PDF_As_Background_Or_Stamp(txtwatermarkinput.Text, TEMP_PATH + "tempsivxhypotek1.pdf", TEMP_PATH + "tempsivxhypotek.pdf", rbAppbackimage.Checked)
        Axwatermark.src = TEMP_PATH + "tempsivxhypotek.pdf"
    End Sub
    ''' <summary>
    ''' Runs pdftk on Source_Filename and writes Destination_Filename with Back_Filename laid behind
    ''' every page when background is True, or over every page when False. False, after a message,
    ''' when pdftk failed.
    ''' </summary>
    Private Function Apply_PDF_As_Background_Or_Stamp(ByVal Source_Filename As String, ByVal Back_Filename As String, ByVal Destination_Filename As String, ByVal background As Boolean) As Boolean
        ' Each path is quoted so that spaces in a path do not split it into several pdftk arguments.
        Dim quote As String = ControlChars.Quote
        ' The pdftk operation keyword plus the quoted layer file. Source_Filename is the document
        ' that receives the layer, and Back_Filename is the layer itself.
        Dim layer As String
        If background = True Then
            layer = " background " + quote + Back_Filename + quote
        Else
            layer = " stamp " + quote + Back_Filename + quote
        End If
        ' Worked example: Source C:\a.pdf, Back C:\b.pdf, Destination C:\c.pdf and background True
        ' build the arguments "C:\a.pdf" background "C:\b.pdf" output "C:\c.pdf" (each path in
        ' quotes). Run_Pdftk then appends dont_ask.
        Dim args As String = " " + quote + Source_Filename + quote + layer + " output " + quote + Destination_Filename + quote
        ' The caption is handed on through pcaption. It is used only if pdftk is still running
        ' when Progress is shown.
        If Run_Pdftk(args, "WaterMarking " + Source_Filename + "...") <> 0 Then
            MsgBox("Could not watermark " & Source_Filename & "!", MsgBoxStyle.Critical)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Runs pdftk with args, shows Progress while it runs and returns its exit code, which is 0
    ''' when it succeeded.
    ''' </summary>
    Private Function Run_Pdftk(ByVal args As String, ByVal caption As String) As Integer
        ' No folder is given, so pdftk.exe must be found by the system's usual search for a
        ' program name. Process.Start throws if it cannot be started, and nothing here catches
        ' that, so the exception reaches the clicking handler.
        Dim p As New Process
        p.StartInfo.FileName = "pdftk.exe"
        ' dont_ask makes pdftk overwrite an existing output file without prompting. The window is
        ' hidden, so nobody could answer a prompt.
        p.StartInfo.Arguments = args + " dont_ask"
        ' Both settings are set because which one takes effect depends on whether the process is
        ' started through the shell.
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
        ' This is still needed after the dialog, and when no dialog was shown, because ExitCode
        ' can only be read once the process has exited.
        p.WaitForExit()
        ' Assigning to the function name sets the return value, so ExitCode is read before Dispose
        ' releases the process object.
        Run_Pdftk = p.ExitCode
        p.Dispose()
    End Function
#End Region
#Region "Watermark Choose"
    Private Sub cmdwatermarkbrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdwatermarkbrowse.Click
        ' The chosen document is shown in the viewer at once, and only when the dialog was
        ' confirmed.
        If Open_File("Pdf Files (*.pdf)|*.pdf", txtwatermarkinput) Then Axwatermark.src = txtwatermarkinput.Text
    End Sub

    Private Sub cmdbrowsepdf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdbrowsepdf.Click
        Open_File("Pdf Files (*.pdf)|*.pdf", txtinputpdf)
    End Sub

    Private Sub cmdbrowseimage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdbrowseimage.Click
        Open_File("Image Files (*.jpg;*.jpeg;*.png;*.bmp;*.gif;*.tif;*.tiff)|*.jpg;*.jpeg;*.png;*.bmp;*.gif;*.tif;*.tiff", txtinputimage)
    End Sub

    ''' <summary>
    ''' Save_File leaves the choice in SaveFileDialog1.FileName. The dialog is shared by the
    ''' watermark, merge, encrypt and decrypt handlers, so each one reads FileName right after its
    ''' own call.
    ''' </summary>
    Private Sub cmdwatermarksaveas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdwatermarksaveas.Click
        If Save_File() Then txtsaveaswatermark.Text = SaveFileDialog1.FileName
    End Sub

    ''' <summary>
    ''' One handler serves both buttons and runs for the one being unchecked as well as the one
    ''' being checked. It leaves each group box matching its button, and both are disabled while
    ''' neither button is checked.
    ''' </summary>
    Private Sub rbwatermark_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbpdfwatermark.CheckedChanged, rbimagewatermark.CheckedChanged
        gbpdfwatermark.Enabled = rbpdfwatermark.Checked
        gbimagewatermark.Enabled = rbimagewatermark.Checked
    End Sub

    ''' <summary>
    ''' Handled on Click rather than CheckedChanged, so WATERMARK opens each time the button is
    ''' clicked, but only while the document box holds an existing PDF. Nothing on this form is
    ''' passed to it here.
    ''' </summary>
    Private Sub rbtextwatermark_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtextwatermark.Click
        If Not Check_As_PDF(txtwatermarkinput.Text) Then Exit Sub
        WATERMARK.ShowDialog()
    End Sub

    ''' <summary>
    ''' Asks OpenFileDialog1 for a file of the filter's kind and puts it into Box, where one is
    ''' given; False when the dialog was cancelled.
    ''' </summary>
    Private Function Open_File(ByVal Filter As String, Optional ByVal Box As TextBox = Nothing) As Boolean
        ' Clearing the name keeps the dialog from offering the file picked by an earlier caller.
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = Filter
        If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Return False
        ' Box is optional because cmdaddfile_Click reads the multi-selection from FileNames
        ' itself.
        If Box IsNot Nothing Then Box.Text = OpenFileDialog1.FileName
        Return True
    End Function

    ''' <summary>Asks SaveFileDialog1 for a PDF file to write; False when the dialog was cancelled.</summary>
    Private Function Save_File() As Boolean
        SaveFileDialog1.FileName = ""
        SaveFileDialog1.Filter = "Pdf Files (*.pdf)|*.pdf"
        Return SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK
    End Function
#End Region
#Region "Split"
    Private Sub cmdbrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdbrowse.Click
        If Not Open_File("Pdf Files (*.pdf)|*.pdf", txtinput) Then Exit Sub
        ' wbsplit previews the picked PDF.
        wbsplit.Navigate(txtinput.Text)
        ' The base-name checkbox is enabled only once an input exists. It is then run by hand
        ' because enabling it raises no CheckedChanged, and the name must follow the new file when
        ' the box is already checked.
        cbbasefilename.Enabled = True
        cbbasefilename_CheckedChanged(sender, e)
    End Sub

    ''' <summary>
    ''' One handler for both split methods: only the chosen method's box stays editable.
    ''' </summary>
    Private Sub rbmethod_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbmethod1.CheckedChanged, rbmethod2.CheckedChanged
        txtmethod1.Enabled = rbmethod1.Checked
        txtmethod2.Enabled = rbmethod2.Checked
    End Sub

    ''' <summary>
    ''' The folder box and its browse button are usable only with "choose". With "same as source",
    ''' the folder is taken from the input at split time.
    ''' </summary>
    Private Sub rbdestination_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbsameassource.CheckedChanged, rbchoose.CheckedChanged
        txtchoosen.Enabled = rbchoose.Checked
        cmdchoose.Enabled = rbchoose.Checked
    End Sub

    Private Sub cmdchoose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdchoose.Click
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then txtchoosen.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    Private Sub cbbasefilename_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbbasefilename.CheckedChanged
        ' Unchecking leaves the current text in place so it can be edited. For example,
        ' C:\docs\report.pdf gives report.
        If cbbasefilename.Checked Then txtoutputfilename.Text = System.IO.Path.GetFileNameWithoutExtension(txtinput.Text)
    End Sub

    Private Sub cmdsplit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsplit.Click
        If Not Check_As_PDF(txtinput.Text) Then Exit Sub
        ' Each part is a list of pdftk page ranges separated by spaces, such as "3 4 5" or "6-10".
        Dim parts As New List(Of String)
        If rbmethod1.Checked Then
            Dim size As Integer
            ' TryParse rejects text that is not a number, and size < 1 rejects 0 and negatives.
            ' This also keeps the Step of the loop below positive so that the loop ends.
            If Not Integer.TryParse(txtmethod1.Text, size) OrElse size < 1 Then
                MsgBox("Please enter the number of pages for each file!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' Page_Count returns 0 both when pdftk fails and when no page count is found, so
            ' either case stops the split with this message.
            Dim total As Integer = Page_Count(txtinput.Text)
            If total = 0 Then
                MsgBox("Could not read the pages of " & txtinput.Text & "!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' Worked example: total 10 and size 4 give first = 1, 5, 9 and the parts 1-4, 5-8 and
            ' 9-10. Math.Min clips the last part at the final page.
            For first As Integer = 1 To total Step size
                parts.Add(first & "-" & Math.Min(first + size - 1, total))
            Next
        ElseIf rbmethod2.Checked Then
            ' "3,4,5; 6-10; 15" gives the parts "3 4 5", "6-10" and "15".
            For Each group As String In txtmethod2.Text.Split(";"c)
                ' Blank groups, such as the one after a trailing semicolon, are skipped. Page
                ' numbers are not checked against the page count here; pdftk rejects a bad range
                ' when its part is written.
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
        ' With "same as source", any text in txtchoosen is ignored.
        If rbsameassource.Checked Then folder = System.IO.Path.GetDirectoryName(txtinput.Text)
        ' This also catches the case where neither destination button is checked, and a chosen
        ' folder that does not exist.
        If Not (rbsameassource.Checked Or rbchoose.Checked) OrElse Not Directory.Exists(folder) Then
            MsgBox("Please select the destination folder!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If txtoutputfilename.Text.Trim() = "" Then
            MsgBox("Please enter the base file name!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim quote As String = ControlChars.Quote
        For i As Integer = 0 To parts.Count - 1
            ' Worked example: folder C:\out and base name report give C:\out\report_1.pdf,
            ' C:\out\report_2.pdf and so on, one per part in order.
            Dim part As String = System.IO.Path.Combine(folder, txtoutputfilename.Text.Trim() & "_" & (i + 1) & ".pdf")
            ' parts(i) is left unquoted, so its spaces turn it into several page-range arguments
            ' for cat; "3 4 5" selects three single pages.
            If Run_Pdftk(" " + quote + txtinput.Text + quote + " cat " + parts(i) + " output " + quote + part + quote, "Splitting " + txtinput.Text + "...") <> 0 Then
                MsgBox("Could not write " & part & "!" & vbNewLine & "Please check the page range.", MsgBoxStyle.Critical)
                ' The split stops at the first failing part. Parts already written stay on disk.
                Exit Sub
            End If
        Next
        MsgBox("Successfully the given file is split into " & parts.Count & " files!", MsgBoxStyle.Information)
    End Sub

    ''' <summary>Counts the pages of a PDF through pdftk's dump_data; 0 when pdftk can't read it.</summary>
    Private Function Page_Count(ByVal File_Name As String) As Integer
        ' The same temp file name is used on every call, and dont_ask lets pdftk overwrite it.
        Dim dump As String = System.IO.Path.GetTempPath() & "temp1.txt"
        If Run_Pdftk(" " + Chr(34) + File_Name + Chr(34) + " dump_data output " + Chr(34) + dump + Chr(34), "Validate the user input...") <> 0 Then Return 0
        For Each line As String In File.ReadAllLines(dump)
            ' 15 is the length of the prefix "NumberOfPages: ", so "NumberOfPages: 12" returns 12.
            ' CInt throws if the rest is not a number.
            If line.StartsWith("NumberOfPages: ") Then Return CInt(line.Substring(15))
        Next
        Return 0
    End Function
#End Region
#Region "Merge"
    ''' <summary>
    ''' previndex is the row that Advanced Options is editing, or -1. rangetotal is that row's
    ''' column 1 split at "/", set by Show_Item; the option handlers use rangetotal(1) as the page
    ''' total.
    ''' </summary>
    Private previndex As Integer
    Private rangetotal() As String

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ListView1.FullRowSelect = True
        ListView1.View = View.Details
        ListView1.Columns.Clear()
        ListView1.Columns.Add("File Name", 225)
        ' Only two columns exist, so the "0"/"1" flag kept in SubItems(2) is never shown in
        ' Details view.
        ListView1.Columns.Add("Page Count", 100)
        ' -1 means no row is current; rballpages_Click checks this before writing.
        previndex = -1
    End Sub

    ''' <summary>
    ''' Any dragged data is accepted here. Non-file drops are ignored in DragDrop, and non-PDF files
    ''' are refused in Add_Files.
    ''' </summary>
    Private Sub ListView1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListView1.DragEnter
        ' Without an effect other than None the DragDrop event never fires.
        e.Effect = DragDropEffects.Move
    End Sub

    Private Sub ListView1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListView1.DragDrop
        ' GetData returns Object. The FileDrop payload is an array of paths, which is converted to
        ' the String() parameter on the call.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then Add_Files(e.Data.GetData(DataFormats.FileDrop))
    End Sub

    Private Sub cmdaddfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdaddfile.Click
        ' Multi-select is turned on only for this dialog and turned off again, so every other
        ' Open_File caller gets a single selection.
        OpenFileDialog1.Multiselect = True
        If Open_File("Pdf Files (*.pdf)|*.pdf") Then Add_Files(OpenFileDialog1.FileNames)
        OpenFileDialog1.Multiselect = False
    End Sub

    ''' <summary>
    ''' Adds each PDF to the list with all its pages, and refuses a file of another kind. Column 1
    ''' is "(range)/total", "(1-12)/12" for a 12-page file; column 2 holds "0" for all pages and
    ''' "1" for a range.
    ''' </summary>
    Private Sub Add_Files(ByVal fileArray() As String)
        For Each file As String In fileArray
            If System.IO.Path.GetExtension(file).ToLower = ".pdf" Then
                ' A PDF that pdftk cannot read still gets a row, with total 0, shown as (1-0)/0.
                Dim totalpages As Integer = Page_Count(file)
                Dim filelistitem As New ListViewItem(file)
                filelistitem.SubItems.Add("(1-" + totalpages.ToString + ")/" + totalpages.ToString)
                filelistitem.SubItems.Add("0")
                ListView1.Items.Add(filelistitem)
                ' Points the options panel at the file just added.
                Show_Item(filelistitem.Index)
            Else
                ' A refused file only shows this message; the rest of the array is still
                ' processed.
                MsgBox(System.IO.Path.GetExtension(file) + " is not allowed" + vbNewLine + vbNewLine + vbNewLine + "Please Drag and drop PDF files alone!", MsgBoxStyle.Critical)
            End If
        Next
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        ' SelectedIndexChanged also fires when the selection is cleared, and the Count test skips
        ' that case.
        If ListView1.SelectedItems.Count > 0 Then Show_Item(ListView1.SelectedItems(0).Index)
    End Sub

    ''' <summary>Fills Advanced Options with the row's file name, total pages and page choice.</summary>
    Private Sub Show_Item(ByVal index As Integer)
        ' previndex and rangetotal are set before txtmergerange changes, because the TextChanged
        ' handler writes through them. Clear raises TextChanged with empty text, which returns at
        ' once. Setting Text rewrites the same range and flag "1" back into this row.
        previndex = index
        Dim item As ListViewItem = ListView1.Items(index)
        gbadvancedoption.Enabled = True
        txtfilename.Text = item.Text
        ' rangetotal(0) is the bracketed range and rangetotal(1) the total; the option handlers
        ' rebuild column 1 from rangetotal(1).
        rangetotal = item.SubItems(1).Text.Split("/")
        txttotalpages.Text = "Total Pages : " + rangetotal(1)
        If item.SubItems(2).Text = "0" Then
            txtmergerange.Clear()
            txtmergerange.Enabled = False
            ' Setting Checked raises no Click, so rballpages_Click does not run and the row is
            ' left unchanged.
            rballpages.Checked = True
        Else
            txtmergerange.Text = rangetotal(0).Trim("("c, ")"c)
            rbpagerange.Checked = True
            txtmergerange.Enabled = True
        End If
        ' WebBrowser2 previews the selected row's file.
        WebBrowser2.Navigate(item.Text)
    End Sub

    Private Sub txtmergerange_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtmergerange.TextChanged
        ' An empty box leaves the stored range unchanged.
        If txtmergerange.Text = "" Then Exit Sub
        ' Every edit rewrites the row. With a total of 12 and the text 3,5-7, column 1 becomes
        ' (3,5-7)/12 and the flag becomes "1", which cmdmerge_Click later reads.
        ListView1.Items.Item(previndex).SubItems(1).Text = "(" + txtmergerange.Text + ")" + "/" + rangetotal(1)
        ListView1.Items.Item(previndex).SubItems(2).Text = "1"
    End Sub

    Private Sub rballpages_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rballpages.Click
        txtmergerange.Clear()
        txtmergerange.Enabled = False
        ' Without a current row there is nothing to reset, and previndex -1 would be an invalid
        ' index.
        If previndex > -1 Then
            ' Restores the full range from the stored total, so a 12-page file shows (1-12)/12
            ' again.
            ListView1.Items.Item(previndex).SubItems(1).Text = "(1-" + rangetotal(1) + ")" + "/" + rangetotal(1)
            ListView1.Items.Item(previndex).SubItems(2).Text = "0"
        End If
    End Sub

    Private Sub rbpagerange_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbpagerange.Click
        ' Only enables the box. The row keeps flag "0", and so merges all pages, until a range is
        ' typed.
        txtmergerange.Enabled = True
    End Sub

    Private Sub cmdremove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdremove.Click
        If ListView1.SelectedItems.Count = 0 Then Exit Sub
        ' Only the first selected row is removed. No_Item follows because the indexes of later
        ' rows shift, which would leave previndex pointing at the wrong row.
        ListView1.SelectedItems(0).Remove()
        No_Item()
    End Sub

    Private Sub cmdremoveall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdremoveall.Click
        ListView1.Items.Clear()
        No_Item()
    End Sub

    ''' <summary>Advanced Options waits for a row to be chosen again.</summary>
    Private Sub No_Item()
        ' The option handlers test previndex against -1, so it is reset together with disabling
        ' the panel.
        previndex = -1
        gbadvancedoption.Enabled = False
    End Sub

    Private Sub cmdmoveup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdmoveup.Click
        Move_Item(-1)
    End Sub

    Private Sub cmdmovedown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdmovedown.Click
        Move_Item(1)
    End Sub

    ''' <summary>Moves the selected row by offset places, and keeps it selected.</summary>
    Private Sub Move_Item(ByVal offset As Integer)
        If ListView1.SelectedItems.Count = 0 Then Exit Sub
        Dim item As ListViewItem = ListView1.SelectedItems(0)
        Dim index As Integer = item.Index + offset
        ' The bounds are tested before removal. A move down from 2 to 3 in a 4-row list is
        ' allowed, and after removal 3 equals the count, so Insert appends.
        If index < 0 Or index >= ListView1.Items.Count Then Exit Sub
        item.Remove()
        ListView1.Items.Insert(index, item)
        ' Reselecting raises SelectedIndexChanged, which moves Advanced Options and previndex to
        ' the row's new index.
        item.Selected = True
    End Sub

    Private Sub cmdmerge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdmerge.Click
        If ListView1.Items.Count = 0 Then
            MsgBox("Please add the PDF files to merge!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' The output name is not passed through Check_As_Saveas; it is whatever SaveFileDialog1
        ' returned.
        If Not Save_File() Then Exit Sub
        ' Each file gets a pdftk handle, AA for the first and AB for the next; a range such as
        ' "(3,4,5-10)" becomes "AA3 AA4 AA5-10".
        Dim quote As String = ControlChars.Quote
        Dim inputs As String = ""
        Dim pages As String = ""
        For Each item As ListViewItem In ListView1.Items
            ' Two capital letters from the row index: 0 gives AA, 1 gives AB, 25 gives AZ and 26
            ' gives BA. This holds for indexes 0 to 675.
            Dim handle As String = Chr(65 + item.Index \ 26) & Chr(65 + item.Index Mod 26)
            inputs += " " + handle + "=" + quote + item.Text + quote
            ' Flag "0" puts the bare handle, which makes cat take every page of that file.
            If item.SubItems(2).Text = "0" Then
                pages += " " + handle
            Else
                ' The range is read back from column 1: the text before "/", with the brackets
                ' stripped, split at commas. Blank pieces are dropped.
                For Each range As String In item.SubItems(1).Text.Split("/")(0).Trim("("c, ")"c).Split(","c)
                    If range.Trim() <> "" Then pages += " " + handle + range.Trim()
                Next
            End If
        Next
        ' Worked example for two rows, the second limited to page 3: AA="a.pdf" AB="b.pdf" cat AA
        ' AB3 output "out.pdf" (paths in quotes). The page order follows the row order.
        If Run_Pdftk(inputs + " cat" + pages + " output " + quote + SaveFileDialog1.FileName + quote, "Merging " + SaveFileDialog1.FileName + "...") <> 0 Then
            MsgBox("Could not merge the files!" & vbNewLine & "Please check the page ranges.", MsgBoxStyle.Critical)
        Else
            MsgBox("Successfully the given files are merged!", MsgBoxStyle.Information)
        End If
    End Sub
#End Region
#Region "Encrypt and Decrypt"
    Private Sub cmdbrowseencrypt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdbrowseencrypt.Click
        If Open_File("Pdf Files (*.pdf)|*.pdf", txtinputencrypt) Then wbencrypt.Navigate(txtinputencrypt.Text)
    End Sub

    Private Sub cmdsaveencrypt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsaveencrypt.Click
        If Save_File() Then txtsaveasencrypt.Text = SaveFileDialog1.FileName
    End Sub

    Private Sub cmdencrypt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdencrypt.Click
        If Not Check_As_PDF(txtinputencrypt.Text) Then Exit Sub
        If Not Check_As_Saveas(txtsaveasencrypt.Text) Then Exit Sub
        ' At least one password is required before pdftk runs.
        If txtownerpassencrypt.Text = "" And txtuserpassencrypt.Text = "" Then
            MsgBox("Please enter the owner password or the user password!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim quote As String = ControlChars.Quote
        Dim args As String = " " + quote + txtinputencrypt.Text + quote + " output " + quote + txtsaveasencrypt.Text + quote
        ' 128-bit is used whenever rb40bit is not checked, including when no strength button is
        ' checked.
        If rb40bit.Checked Then args += " encrypt_40bit" Else args += " encrypt_128bit"
        ' Each password is added only when its box is non-empty and is quoted as one argument. The
        ' user password is the one that opens the file, and the owner password controls the file's
        ' permissions.
        If txtownerpassencrypt.Text <> "" Then args += " owner_pw " + quote + txtownerpassencrypt.Text + quote
        If txtuserpassencrypt.Text <> "" Then args += " user_pw " + quote + txtuserpassencrypt.Text + quote
        If Run_Pdftk(args, "Encrypting " + txtinputencrypt.Text + "...") <> 0 Then
            MsgBox("Could not encrypt " & txtinputencrypt.Text & "!", MsgBoxStyle.Critical)
        Else
            MsgBox("Successfully the given file is encrypted!", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub cmdbrowsedecrypt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdbrowsedecrypt.Click
        If Open_File("Pdf Files (*.pdf)|*.pdf", txtinputdecrypt) Then wbdecrypt.Navigate(txtinputdecrypt.Text)
    End Sub

    Private Sub cmdsaveasdecrypt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsaveasdecrypt.Click
        If Save_File() Then txtsaveasdecrypt.Text = SaveFileDialog1.FileName
    End Sub

    Private Sub cmddecrypt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmddecrypt.Click
        If Not Check_As_PDF(txtinputdecrypt.Text) Then Exit Sub
        If Not Check_As_Saveas(txtsaveasdecrypt.Text) Then Exit Sub
        ' pdftk opens the file with the owner password, or with the user password where the file
        ' has no owner password, and writes the copy without encryption.
        Dim quote As String = ControlChars.Quote
        Dim args As String = " " + quote + txtinputdecrypt.Text + quote
        ' With an empty box no input_pw is given, and pdftk tries to open the file as it is.
        If txtownerpassdecrypt.Text <> "" Then args += " input_pw " + quote + txtownerpassdecrypt.Text + quote
        If Run_Pdftk(args + " output " + quote + txtsaveasdecrypt.Text + quote, "Decrypting " + txtinputdecrypt.Text + "...") <> 0 Then
            MsgBox("The password is wrong, or the file could not be read!" & vbNewLine & "Please enter the owner password, or the user password if it has no owner password.", MsgBoxStyle.Critical)
        Else
            MsgBox("Successfully the given file is decrypted!", MsgBoxStyle.Information)
        End If
    End Sub
#End Region
#Region "Checks"
    Private Function Check_As_PDF(ByVal File_Name As String) As Boolean
        ' The extension test ignores case, so .PDF passes. An empty name fails File.Exists and
        ' shows the message with a blank name.
        If Not File.Exists(File_Name) OrElse System.IO.Path.GetExtension(File_Name).ToLower <> ".pdf" Then
            MsgBox("Please choose an existing PDF file!" & vbNewLine & File_Name, MsgBoxStyle.Critical)
            Return False
        End If
        Return True
    End Function

    Private Function Check_As_Saveas(ByVal File_Name As String) As Boolean
        ' OrElse keeps GetDirectoryName from running on a name that already failed the extension
        ' test. The file itself need not exist.
        If System.IO.Path.GetExtension(File_Name).ToLower <> ".pdf" OrElse Not Directory.Exists(System.IO.Path.GetDirectoryName(File_Name)) Then
            MsgBox("Please choose a PDF file name in an existing folder to save as!" & vbNewLine & File_Name, MsgBoxStyle.Critical)
            Return False
        End If
        Return True
    End Function

    Private Function Check_As_Image(ByVal File_Name As String) As Boolean
        Dim ext As String = System.IO.Path.GetExtension(File_Name).ToLower
        ' The accepted extensions match the filter that cmdbrowseimage_Click gives the open
        ' dialog, and the comparison ignores case.
        If Not File.Exists(File_Name) OrElse Array.IndexOf(New String() {".jpg", ".jpeg", ".png", ".bmp", ".gif", ".tif", ".tiff"}, ext) < 0 Then
            MsgBox("Please choose an existing image file!" & vbNewLine & File_Name, MsgBoxStyle.Critical)
            Return False
        End If
        Return True
    End Function
#End Region
#Region "Menus"
    Private Sub SplitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SplitToolStripMenuItem.Click
        ' Each menu item below only switches TabControl1 to a fixed tab page and runs nothing
        ' else.
        TabControl1.SelectedTab = TabPage1
    End Sub

    Private Sub MergeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MergeToolStripMenuItem.Click
        TabControl1.SelectedTab = TabPage2
    End Sub

    Private Sub EncryptToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EncryptToolStripMenuItem.Click
        TabControl1.SelectedTab = TabPage5
    End Sub

    Private Sub DecryptToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecryptToolStripMenuItem.Click
        TabControl1.SelectedTab = TabPage7
    End Sub

    Private Sub WaterMarkToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WaterMarkToolStripMenuItem.Click
        TabControl1.SelectedTab = TabPage9
    End Sub

    ''' <summary>
    ''' One handler closes the form for the Exit menu item and for every tab's exit button.
    ''' </summary>
    Private Sub Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click, cmdexit.Click, cmdmergeexit.Click, cmdexitencrypt.Click, cmdexitdecrypt.Click, cmdwatermarkexit.Click
        Me.Close()
    End Sub

    Private Sub ContentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsToolStripMenuItem.Click
        ' Nothing is passed as the event args, which the link handler never reads.
        LinkLabel1_LinkClicked(sender, Nothing)
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' The About text is built from three labels on the form, one per line.
        MsgBox(Label24.Text & vbNewLine & Label25.Text & vbNewLine & Label26.Text, MsgBoxStyle.Information, "About")
    End Sub
#End Region
#Region "Link Click"
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked, LinkLabel2.LinkClicked

        ' Shell starts the browser executable under the Program Files folder, with the project
        ' page address as its argument, minimized but focused. Both link labels and the Contents
        ' menu item come here.
        Call Shell(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles) + "\Internet Explorer\IEXPLORE.EXE " + "https://sourceforge.net/projects/pdfexploiter", AppWinStyle.MinimizedFocus)
    End Sub
#End Region

End Class
