Imports System.Text

Public Class DeviceTests
    ''' <summary>
    ''' Builds the six status lines that follow the image in a read reply, each ended by CR LF. The
    ''' last line, "1200", is the one ReadInto waits for in Label62, so its arrival shows the form
    ''' has parsed the whole reply.
    ''' </summary>
    Private Shared Function Status(ByVal login As String, ByVal weather As String) As Byte()
        Return Encoding.UTF8.GetBytes("V1.5" & vbCrLf & "srv.example" & vbCrLf & "14580" & vbCrLf & login & vbCrLf & weather & vbCrLf & "1200" & vbCrLf)
    End Function

    ' The device's answer to a read: the tag, the 512-byte image and the status lines.
    Private Shared Function HelloReply(ByVal image As Byte(), ByVal status As Byte()) As Byte()
        ' The six-byte tag comes first, so a 512-byte image makes 518 bytes before the status
        ' lines begin.
        Return Encoding.ASCII.GetBytes("#HELLO").Concat(image).Concat(status).ToArray()
    End Function

    ''' <summary>
    ''' Connects the form to a fresh FakeDevice, asks for a read with Button4 and answers it.
    ''' Returns the text of every message box that opened meanwhile, and callers expect that list to
    ''' be empty.
    ''' </summary>
    Private Shared Function ReadInto(ByVal form As WindowsApplication1.Form1, ByVal image As Byte(), ByVal status As Byte()) As List(Of String)
        Using device As New FakeDevice()
            device.AcceptFrom(form)
            Return MessagesOf(
                Sub()
                    Click(form, "Button4")
                    ' The form's read request must be the bare tag and nothing more, and it must
                    ' arrive before the reply is sent.
                    Assert.Equal("#HELLO", Encoding.ASCII.GetString(device.Received(6)))
                    device.Send(HelloReply(image, status))
                    ' Waiting on the last status line makes sure every earlier field has been
                    ' filled before the caller asserts on it.
                    Assert.True(WaitFor(Function() Ctl(form, "Label62").Text = "1200"))
                End Sub)
        End Using
    End Function

    <Fact>
    Public Sub ReadFillsTheFieldsTheStatusAndTheHexView()
        ' Each byte set below lands in one field that is checked after the read.
        Dim image(511) As Byte
        Encoding.ASCII.GetBytes("BH4XYZ").CopyTo(image, 0)
        image(16) = 192
        image(28) = &H1F
        image(46) = 1
        ' Two bytes, high byte first: 1 × 256 + 44 = 300, the value expected in TextBox41.
        image(128) = 1 : image(129) = 44
        image(132) = 2
        image(388) = 1
        ' The UTF-8 text at offset 164 must come back decoded. The StartsWith with ChrW(0) shows
        ' that the zero padding after it stays in the text.
        Encoding.UTF8.GetBytes("中文AB").CopyTo(image, 164)
        Dim form As WindowsApplication1.Form1 = NewForm()
        Assert.Empty(ReadInto(form, image, Status("5", "c180s010g015t089r012p003h50b1013")))
        Assert.Equal("BH4XYZ", Ctl(form, "TextBox1").Text)
        Assert.Equal("192", Ctl(form, "TextBox60").Text)
        ' Byte &H1F is shown in hex as "1F", while the byte at offset 16 appears in decimal as
        ' "192".
        Assert.Equal("1F", Ctl(form, "TextBox72").Text)
        Assert.Equal("300", Ctl(form, "TextBox41").Text)
        Assert.Equal(2, Ctl(form, "ComboBox2").SelectedIndex)
        Assert.True(Ctl(form, "CheckBox16").Checked)
        Assert.True(Ctl(form, "RadioButton11").Checked)
        Assert.StartsWith("中文AB" & ChrW(0), Ctl(form, "TextBox13").Text)
        Assert.Equal("V1.5", Ctl(form, "Label3").Text)
        Assert.Equal("srv.example", Ctl(form, "Label63").Text)
        ' Login line "5" gives the success caption. Weather "c180" gives the direction 180 °.
        Assert.Equal("已链接服务器，成功登录", Ctl(form, "Label79").Text)
        Assert.Equal("180 °", Ctl(form, "Label74").Text)
        ' Wind "s010" is 10 mph, about 4.47 m/s, and the expected text keeps only the 4.
        Assert.Equal("010 mph / 4 m/s", Ctl(form, "Label75").Text)
        ' 89 ℉ is (89 − 32) × 5 / 9 ≈ 31.7 ℃, which is expected as 31.
        Assert.Equal("089 ℉ / 31 ℃", Ctl(form, "Label68").Text)
        ' Rain "r012" is 12 hundredths of an inch: 0.12 × 25.4 = 3.048 mm.
        Assert.Equal("012 (0.01 inch) / 3.048 mm", Ctl(form, "Label77").Text)
        Assert.Equal("50 %", Ctl(form, "Label67").Text)
        Assert.Equal("1013 Pa", Ctl(form, "Label66").Text)
        ' The hex view holds the tag, a blank line, then the image bytes as spaced two-digit hex.
        ' The first six bytes are the ASCII letters copied to offset 0, and 00 is the first
        ' padding byte.
        Assert.StartsWith("#HELLO" & vbCrLf & vbCrLf & "42 48 34 58 59 5A 00 ", Ctl(form, "TextBox6").Text)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub ReadInEnglishShowsAFailedLoginAndNoWeather()
        Dim form As WindowsApplication1.Form1 = NewForm()
        ' CheckBox13 switches the form to English before the read, so the captions come out in
        ' that language.
        Ctl(form, "CheckBox13").Checked = True
        ' Login "3" must read as a failed login. Dots in place of weather digits give " - - " for
        ' both direction and wind.
        Assert.Empty(ReadInto(form, New Byte(511) {}, Status("3", "c...s...g...t...r...p...h..b.....")))
        Assert.Equal("Server is connected，Login Fail", Ctl(form, "Label79").Text)
        Assert.Equal(" - - ", Ctl(form, "Label74").Text)
        Assert.Equal(" - - ", Ctl(form, "Label75").Text)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub AnotherHelloReplacesTheTextFields()
        Dim form As WindowsApplication1.Form1 = NewForm()
        Using device As New FakeDevice()
            device.AcceptFrom(form)
            ' Button4 is never clicked here: the device sends both replies unasked, and the form
            ' must take in each one.
            For Each pair In {({"BH4XYZ", "c180"}), ({"BG2AB", "c090"})}
                Dim image(511) As Byte
                Encoding.ASCII.GetBytes(pair(0)).CopyTo(image, 0)
                device.Send(HelloReply(image, Status("5", pair(1))))
                ' Waiting on each reply's direction makes sure the first reply is handled before
                ' the second is sent.
                Assert.True(WaitFor(Function() Ctl(form, "Label74").Text = pair(1).Substring(1) & " °"))
            Next
        End Using
        ' The second callsign is shorter than the first, so this shows its text replaces the old
        ' one rather than overwriting only the leading characters.
        Assert.Equal("BG2AB", Ctl(form, "TextBox1").Text)
        form.Dispose()
    End Sub

    ' Fills a connected form; connecting clears every field.
    Private Shared Sub Fill(ByVal form As WindowsApplication1.Form1)
        ' Each value lands at a fixed image offset that the write test checks, for example
        ' TextBox41's 1000 at offset 128 and TextBox10's "/" at 144.
        Dim texts As New Dictionary(Of String, String) From {
            {"TextBox60", "192"}, {"TextBox61", "168"}, {"TextBox62", "1"}, {"TextBox63", "120"},
            {"TextBox1", "BH4XYZ"}, {"TextBox41", "1000"}, {"TextBox13", "中A"}, {"TextBox4", "7"},
            {"TextBox10", "/"}, {"TextBox11", "/"}, {"TextBox12", "/"}, {"TextBox46", "/"},
            {"TextBox47", "/"}, {"TextBox48", "/"}, {"TextBox14", "/"}, {"TextBox50", "/"}, {"TextBox51", "/"}}
        For Each pair In texts
            Ctl(form, pair.Key).Text = pair.Value
        Next
        ' Index 0 selects the first entry in every combo box, so none is left without a selection.
        For Each combo In {"ComboBox1", "ComboBox2", "ComboBox3", "ComboBox4", "ComboBox5", "ComboBox6"}
            Ctl(form, combo).SelectedIndex = 0
        Next
        Ctl(form, "CheckBox16").Checked = True
        Ctl(form, "RadioButton11").Checked = True
    End Sub

    <Fact>
    Public Sub WriteSendsTheImageBuiltFromTheFormAndCloses()
        Dim form As WindowsApplication1.Form1 = NewForm()
        Using device As New FakeDevice()
            device.AcceptFrom(form)
            Fill(form)
            Dim packet As Byte() = Nothing
            ' The click and the read run inside MessagesOf, so the box the write opens is closed
            ' and its text recorded. Received(518) waits for the full tag plus image.
            Dim messages As List(Of String) = MessagesOf(Sub()
                                                             Click(form, "Button6")
                                                             packet = device.Received(518)
                                                         End Sub)
            Assert.Equal({"TNC将自动重新启动，如需重新设置，请再次链接"}, messages)
            Assert.Equal(518, packet.Length)
            ' The image follows the tag directly, so the callsign from TextBox1 starts at byte 6
            ' of the packet.
            Assert.Equal("#HELLOBH4XYZ", Encoding.ASCII.GetString(packet, 0, 12))
            Dim image As Byte() = packet.Skip(6).ToArray()
            ' The four IP parts from TextBox60 to TextBox63 land at offsets 16 to 19.
            Assert.Equal(New Byte() {192, 168, 1, 120}, image.Skip(16).Take(4))
            Assert.Equal(1, image(46))
            ' 1000 is stored high byte first: 3 × 256 + 232 = 1000.
            Assert.Equal(New Byte() {3, 232}, image.Skip(128).Take(2))
            ' TextBox13's text is written as UTF-8: three bytes for the Chinese character, then
            ' &H41 for "A", then a zero terminator.
            Assert.Equal(New Byte() {&HE4, &HB8, &HAD, &H41, 0}, image.Skip(164).Take(5))
            Assert.Equal(1, image(388))
            Assert.Equal(7, image(403))
            ' TextBox10 goes to offset 144, which is 0x90, the address the missing-field message
            ' names.
            Assert.Equal(AscW("/"), image(144))
            ' TextBox5 shows the sent packet in the same hex layout as the read view.
            Assert.StartsWith("#HELLO" & vbCrLf & vbCrLf & "42 48 34 58 59 5A 00 ", Ctl(form, "TextBox5").Text)
            Assert.Equal("连接", Ctl(form, "Button5").Text)
            ' A zero-byte read means the form closed the connection after writing. The caption
            ' going back to the connect text shows the same thing.
            Assert.True(device.ClosedByForm())
        End Using
        form.Dispose()
    End Sub

    <Fact>
    Public Sub WriteWithAMissingFieldSaysWhichAndSendsNothing()
        Dim form As WindowsApplication1.Form1 = NewForm()
        Using device As New FakeDevice()
            device.AcceptFrom(form)
            Fill(form)
            ' An empty IP part gets its own message, not the generic one with an address.
            Ctl(form, "TextBox60").Text = ""
            Assert.Equal({"必须完整填写 IP 地址"}, MessagesOf(Sub() Click(form, "Button6")))
            Ctl(form, "TextBox60").Text = "192"
            Ctl(form, "TextBox10").Text = ""
            ' Address 0x90 is offset 144, where TextBox10 is written in the image.
            Assert.Equal({"参数填写有错误，修改后重新写入" & vbCrLf & "地址： 0x90"}, MessagesOf(Sub() Click(form, "Button6")))
            ' The pause lets any stray send reach the device before Available is read, so a zero
            ' means neither click sent anything.
            Pump(300)
            Assert.Equal(0, device.Peer.Available)
        End Using
        form.Dispose()
    End Sub

    <Fact>
    Public Sub CommandButtonsSendTheirCommands()
        Dim form As WindowsApplication1.Form1 = NewForm()
        Using device As New FakeDevice()
            device.AcceptFrom(form)
            ' Each tag is read back with exactly its length, so extra or wrong bytes from one
            ' button break this or a later comparison.
            For Each pair In {({"Button7", "#INSTALL"}), ({"Button1", "#RESET"}), ({"Button2", "#GATE_RF_TEST"}),
                              ({"Button8", "#GATE_IS_TEST"}), ({"Button3", "#WX_RF_TEST"}), ({"Button9", "#WX_IS_TEST"})}
                Click(form, pair(0))
                Assert.Equal(pair(1), Encoding.ASCII.GetString(device.Received(pair(1).Length)))
            Next
        End Using
        form.Dispose()
    End Sub

    <Fact>
    Public Sub DeviceButtonsWarnWhenNotConnected()
        Dim form As WindowsApplication1.Form1 = NewForm()
        ' AcceptFrom is never called, so the socket is closed, and each device button must show
        ' the single not-connected message.
        For Each name In {"Button4", "Button7", "Button1", "Button2", "Button8", "Button3", "Button9"}
            Assert.Equal({"网络未链接"}, MessagesOf(Sub() Click(form, name)))
        Next
        form.Dispose()
    End Sub

    <Fact>
    Public Sub MonitorLogsDeviceTextByTheTimestampRules()
        Dim form As WindowsApplication1.Form1 = NewForm()
        Dim log As RichTextBox = Ctl(form, "RichTextBox1")
        Using device As New FakeDevice()
            device.AcceptFrom(form)
            device.Send(Encoding.ASCII.GetBytes("RESET received" & vbCrLf))
            Assert.True(WaitFor(Function() log.Text.Contains("RESET received")))
            ' Plain device text is logged with the date first. CStr(Today) uses the current
            ' culture, so the form's prefix must match that format.
            Assert.StartsWith(CStr(Today), log.Text)
            Assert.Contains("  RESET received", log.Text)

            ' With CheckBox12 on, lines starting "#" are dropped. Other lines follow a bare line
            ' feed with no timestamp, as the vbLf assertion below shows.
            Ctl(form, "CheckBox12").Checked = True
            device.Send(Encoding.ASCII.GetBytes("# hidden status line 0001" & vbCrLf))
            ' The pause keeps the hidden line and the next one in separate arrivals.
            Pump(300)
            device.Send(Encoding.ASCII.GetBytes("BH4XYZ>APRS:long radio line" & vbCrLf))
            Assert.True(WaitFor(Function() log.Text.Contains("long radio line")))
            Assert.DoesNotContain("hidden", log.Text)
            Assert.Contains(vbLf & "BH4XYZ>APRS", log.Text)

            ' With CheckBox12 off again, "#" lines are logged with the usual two-space prefix.
            Ctl(form, "CheckBox12").Checked = False
            device.Send(Encoding.ASCII.GetBytes("# shown status line 0002" & vbCrLf))
            Assert.True(WaitFor(Function() log.Text.Contains("shown status")))
            Assert.Contains("  # shown status line 0002", log.Text)
        End Using
        ' Button10 empties the log, and the check runs after the device is gone.
        Click(form, "Button10")
        Assert.Equal("", log.Text)
        form.Dispose()
    End Sub
End Class
