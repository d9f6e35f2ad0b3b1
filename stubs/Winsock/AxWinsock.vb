' Stand-in for the Winsock ActiveX control, which can't be had here: a Control with the
' members that Form1 calls, doing real TCP through System.Net.Sockets.
Imports System.ComponentModel
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading
Imports System.Windows.Forms

Namespace MSWinsockLib
    Public Enum StateConstants
        sckClosed = 0
        sckConnecting = 6
        sckConnected = 7
        sckClosing = 8
        sckError = 9
    End Enum
End Namespace

Namespace AxMSWinsockLib
    Public Class DMSWinsockControlEvents_DataArrivalEvent
        Public bytesTotal As Integer

        Public Sub New(ByVal bytesTotal As Integer)
            Me.bytesTotal = bytesTotal
        End Sub
    End Class

    Public Class AxWinsock
        Inherits Control
        Implements ISupportInitialize

        Private client As TcpClient
        Private state As MSWinsockLib.StateConstants = MSWinsockLib.StateConstants.sckClosed
        Private ReadOnly received As New List(Of Byte)

        Public Event DataArrival(ByVal sender As Object, ByVal e As DMSWinsockControlEvents_DataArrivalEvent)

        ' The control keeps no saved properties; Nothing is accepted.
        Public Property OcxState As AxHost.State
        Public Property RemoteHost As String
        Public Property RemotePort As Integer

        Public ReadOnly Property CtlState As MSWinsockLib.StateConstants
            Get
                Return state
            End Get
        End Property

        Public ReadOnly Property BytesReceived As Integer
            Get
                SyncLock received
                    Return received.Count
                End SyncLock
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ' Returns at once; the connection opens in the background, as Winsock's does.
        Public Sub Connect()
            If Not IsHandleCreated Then CreateHandle()
            Dim socket As New TcpClient()
            client = socket
            state = MSWinsockLib.StateConstants.sckConnecting
            Dim worker As New Thread(Sub() Receive(socket, RemoteHost, RemotePort))
            worker.IsBackground = True
            worker.Start()
        End Sub

        Public Sub Close()
            Dim socket As TcpClient = client
            client = Nothing
            state = MSWinsockLib.StateConstants.sckClosed
            If socket IsNot Nothing Then socket.Close()
            SyncLock received
                received.Clear()
            End SyncLock
        End Sub

        ' A String goes as its bytes, a Byte array as it is.
        Public Sub SendData(ByVal data As Object)
            Dim bytes As Byte() = TryCast(data, Byte())
            If bytes Is Nothing Then bytes = Encoding.Default.GetBytes(CStr(data))
            client.GetStream().Write(bytes, 0, bytes.Length)
        End Sub

        ' Hands over what has arrived: as a Byte array where one is given, else as a String.
        Public Sub GetData(ByRef data As Object)
            Dim bytes As Byte()
            SyncLock received
                bytes = received.ToArray()
                received.Clear()
            End SyncLock
            If TypeOf data Is Byte() Then data = bytes Else data = Encoding.Default.GetString(bytes)
        End Sub

        Private Sub Receive(ByVal socket As TcpClient, ByVal host As String, ByVal port As Integer)
            Try
                socket.Connect(host, port)
                If client IsNot socket Then Return
                state = MSWinsockLib.StateConstants.sckConnected
                Dim buffer(65535) As Byte
                Dim count As Integer = socket.GetStream().Read(buffer, 0, buffer.Length)
                Do While count > 0
                    SyncLock received
                        received.AddRange(buffer.Take(count))
                    End SyncLock
                    BeginInvoke(New Action(AddressOf RaiseDataArrival))
                    count = socket.GetStream().Read(buffer, 0, buffer.Length)
                Loop
                If client Is socket Then state = MSWinsockLib.StateConstants.sckClosing
            Catch ex As Exception
                If client Is socket Then state = MSWinsockLib.StateConstants.sckError
            End Try
        End Sub

        ' Raised on the form's thread, once for what has gathered since the last GetData.
        Private Sub RaiseDataArrival()
            Dim count As Integer = BytesReceived
            If count > 0 Then RaiseEvent DataArrival(Me, New DMSWinsockControlEvents_DataArrivalEvent(count))
        End Sub
    End Class
End Namespace
