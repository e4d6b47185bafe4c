''' <summary>
''' Drives the Decrypt tab on a two-page PDF that pdftk locks with owner password "owner" and user
''' password "user". DecryptTab fills in the input, output and password through file dialogs and
''' text boxes, and leaves the Decrypt click to each test so that test can read the message box.
''' </summary>
Public Class DecryptTests
    Private Shared Function DecryptTab(ByVal password As String, ByVal output As String) As Pdf.Form1
        Dim encrypted = NewPath(".pdf")
        Run("pdftk", """" & NewPdf(2) & """ output """ & encrypted & """ owner_pw owner user_pw user")
        Dim f = MainWindow()
        f.TabControl1.SelectedTab = f.TabPage7
        Click(f.cmdbrowsedecrypt, encrypted)
        Click(f.cmdsaveasdecrypt, output)
        f.txtownerpassdecrypt.Text = password
        Return f
    End Function

    <Fact>
    Public Sub OwnerPasswordGivesAnOpenCopy()
        Dim output = NewPath(".pdf")
        Dim f = DecryptTab("owner", output)
        Assert.Equal({"Successfully the given file is decrypted!"}, Click(f.cmddecrypt))
        f.Close()
        ' The output is read with no password given, so a reported count of two pages shows the
        ' decrypted copy opens freely.
        Assert.Contains("NumberOfPages: 2", Run("pdftk", """" & output & """ dump_data"))
        Assert.Equal({"Page 1", "Page 2"}, PageTexts(output))
    End Sub

    <Fact>
    Public Sub WrongPasswordEndsInAMessage()
        Dim output = NewPath(".pdf")
        Dim f = DecryptTab("wrong", output)
        Assert.Contains("The password is wrong", Click(f.cmddecrypt)(0))
        f.Close()
        Assert.False(File.Exists(output))
    End Sub
End Class
