' Stand-in for the Windows Script Host's shell object, which CreateObject("wscript.shell") makes:
' Run starts the program that the command names, with the rest of the command as its arguments.
Imports System.Runtime.InteropServices

<ProgId("wscript.shell")>
Public Class WshShell
    Public Sub Run(ByVal command As String)
        Dim parts As String() = command.Split(New Char() {" "c}, 2)
        Process.Start(New ProcessStartInfo(parts(0), If(parts.Length > 1, parts(1), "")) With {.UseShellExecute = False})
    End Sub
End Class
