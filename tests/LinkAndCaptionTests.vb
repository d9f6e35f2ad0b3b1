Imports System.IO
Imports System.Reflection

Public Class LinkAndCaptionTests
    ' Clicks the link with the browser stand-in on PATH and returns the URL that it got.
    Private Shared Function UrlOpenedBy(ByVal form As Form, ByVal name As String) As String
        ' The helper browser program's build folder, found four levels above the test output
        ' folder.
        Dim browser As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs", "Browser", "bin", "Debug", "net48"))
        Dim log As String = Path.GetTempFileName()
        ' Putting that folder first on PATH makes the form's browser launch run the helper, which
        ' writes the URL it receives to the file named by BROWSER_LOG.
        Environment.SetEnvironmentVariable("PATH", browser & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        Environment.SetEnvironmentVariable("BROWSER_LOG", log)
        Dim link As LinkLabel = Ctl(form, name)
        ' LinkLabel has no public click, so its protected OnLinkClicked is called through
        ' reflection with the first link. This raises LinkClicked as a mouse click would.
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
        ' The helper runs in another process, so the log file is polled until it has content.
        Assert.True(WaitFor(Function() File.ReadAllText(log) <> ""), "the browser stand-in got nothing")
        Return File.ReadAllText(log).Trim()
    End Function

    <Fact>
    Public Sub StationPageOpensTheCallsignsTrackInTheBrowser()
        Dim form As WindowsApplication1.Form1 = NewForm()
        Ctl(form, "TextBox1").Text = "BH4 X"
        Ctl(form, "TextBox40").Text = "9"
        ' The callsign and SSID are joined with a dash and escaped: the space becomes %20, and the
        ' slash before the callsign becomes %2F.
        Assert.Equal("http://aprs.fi/#!call=a%2FBH4%20X-9&timerange=3600&tail=3600", UrlOpenedBy(form, "LinkLabel1"))
        form.Dispose()
    End Sub

    <Fact>
    Public Sub WebLinkOpensItsAddressInTheBrowser()
        Dim form As WindowsApplication1.Form1 = NewForm()
        Assert.Equal("http://APRS.HELLOCQ.NET", UrlOpenedBy(form, "LinkLabel6"))
        form.Dispose()
    End Sub

    <Fact>
    Public Sub EnglishSwitchesCaptionsAndBack()
        Dim form As WindowsApplication1.Form1 = NewForm()
        Ctl(form, "CheckBox13").Checked = True
        Assert.Equal({"Read", "Network", "Factory"}, {Ctl(form, "Button4").Text, Ctl(form, "TabPage1").Text, Ctl(form, "Button7").Text})
        Ctl(form, "CheckBox13").Checked = False
        Assert.Equal({"读 取", "网 络", "出厂设置"}, {Ctl(form, "Button4").Text, Ctl(form, "TabPage1").Text, Ctl(form, "Button7").Text})
        form.Dispose()
    End Sub

    <Fact>
    Public Sub TypingACommentShowsItsLength()
        Dim form As WindowsApplication1.Form1 = NewForm()
        Ctl(form, "TextBox39").Text = "APRS 测试"
        ' The count is in characters: "APRS 测试" is 7 characters, though it takes 11 bytes in
        ' UTF-8.
        Assert.Equal("7", Ctl(form, "Label80").Text)
        form.Dispose()
    End Sub
End Class
