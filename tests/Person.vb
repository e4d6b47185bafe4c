Imports System.Linq
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Clicks the program's buttons and answers its modal windows as a person would: each message
''' box is read into the list that Click returns and answered No where it asks (so no outside
''' viewer is opened), else OK; each file dialog takes the next answer as its path, or is
''' cancelled for Nothing or when none is left; another modal window is handed to the next
''' answer where that is an Action(Of Form).
''' </summary>
Module Person
    Sub New()
        PdfSharp.Fonts.GlobalFontSettings.FontResolver = New Pdf.FcFontResolver
    End Sub

    Function MainWindow() As Pdf.Form1
        Dim f As Pdf.Form1 = Pdf.My.MyProject.Forms.Form1
        f.Show()
        Return f
    End Function

    ''' <summary>Clicks target, a button or menu item, or does target, an Action.</summary>
    Function Click(ByVal target As Object, ByVal ParamArray answers() As Object) As List(Of String)
        Dim said As New List(Of String)
        Dim queue As New Queue(Of Object)(answers)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub() Answer(t, queue, said)
        t.Start()
        Try
            If TypeOf target Is Action Then CType(target, Action)() Else target.PerformClick()
        Finally
            t.Dispose()
        End Try
        Return said
    End Function

    Private Sub Answer(ByVal t As Timer, ByVal queue As Queue(Of Object), ByVal said As List(Of String))
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            Select Case f.GetType().Name
                Case "MessageBoxForm"
                    said.Add(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                    Press(f, "No", "OK")
                Case "DialogForm"
                    Dim path As String = If(queue.Count > 0, queue.Dequeue(), Nothing)
                    If path Is Nothing Then
                        Press(f, "Cancel")
                    Else
                        f.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown AndAlso c.GetType() Is GetType(ComboBox)).Text = path
                        Press(f, "Save", "Open", "OK")
                    End If
                Case Else
                    If f.Modal AndAlso queue.Count > 0 AndAlso TypeOf queue.Peek() Is Action(Of Form) Then
                        t.Stop()
                        CType(queue.Dequeue(), Action(Of Form))(f)
                    End If
            End Select
        Next
    End Sub

    Private Sub Press(ByVal f As Form, ByVal ParamArray choices() As String)
        Dim buttons = f.Controls.OfType(Of Button)()
        Dim choice As String = choices.First(Function(c) buttons.Any(Function(b) b.Text = c))
        buttons.First(Function(b) b.Text = choice).PerformClick()
    End Sub

    ''' <summary>A new PDF of the given number of pages, page N showing "Page N" as text, lower on the page for a higher N.</summary>
    Function NewPdf(ByVal pages As Integer, Optional ByVal name As String = Nothing) As String
        Dim file As String = Path.Combine(Path.GetTempPath(), If(name, Guid.NewGuid().ToString("N") & ".pdf"))
        Dim doc As New PdfSharp.Pdf.PdfDocument
        For i As Integer = 1 To pages
            Dim gfx = PdfSharp.Drawing.XGraphics.FromPdfPage(doc.AddPage())
            gfx.DrawString("Page " & i, New PdfSharp.Drawing.XFont("Liberation Sans", 20), PdfSharp.Drawing.XBrushes.Black, 50, 50 + 30 * i)
        Next
        doc.Save(file)
        Return file
    End Function

    Function NewPath(ByVal extension As String) As String
        Return Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & extension)
    End Function

    ''' <summary>The text of each page of a PDF in the order it is drawn, through pdftotext -raw.</summary>
    Function PageTexts(ByVal file As String) As String()
        Dim pages As New List(Of String)
        For Each page In Run("pdftotext", "-raw """ & file & """ -").Split(ChrW(12))
            If page.Trim() <> "" Then pages.Add(page.Trim())
        Next
        Return pages.ToArray()
    End Function

    Function Run(ByVal program As String, ByVal args As String) As String
        Dim p As New Process
        p.StartInfo = New ProcessStartInfo(program, args) With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        p.Start()
        Dim out As String = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return out
    End Function
End Module
