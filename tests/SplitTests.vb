Imports System.Linq

''' <summary>
''' Drives the Split tab on a PDF named five.pdf in a fresh temporary folder, with output going to
''' the source's folder, and reads back every part whose name holds an underscore. xUnit builds a
''' new instance for each test, so each test's folder field keeps its parts apart from those of the
''' other tests.
''' </summary>
Public Class SplitTests
    Private ReadOnly folder As String = Directory.CreateDirectory(NewPath("")).FullName

    Private Function SplitTab(ByVal pages As Integer) As Pdf.Form1
        Dim f = MainWindow()
        f.TabControl1.SelectedTab = f.TabPage1
        Click(f.cmdbrowse, NewPdf(pages, Path.Combine(folder, "five.pdf")))
        Click(f.rbsameassource)
        Return f
    End Function

    Private Function Parts() As String()()
        ' Parts are sorted by path, so part_1 comes before part_2, and each part becomes the list
        ' of its page texts.
        Return Directory.GetFiles(folder, "*_*.pdf").OrderBy(Function(p) p).Select(Function(p) PageTexts(p)).ToArray()
    End Function

    <Fact>
    Public Sub IntoFilesOfTwoPages()
        Dim f = SplitTab(5)
        Click(f.rbmethod1)
        f.txtmethod1.Text = "2"
        f.txtoutputfilename.Text = "part"
        Dim said = Click(f.cmdsplit)
        f.Close()
        Assert.Equal({"Successfully the given file is split into 3 files!"}, said)
        Assert.Equal({"part_1.pdf", "part_2.pdf", "part_3.pdf"}, Directory.GetFiles(folder, "*_*.pdf").Select(Function(p) Path.GetFileName(p)).OrderBy(Function(p) p))
        ' Five pages in twos gives 2 + 2 + 1, so the third part holds only page 5.
        Assert.Equal({({"Page 1", "Page 2"}), ({"Page 3", "Page 4"}), ({"Page 5"})}, Parts())
    End Sub

    <Fact>
    Public Sub ByPageRangeWithTheSourceFileName()
        Dim f = SplitTab(5)
        Click(f.rbmethod2)
        ' A semicolon separates the output files and a comma lists pages within one file, so this
        ' range gives one file with pages 1 and 3 and another with pages 4 to 5.
        f.txtmethod2.Text = "1,3; 4-5"
        f.cbbasefilename.Checked = True
        Assert.Equal("five", f.txtoutputfilename.Text)
        Click(f.cmdsplit)
        f.Close()
        Assert.Equal({({"Page 1", "Page 3"}), ({"Page 4", "Page 5"})}, Parts())
    End Sub

    <Fact>
    Public Sub MissingPageCountRangeOrBaseNameIsRefused()
        ' Each step fills in the field that the previous step left missing, so only the next check
        ' can fail: page count, then range, then base name, then reading the input.
        Dim f = SplitTab(3)
        f.txtoutputfilename.Text = "part"
        Click(f.rbmethod1)
        Assert.Equal({"Please enter the number of pages for each file!"}, Click(f.cmdsplit))
        Click(f.rbmethod2)
        Assert.Equal({"Please enter the page range!"}, Click(f.cmdsplit))
        f.txtmethod2.Text = "1-2"
        f.txtoutputfilename.Text = ""
        Assert.Equal({"Please enter the base file name!"}, Click(f.cmdsplit))
        f.txtoutputfilename.Text = "part"
        f.txtinput.Text = Path.Combine(folder, "damaged.pdf")
        File.WriteAllText(f.txtinput.Text, "not a pdf")
        Click(f.rbmethod1)
        f.txtmethod1.Text = "2"
        Assert.Equal({"Could not read the pages of " & f.txtinput.Text & "!"}, Click(f.cmdsplit))
        f.Close()
        Assert.Empty(Parts())
    End Sub
End Class
