' Stand-in for the web browser (explorer, iexplore.exe), a host program that is not here: it
' writes the URL it is given, one line, to standard output and, where BROWSER_LOG names a file,
' to that file too. It fetches nothing.
Imports System.IO

Module Browser
    Sub Main(ByVal args As String())
        Dim url As String = String.Join(" ", args)
        Console.WriteLine(url)
        Dim log As String = Environment.GetEnvironmentVariable("BROWSER_LOG")
        If Not String.IsNullOrEmpty(log) Then File.AppendAllText(log, url & Environment.NewLine)
    End Sub
End Module
