' Stand-in for Internet Explorer, a host program that this machine lacks; Mono's Shell cannot
' start the command line that the website links build. This Shell takes the same call and tells
' which address it was asked to open, on standard output and in a message box. Nothing goes on
' the network.
Public Module InternetExplorer
    Public Function Shell(ByVal PathName As String, ByVal Style As AppWinStyle) As Integer
        Dim address As String = PathName.Substring(PathName.LastIndexOf(" ") + 1)
        Console.WriteLine("Internet Explorer stand-in: " & PathName)
        MsgBox("Internet Explorer would open " & address, MsgBoxStyle.Information, "Internet Explorer")
        Return 0
    End Function
End Module
