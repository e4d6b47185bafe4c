' Stand-in for the font access that PDFsharp does through Windows' fonts folder, which this
' machine lacks (New XFont fails with "No appropriate font found"). It finds the font file for a
' family and style through fontconfig (fc-match) and is set as PDFsharp's font resolver when
' the program starts.
Imports PdfSharp.Fonts

Public Class FcFontResolver
    Implements IFontResolver

    Public Function ResolveTypeface(ByVal familyName As String, ByVal isBold As Boolean, ByVal isItalic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
        Dim p As New Process
        p.StartInfo.FileName = "fc-match"
        p.StartInfo.Arguments = "-f ""%{file}|%{weight}|%{slant}"" """ & familyName & ":fontformat=TrueType" & If(isBold, ":bold", "") & If(isItalic, ":italic", "") & """"
        p.StartInfo.UseShellExecute = False
        p.StartInfo.RedirectStandardOutput = True
        p.Start()
        ' fontconfig's weight 200 is bold and a slant above 0 is italic or oblique.
        Dim found() As String = p.StandardOutput.ReadToEnd().Split("|"c)
        p.WaitForExit()
        Return New FontResolverInfo(found(0), isBold And Val(found(1)) < 200, isItalic And Val(found(2)) = 0)
    End Function

    Public Function GetFont(ByVal faceName As String) As Byte() Implements IFontResolver.GetFont
        Return System.IO.File.ReadAllBytes(faceName)
    End Function
End Class

Namespace My
    Partial Friend Class MyApplication
        Private Sub SetFontResolver(ByVal sender As Object, ByVal e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            GlobalFontSettings.FontResolver = New FcFontResolver
        End Sub
    End Class
End Namespace
