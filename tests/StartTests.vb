Imports System.Reflection

Public Class StartTests
    <Fact>
    Public Sub MyApplicationMakesForm1TheMainFormWithItsEightTabs()
        Dim program As Assembly = GetType(WindowsApplication1.Form1).Assembly
        ' MyApplication is not public, so Activator creates it with nonPublic set to True.
        Dim app As Object = Activator.CreateInstance(program.GetType("WindowsApplication1.My.MyApplication"), True)
        ' OnCreateMainForm is the framework hook that sets MainForm. Calling it directly gives the
        ' form without running the application.
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim form As Form = app.GetType().GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(app)
        Assert.IsType(Of WindowsApplication1.Form1)(form)
        form.Show()
        Try
            Assert.Equal(8, DirectCast(Ctl(form, "TabControl1"), TabControl).TabPages.Count)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Button5ConnectsToTheAddressBoxAndDisconnects()
        Dim form As WindowsApplication1.Form1 = NewForm()
        Using device As New FakeDevice()
            device.AcceptFrom(form)
            ' Once connected, Button5 shows the disconnect caption. A second click closes the
            ' socket, which the device sees as a zero-byte read.
            Assert.Equal("断开", Ctl(form, "Button5").Text)
            Click(form, "Button5")
            Assert.Equal("连接", Ctl(form, "Button5").Text)
            Assert.True(device.ClosedByForm())
        End Using
        form.Dispose()
    End Sub
End Class
