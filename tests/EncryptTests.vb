''' <summary>
''' Drives the Encrypt tab. EncryptTab chooses the input through the browse dialog and sets the
''' owner password "owner" and the user password "user", and each test then picks the output and the
''' key length before clicking Encrypt.
''' </summary>
Public Class EncryptTests
    Private Shared Function EncryptTab(ByVal input As String) As Pdf.Form1
        Dim f = MainWindow()
        f.TabControl1.SelectedTab = f.TabPage5
        Click(f.cmdbrowseencrypt, input)
        f.txtownerpassencrypt.Text = "owner"
        f.txtuserpassencrypt.Text = "user"
        Return f
    End Function

    <Fact>
    Public Sub EncryptedCopyOpensOnlyWithAPassword()
        Dim f = EncryptTab(NewPdf(2))
        Dim output = NewPath(".pdf")
        Click(f.cmdsaveencrypt, output)
        Click(f.rb40bit)
        Dim said = Click(f.cmdencrypt)
        f.Close()
        Assert.Equal({"Successfully the given file is encrypted!"}, said)
        ' Read with no password, pdftk reports no page count, while with the user password it
        ' reports both pages.
        Assert.DoesNotContain("NumberOfPages", Run("pdftk", """" & output & """ dump_data"))
        Assert.Contains("NumberOfPages: 2", Run("pdftk", """" & output & """ input_pw user dump_data"))
    End Sub

    <Fact>
    Public Sub EmptySaveAsIsRefused()
        Dim f = EncryptTab(NewPdf(1))
        Assert.Contains("Please choose a PDF file name in an existing folder to save as!", Click(f.cmdencrypt)(0))
        f.Close()
    End Sub
End Class
