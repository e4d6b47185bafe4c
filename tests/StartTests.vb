Imports System.Linq

''' <summary>
''' Checks that the main window opens visible, with five tabs in the order Split, Merge, Encrypt,
''' Decrypt, Water Mark.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub MainWindowOpensWithItsFiveTabs()
        Dim f = MainWindow()
        Assert.True(f.Visible)
        Assert.Equal(New String() {"Split", "Merge", "Encrypt", "Decrypt", "Water Mark"}, f.TabControl1.TabPages.Cast(Of TabPage).Select(Function(p) p.Text).ToArray())
        f.Close()
    End Sub
End Class
