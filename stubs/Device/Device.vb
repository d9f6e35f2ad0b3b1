' Stand-in for the network APRS TNC, which can't be had here: a console program on 127.0.0.1,
' port 60000, that keeps a 512-byte settings image.
' Usage: Device.exe STATUS_FILE [IMAGE_FILE]
'   "#HELLO" alone is answered with "#HELLO", the image and the status file's lines (CRLF each);
'   "#HELLO" and 512 bytes become the new image; "#INSTALL" brings back the starting image;
'   every command is answered with one line that names it; each line typed on standard input
'   goes to the connected program.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Module Device
    ReadOnly Commands As String() = {"#RESET", "#INSTALL", "#GATE_RF_TEST", "#GATE_IS_TEST", "#WX_RF_TEST", "#WX_IS_TEST"}
    Dim startImage(511) As Byte
    Dim image(511) As Byte
    Dim statusLines As String = ""
    Dim client As TcpClient

    Sub Main(ByVal args As String())
        If args.Length > 0 Then statusLines = String.Join("", File.ReadAllLines(args(0)).Select(Function(line) line & vbCrLf))
        If args.Length > 1 Then Array.Copy(File.ReadAllBytes(args(1)), startImage, 512)
        startImage.CopyTo(image, 0)
        Dim typing As New Thread(AddressOf ForwardTypedLines)
        typing.IsBackground = True
        typing.Start()
        Dim listener As New TcpListener(IPAddress.Loopback, 60000)
        listener.Start()
        Console.WriteLine("device stand-in listening on 127.0.0.1:60000")
        Do
            client = listener.AcceptTcpClient()
            Console.WriteLine("connected")
            Try
                Serve()
            Catch ex As IOException
            End Try
            client.Close()
            Console.WriteLine("disconnected")
        Loop
    End Sub

    Sub Serve()
        Dim stream As NetworkStream = client.GetStream()
        Dim pending As New List(Of Byte)
        Dim buffer(4095) As Byte
        Dim count As Integer = stream.Read(buffer, 0, buffer.Length)
        Do While count > 0
            pending.AddRange(buffer.Take(count))
            Do While pending.Count > 0 AndAlso Answer(pending)
            Loop
            count = stream.Read(buffer, 0, buffer.Length)
        Loop
    End Sub

    ' Takes one request off the front of pending and answers it; False while it is still partial.
    Function Answer(ByVal pending As List(Of Byte)) As Boolean
        Dim text As String = Encoding.ASCII.GetString(pending.ToArray())
        If text.StartsWith("#HELLO") Then
            ' A write's 518 bytes may come in parts: a lone "#HELLO" is a read only when nothing
            ' follows it at once.
            If pending.Count >= 518 Then
                image = pending.Skip(6).Take(512).ToArray()
                pending.RemoveRange(0, 518)
                Console.WriteLine("image written")
                Return True
            End If
            If pending.Count > 6 OrElse client.Client.Poll(300000, SelectMode.SelectRead) Then Return False
            pending.Clear()
            Dim reply As Byte() = Encoding.ASCII.GetBytes("#HELLO").Concat(image).Concat(Encoding.ASCII.GetBytes(statusLines)).ToArray()
            client.GetStream().Write(reply, 0, reply.Length)
            Console.WriteLine("image read")
            Return True
        End If
        Dim command As String = Commands.FirstOrDefault(Function(c) text.StartsWith(c))
        If command Is Nothing Then
            If Commands.Concat({"#HELLO"}).Any(Function(c) c.StartsWith(text)) Then Return False
            pending.Clear()
            Return False
        End If
        pending.RemoveRange(0, command.Length)
        If command = "#INSTALL" Then startImage.CopyTo(image, 0)
        Send(command.Substring(1) & " received")
        Console.WriteLine(command)
        Return True
    End Function

    Sub Send(ByVal line As String)
        Dim bytes As Byte() = Encoding.UTF8.GetBytes(line & vbCrLf)
        client.GetStream().Write(bytes, 0, bytes.Length)
    End Sub

    ' Stands in for the radio traffic that the device reports.
    Sub ForwardTypedLines()
        Dim line As String = Console.ReadLine()
        Do While line IsNot Nothing
            Try
                Send(line)
            Catch ex As Exception
                Console.WriteLine("not connected")
            End Try
            line = Console.ReadLine()
        Loop
    End Sub
End Module
