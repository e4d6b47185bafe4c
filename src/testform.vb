Public Class testform
    Dim totalpages As Integer
    Dim previndex As Integer
    Public pid As Integer, pcaption As String
    Dim temp As String
    Dim rangetotal() As String

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Clear also removes the columns, so they are added again.
        ListView1.Clear()
        ' No item is current any more, so the options panel waits for a new one.
        previndex = -1
        gbadvancedoption.Enabled = False
        'columns definition of the listview1
        ListView1.Columns.Add("File Name", 225)
        ListView1.Columns.Add("Page Count", 100)
        Dim st As String
        st = "1,52"

        ' st is "flag,value": "0" means the value is the owner password, otherwise a page count.
        ' Substring(2) skips the flag and comma, so "1,52" gives 52.
        If st(0) = "0" Then ' if the user enters the Owner password
            MsgBox("The Owner password is:" + st.Substring(2))
        Else
            Dim pagecount As Integer
            pagecount = CInt(st.Substring(2))
            MsgBox("The page count is:" + pagecount.ToString)
        End If
    End Sub
    Private Sub TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Leave
        MsgBox("Leave")

    End Sub

    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        MsgBox("Lost focus now")

    End Sub



    Private Sub ListView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.Click


        'Get the index of the selected item
        previndex = ListView1.SelectedItems.Item(0).Index

        txtfilename.Text = ListView1.Items.Item(previndex).SubItems(0).Text ' Selected File Name

        ' Column 1 is "(range)/total", so rangetotal(0) is the bracketed range and rangetotal(1) the
        ' total. rangetotal stays in a field because the radio buttons and txtmergerange_Leave
        ' rebuild the column from rangetotal(1).
        rangetotal = ListView1.Items.Item(previndex).SubItems(1).Text.Split("/")

        txttotalpages.Text = "Total Pages : " + rangetotal(1) ' Total Page Count

        If ListView1.Items.Item(previndex).SubItems(2).Text = "0" Then ' All Pages option is selected earlier
            txtmergerange.Clear()
            txtmergerange.Enabled = False
            rballpages.Checked = True
        Else
            txtmergerange.Text = rangetotal(0) 'Page Range


            If txtmergerange.Text.Contains("(") = True Or txtmergerange.Text.Contains(")") = True Then
                temp = txtmergerange.Text
                ' Starts after the leading "(" and stops at ")", so "(3,4,6-10)" becomes
                ' "3,4,6-10".
                txtmergerange.Text = Parse_string(1, ")"c)
            End If
            rbpagerange.Checked = True
            txtmergerange.Enabled = True
        End If

    End Sub

    Private Sub ListView1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListView1.DragDrop
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            Dim fileArray() As String
            fileArray = e.Data.GetData(DataFormats.FileDrop)
            Dim filelistitem As ListViewItem
            Dim i As Integer

            ' Loop through the file array and display each element in the array in the listview.
            For i = 0 To fileArray.Length - 1

                filelistitem = New ListViewItem
                filelistitem.Text = fileArray(i)

                If My.Computer.FileSystem.GetFileInfo(fileArray(i)).Extension.ToLower = ".pdf" Then ' check whether the files are pdf files or not
                    totalpages = pageCountPDF(fileArray(i))
                    ' For a 12-page file this is "(1-12)/12".
                    filelistitem.SubItems.Add("(1-" + totalpages.ToString + ")/" + totalpages.ToString) ' column 1 - default set to all pages, Its format is (start_page_range - end_page_range)/totalpages
                    ' Column 2 holds "0" for all pages and "1" for a custom range; ListView1_Click
                    ' restores the option from it.
                    filelistitem.SubItems.Add("0") 'column 2 - if this field is set = 0, it is used for computing all pages for merging PDF
                    ListView1.Items.Add(filelistitem)
                    ' Points the options panel at the file just added, so edits apply to the last
                    ' dropped PDF.
                    previndex = ListView1.Items.Count - 1
                    rangetotal = filelistitem.SubItems(1).Text.Split("/")
                    gbadvancedoption.Enabled = True
                    txtfilename.Text = fileArray(i)
                    txttotalpages.Text = "Total Pages : " + totalpages.ToString
                Else
                    MsgBox(My.Computer.FileSystem.GetFileInfo(fileArray(i)).Extension + " is not allowed" + vbCrLf + vbCrLf + vbCrLf + "Please Drag and drop PDF files alone!", MsgBoxStyle.Critical)

                End If

            Next i

        End If

    End Sub

 
    Function pageCountPDF(ByRef pdfFile As String) As Integer
        Dim testProcess As New Process()
        ' pdftk writes its dump to temp1.txt in the current directory, overwriting it on every
        ' call; the file is read back below.
        Dim myarguments As String = ControlChars.Quote + pdfFile + ControlChars.Quote + " dump_data output " + ControlChars.Quote + Environment.CurrentDirectory + "\temp1.txt" + ControlChars.Quote
        Dim returncode As Integer = 0
        Dim totalpage As String
        testProcess.StartInfo.FileName = "c:\windows\system32\pdftk.exe"
        testProcess.StartInfo.Arguments = myarguments
        ' Don't show a command prompt window
        testProcess.StartInfo.UseShellExecute = False
        ' Redirect the standard error
        testProcess.StartInfo.RedirectStandardError = True
        testProcess.Start()

        ' Read the standard error
        Dim errOut As System.IO.StreamReader = testProcess.StandardError
        pid = testProcess.Id
        pcaption = "Validate the user input..."


        ' The error output is read before waiting, so a full pipe can't stop pdftk.
        Dim errText As String = errOut.ReadToEnd()
        ' ...and wait until it terminates
        testProcess.WaitForExit()
        returncode = testProcess.ExitCode
        testProcess.Dispose()
        MsgBox(errText)
        errOut.Dispose()
        ' A failed pdftk writes no dump, so an older one is not read.
        If returncode <> 0 Then Return 0

        ' Opened only after the process has exited, so the dump is complete.
        Dim fs As New System.IO.FileStream(Environment.CurrentDirectory + "\temp1.txt", System.IO.FileMode.Open, System.IO.FileAccess.Read)
        Dim sr As New System.IO.StreamReader(fs)
        temp = sr.ReadToEnd
        ' The label is 14 characters plus a space, so +15 lands on the first digit:
        ' "NumberOfPages: 12" followed by CR gives "12".
        totalpage = Parse_string(temp.IndexOf("NumberOfPages:") + 15, Chr(13))
        sr.Close()
        fs.Close()

        returncode = CInt(totalpage)

        Return returncode
    End Function

    ''' <summary>
    ''' Reads from the class field temp, not a parameter, so callers set temp first. Copies
    ''' characters from index up to Endchar into a buffer as long as temp, and Nothing is returned
    ''' if Endchar never appears.
    ''' </summary>
    Function Parse_string(ByVal index As Integer, ByVal Endchar As Char) As String
        Dim buffer(temp.Length) As Char
        Dim target As String
        Dim i As Integer = 0
        For j = index To temp.Length - 1
            If (temp(j) <> Endchar) Then
                buffer(i) = temp(j)
                i = i + 1
            Else
                target = New String(buffer)
                ' Removing the rest of the buffer keeps only the i characters copied.
                target = target.Remove(i, buffer.Length - i)
                Exit For
            End If
        Next
        Return target
    End Function
    Private Sub ListView1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListView1.DragEnter
        ' Without an effect other than None the DragDrop event never fires.
        e.Effect = DragDropEffects.Move
    End Sub


    Private Sub test_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ListView1.FullRowSelect = True
        ListView1.ShowItemToolTips = True
        ListView1.View = View.Details
        ListView1.Columns.Clear()
        ' Columns definition of the listview1
        ListView1.Columns.Add("File Name", 225)
        ListView1.Columns.Add("Page Count", 100)
        ListView1.Items.Clear()
        ' -1 means no item is current; rballpages_Click checks this before writing.
        previndex = -1
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged

    End Sub


    Private Sub txtmergerange_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtmergerange.Leave
        ' An empty box leaves the stored range unchanged.
        If txtmergerange.Text = "" Then
            Exit Sub
        End If
        ' default is computing all the pages, only if the user enters some page string then we update our page count
        ListView1.Items.Item(previndex).SubItems(1).Text = "(" + txtmergerange.Text + ")" + "/" + rangetotal(1)

        ' Marks the item as a custom range.
        ListView1.Items.Item(previndex).SubItems(2).Text = "1"
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click


        Dim MyProcess As New Process()
        MyProcess.StartInfo.FileName = "c:\windows\system32\pdftk.exe"
        MyProcess.StartInfo.Arguments = "A=" + ControlChars.Quote + "C:\Documents and Settings\jdoe\Desktop\RTI_Info\mydoc.128.pdf 123" + ControlChars.Quote + " dump_data output " + ControlChars.Quote + Environment.CurrentDirectory + "\temp1.txt" + ControlChars.Quote

        MyProcess.StartInfo.UseShellExecute = False

        MyProcess.StartInfo.RedirectStandardError = True
        MyProcess.Start()
        ' Read the standard error
        Dim out As System.IO.StreamReader = MyProcess.StandardError
        MyProcess.Dispose()
        MsgBox(out.ReadToEnd())

        out.Dispose()

       
    End Sub

    Private Sub rballpages_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rballpages.Click
        If rballpages.Checked = True Then
            txtmergerange.Clear()
            txtmergerange.Enabled = False
            If previndex > -1 Then
                ListView1.Items.Item(previndex).SubItems(1).Text = "(1-" + rangetotal(1) + ")" + "/" + rangetotal(1)
                ListView1.Items.Item(previndex).SubItems(2).Text = "0"
            End If
        End If
    End Sub

    Private Sub rbpagerange_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbpagerange.Click
        If rbpagerange.Checked = True Then
            txtmergerange.Enabled = True
        Else
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        MsgBox(System.IO.Path.GetTempPath)
    End Sub
End Class
