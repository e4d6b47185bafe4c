''' <summary>
''' Checks that the Progress window closes by itself when the pdftk process whose id it is given has
''' already exited before the window is shown.
''' </summary>
Public Class ProgressTests
    <Fact>
    Public Sub ClosesWhenPdftkExitedBeforeItPainted()
        Dim f = MainWindow()
        Dim p = Process.Start(New ProcessStartInfo("pdftk.exe", "--version") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        f.pid = p.Id
        p.Dispose()
        f.pcaption = "Splitting..."
        Dim progress = Pdf.My.MyProject.Forms.Progress
        progress.Show()
        Dim last = Now.AddSeconds(5)
        Do While progress.Visible AndAlso Now < last
            Application.DoEvents()
        Loop
        f.Close()
        Assert.False(progress.Visible)
    End Sub
End Class
