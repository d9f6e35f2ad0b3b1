Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives Form1 as a user does: controls found by name, clicks through PerformClick, the message
' loop pumped while waiting.
Public Module Harness
    Public Function NewForm() As WindowsApplication1.Form1
        Dim form As New WindowsApplication1.Form1()
        form.Show()
        Ctl(form, "TextBox31").Text = "127.0.0.1"
        Return form
    End Function

    Public Function Ctl(ByVal form As Form, ByVal name As String) As Object
        Return form.Controls.Find(name, True)(0)
    End Function

    ' Brings the control's tab to the front, as a user must before clicking it.
    Public Sub Click(ByVal form As Form, ByVal name As String)
        Dim button As Control = Ctl(form, name)
        Dim page As Control = button.Parent
        Do Until page Is Nothing OrElse TypeOf page Is TabPage
            page = page.Parent
        Loop
        If page IsNot Nothing Then DirectCast(Ctl(form, "TabControl1"), TabControl).SelectedTab = page
        DirectCast(button, Button).PerformClick()
    End Sub

    Public Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        Dim deadline As Date = Now.AddSeconds(15)
        Do Until condition()
            If Now > deadline Then Return False
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        Return True
    End Function

    Public Sub Pump(ByVal milliseconds As Integer)
        Dim deadline As Date = Now.AddMilliseconds(milliseconds)
        WaitFor(Function() Now > deadline)
    End Sub

    ' Runs the action and closes each message box that it opens; returns their texts.
    Public Function MessagesOf(ByVal action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim closer As New System.Windows.Forms.Timer() With {.Interval = 50}
        AddHandler closer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If box.GetType().Name = "MessageBoxForm" Then
                        texts.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                        box.Close()
                    End If
                Next
            End Sub
        closer.Start()
        Try
            action()
        Finally
            closer.Stop()
            closer.Dispose()
        End Try
        Return texts
    End Function
End Module

' Stands in for the device: a listener on 127.0.0.1:60000 that Form1 connects to through Button5.
Public Class FakeDevice
    Implements IDisposable

    Private ReadOnly listener As New TcpListener(IPAddress.Loopback, 60000)
    Public Peer As TcpClient

    Public Sub New()
        listener.Server.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReuseAddress, True)
        listener.Start()
    End Sub

    Public Sub AcceptFrom(ByVal form As WindowsApplication1.Form1)
        Click(form, "Button5")
        Assert.True(WaitFor(Function() listener.Pending()), "no connection came")
        Peer = listener.AcceptTcpClient()
        Peer.ReceiveTimeout = 5000
        Assert.True(WaitFor(Function() CInt(Ctl(form, "AxWinsock1").CtlState) = 7))
    End Sub

    ' The bytes that arrive until there are at least as many as expected, or time runs out.
    Public Function Received(ByVal expected As Integer) As Byte()
        Dim bytes As New List(Of Byte)
        Dim buffer(4095) As Byte
        WaitFor(Function()
                    Do While Peer.Available > 0
                        bytes.AddRange(buffer.Take(Peer.GetStream().Read(buffer, 0, buffer.Length)))
                    Loop
                    Return bytes.Count >= expected
                End Function)
        Return bytes.ToArray()
    End Function

    Public Function ClosedByForm() As Boolean
        Dim buffer(0) As Byte
        Return Peer.GetStream().Read(buffer, 0, 1) = 0
    End Function

    Public Sub Send(ByVal data As Byte())
        Peer.GetStream().Write(data, 0, data.Length)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Peer IsNot Nothing Then Peer.Close()
        listener.Stop()
    End Sub
End Class
