Imports System.Linq

''' <summary>
''' Checks the main window's menus and its website link: each menu item must select its tab, About
''' must show one message joining three labels, Exit must dispose the form, and the link must reach
''' the Shell function in the InternetExplorer module.
''' </summary>
Public Class MenuTests
    <Fact>
    Public Sub MenusSelectTabsShowAboutAndExit()
        Dim f = MainWindow()
        For Each choice In {(f.MergeToolStripMenuItem, f.TabPage2), (f.EncryptToolStripMenuItem, f.TabPage5), (f.DecryptToolStripMenuItem, f.TabPage7), (f.WaterMarkToolStripMenuItem, f.TabPage9), (f.SplitToolStripMenuItem, f.TabPage1)}
            Click(choice.Item1)
            Assert.Same(choice.Item2, f.TabControl1.SelectedTab)
        Next
        Assert.Equal({f.Label24.Text & vbNewLine & f.Label25.Text & vbNewLine & f.Label26.Text}, Click(f.AboutToolStripMenuItem))
        Click(f.cmdexit)
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub WebsiteLinkReachesTheBrowserStandIn()
        Dim f = MainWindow()
        Dim e As New LinkLabelLinkClickedEventArgs(f.LinkLabel2.Links(0))
        ' OnLinkClicked is protected, so reflection raises it as a mouse click would, and Click
        ' reads the message box that the Shell function shows.
        Dim said = Click(New Action(Sub() GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.LinkLabel2, {e})))
        f.Close()
        Assert.Matches("^Internet Explorer would open https://\S+/projects/\S+$", said.Single())
    End Sub
End Class
