Imports System.Linq

''' <summary>
''' Drives the Merge tab. Files enter the list through the add dialog or a simulated drag and drop,
''' a page range can be set on a selected row, and each merged output is checked page by page with
''' pdftotext. Drop raises the list's protected drag events through reflection, in the order Windows
''' Forms raises them for a real drop.
''' </summary>
Public Class MergeTests
    Private Shared Function MergeTab() As Pdf.Form1
        Dim f = MainWindow()
        f.TabControl1.SelectedTab = f.TabPage2
        Return f
    End Function

    Private Shared Function Drop(ByVal f As Pdf.Form1, ByVal ParamArray files() As String) As List(Of String)
        Dim said As New List(Of String)
        Dim e As New DragEventArgs(New DataObject(DataFormats.FileDrop, files), 0, 0, 0, DragDropEffects.All, DragDropEffects.None)
        GetType(Control).GetMethod("OnDragEnter", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.ListView1, {e})
        ' OnDragEnter sets the effect; when it stays None, OnDragDrop is not raised and an empty
        ' list comes back.
        If e.Effect <> DragDropEffects.None Then
            said = Click(New Action(Sub() GetType(Control).GetMethod("OnDragDrop", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.ListView1, {e})))
        End If
        Return said
    End Function

    <Fact>
    Public Sub MergesChosenPagesInListOrder()
        Dim f = MergeTab()
        Click(f.cmdaddfile, NewPdf(3))
        Drop(f, NewPdf(2))
        f.ListView1.Items(0).Selected = True
        Click(f.rbpagerange)
        f.txtmergerange.Text = "1,3"
        ' The second column shows a row's pages over its page count: the selected 3-page file
        ' takes the range 1,3, and the 2-page file keeps its pages 1-2.
        Assert.Equal({"(1,3)/3", "(1-2)/2"}, f.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text))
        Dim output = NewPath(".pdf")
        Assert.Equal({"Successfully the given files are merged!"}, Click(f.cmdmerge, output))
        Assert.Equal({"Page 1", "Page 3", "Page 1", "Page 2"}, PageTexts(output))
        ' Moving the first row down swaps the two files, so the next merge puts the 2-page file's
        ' pages first and the 3-page file's pages 1 and 3 last.
        Click(f.cmdmovedown)
        Assert.Equal("Total Pages : 3", f.txttotalpages.Text)
        Dim moved = NewPath(".pdf")
        Click(f.cmdmerge, moved)
        f.Close()
        Assert.Equal({"Page 1", "Page 2", "Page 1", "Page 3"}, PageTexts(moved))
    End Sub

    <Fact>
    Public Sub AnotherKindOfFileOrAnEmptyListIsRefused()
        Dim f = MergeTab()
        Dim text = NewPath(".txt")
        File.WriteAllText(text, "not a pdf")
        Assert.Equal({".txt is not allowed" & vbNewLine & vbNewLine & vbNewLine & "Please Drag and drop PDF files alone!"}, Drop(f, text))
        Assert.Equal({"Please add the PDF files to merge!"}, Click(f.cmdmerge))
        f.Close()
    End Sub
End Class
