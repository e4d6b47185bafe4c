Imports System.Diagnostics
Public Class Progress
    Private flag As Integer
    ''' <summary>
    ''' Closing is cancelled until the pdftk process has exited, so the dialog cannot be dismissed
    ''' mid-run.
    ''' </summary>
    Private Sub Progress_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If flag = 0 Then
            e.Cancel = True
        End If
    End Sub
    Private Sub Progress_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Try
            Dim p As Process = Process.GetProcessById(Form1.pid)
            Me.Text = Form1.pcaption
            ' Pumps messages while waiting so the marquee bar keeps moving.
            Do While p.HasExited = False
                Application.DoEvents()
            Loop
        Catch ex As Exception
            ' The process is no longer found once it has exited, so the dialog closes as well.
        End Try
        flag = 1
        Me.Close()
    End Sub

End Class
