' Builds part of a Windows Forms settings screen for a remote unit reached over TCP: the user
' types a host, a Winsock control connects to it on port 60000, and two buttons send fixed text
' commands once that link is up. Other handlers keep length counters beside text boxes, open web
' pages built from text box values, and switch every caption between English and Chinese. The code
' routine turns a string into UTF-8 bytes in the shared hexout buffer and leaves the byte count in
' idx for later callers. The command buttons only report a missing link until Connect has
' succeeded.
#Region "Imports"

Imports System
Imports System.IO.Ports
Imports System.Threading
Imports System.Threading.Thread
Imports System.Net.Sockets


#End Region

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses below bind to these controls' events.
    ''' </summary>
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents AxWinsock1 As AxMSWinsockLib.AxWinsock
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label

#Region "Winsock1 GUI - AxMSWinsockLib.AxWinsock"

    ''' <summary>
    ''' The button caption, not the socket state, picks the branch, so one button serves as both
    ''' connect and disconnect.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        Try
            If Button5.Text = "连接" Then
                ' If the socket is already connected while the caption still offers to connect,
                ' the click does nothing and the caption is left as it is.
                If AxWinsock1.CtlState = MSWinsockLib.StateConstants.sckConnected Then Exit Sub
                AxWinsock1.RemoteHost = Me.TextBox31.Text
                AxWinsock1.RemotePort = 60000
                AxWinsock1.Connect()
                ' The caption flips as soon as Connect is issued, so the next click takes the
                ' close branch.
                Button5.Text = "断开"
                Call CLEAN()
            Else
                AxWinsock1.Close()
                Button5.Text = "连接"
                Call CLEAN()
            End If
        Catch ex As Exception
            ' Any exception closes the socket and restores the connect caption, so the next click
            ' starts a fresh attempt; CLEAN is not called on this path.
            MsgBox("连接超时！重开TNC，重新连接！")
            AxWinsock1.Close()
            Button5.Text = "连接"
        End Try

    End Sub

#End Region

#Region "LABELS"

    Private Sub TextBox39_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox39.TextChanged
        ' Len counts UTF-16 characters, so a Chinese character adds 1 here even though code emits
        ' three bytes for it.
        Label80.Text = Len(TextBox39.Text)
    End Sub

#End Region

#Region "aprs-1"

    Private Sub LinkLabel6_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        ' Shell hands the address to explorer, which opens it with the system's default handler.
        Shell("explorer http://APRS.HELLOCQ.NET")
    End Sub

    Private Sub LinkLabel7_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        Shell("explorer http://aprs.is")
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim URL1 As String
        ws = CreateObject("wscript.shell")
        ' Each box is percent-encoded on its own, so a space or '&' cannot break the query; the
        ' two values are joined with '-'. With "X" and "7" the call parameter becomes a%2FX-7.
        URL1 = "http://aprs.fi/#!call=a%2F" & Uri.EscapeDataString(TextBox1.Text) & "-" & Uri.EscapeDataString(TextBox40.Text) & "&timerange=3600&tail=3600"
        ws.run("iexplore.exe " & URL1)
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Dim URL1 As String
        ws = CreateObject("wscript.shell")
        ' Same joined name as the map link above, placed in a query parameter for a different
        ' page.
        URL1 = "http://aprs.fi/?c=raw&call=" & Uri.EscapeDataString(TextBox1.Text) & "-" & Uri.EscapeDataString(TextBox40.Text)
        ws.run("iexplore.exe " & URL1)
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Dim URL1 As String
        ws = CreateObject("wscript.shell")
        ' Same map link as above, but the part after '-' comes from TextBox45 instead of
        ' TextBox40.
        URL1 = "http://aprs.fi/#!call=a%2F" & Uri.EscapeDataString(TextBox1.Text) & "-" & Uri.EscapeDataString(TextBox45.Text) & "&timerange=3600&tail=3600"
        ws.run("iexplore.exe " & URL1)
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        Dim URL1 As String
        ws = CreateObject("wscript.shell")
        URL1 = "http://aprs.fi/?c=raw&call=" & Uri.EscapeDataString(TextBox1.Text) & "-" & Uri.EscapeDataString(TextBox45.Text)
        ws.run("iexplore.exe " & URL1)
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        Dim URL1 As String
        ws = CreateObject("wscript.shell")
        ' Here the escaped name is part of the path rather than the query.
        URL1 = "http://aprs.fi/weather/" & Uri.EscapeDataString(TextBox1.Text) & "-" & Uri.EscapeDataString(TextBox45.Text)
        ws.run("iexplore.exe " & URL1)
    End Sub

#End Region

#Region "ENGLISH"
    ''' <summary>
    ''' Each counter label mirrors the character count of its box and updates on every edit.
    ''' </summary>
    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.TextChanged
        Label85.Text = Len(TextBox13.Text)
    End Sub

    Private Sub TextBox44_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox44.TextChanged
        Label86.Text = Len(TextBox44.Text)
    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged
        Label83.Text = Len(TextBox8.Text)
    End Sub

    Private Sub CheckBox13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox13.CheckedChanged
        ' Checked gives English captions and unchecked gives Chinese; both branches set the same
        ' controls, so toggling back and forth always lands on a consistent set.
        If CheckBox13.Checked = True Then

            ' 按钮 
            Button4.Text = "Read"
            Button6.Text = "Write"

            ' 标签 
            TabPage7.Text = "Status "
            TabPage1.Text = "Network"
            TabPage2.Text = "Beacon"
            TabPage3.Text = "Radio"
            TabPage5.Text = "GPS"
            TabPage4.Text = "Monitor"
            TabPage6.Text = "Debug"
            TabPage8.Text = "AboutUS"


            GroupBox1.Text = "Mainboard"
            Label25.Text = "Firmware"
            Label57.Text = "Voltage"


            GroupBox19.Text = "Login Status"
            Label54.Text = "Server"
            Label55.Text = "Port"
            Label61.Text = "Status"

            GroupBox18.Text = "External Weather Status"
            Label58.Text = "Wind dir"
            Label60.Text = "Temp"
            Label59.Text = "Humidity"
            Label69.Text = "Wind Speed(1min)"
            Label71.Text = "Rain 1hour"
            Label73.Text = "Pressure"
            Label70.Text = "Wind Speed(5min)"
            Label72.Text = "Rain 24hour"

            GroupBox2.Text = "Warning: Please keep clear of the network, and the IP address is correct."
            Button7.Text = "Factory"
            Button1.Text = "Reset"

            Label29.Text = "IP"
            Label30.Text = "Mask"
            Label31.Text = "Gateway"
            Label32.Text = "MAC"

        Else

            ' 按钮 
            Button4.Text = "读 取"
            Button6.Text = "写 入"

            ' 标签 
            TabPage1.Text = "网 络"
            TabPage7.Text = "状 态"
            TabPage2.Text = "信 标"
            TabPage3.Text = "电 台"
            TabPage5.Text = " G P S "
            TabPage4.Text = "数据监控"
            TabPage6.Text = "内部调试"
            TabPage8.Text = "固件历史"


            GroupBox1.Text = "主板"
            Label25.Text = "固件版本"
            Label57.Text = "主板电压"



            GroupBox19.Text = "网络状态"
            Label54.Text = "当前服务器"
            Label55.Text = "当前端口"
            Label61.Text = "服务器状态"

            GroupBox18.Text = "外置气象接口板数据"
            Label58.Text = "风向"
            Label60.Text = "温度"
            Label59.Text = "湿度"
            Label69.Text = "风速（前1分钟）"
            Label71.Text = "雨量（前1小时）"
            Label73.Text = "气压"
            Label70.Text = "风速（前5分钟）最高"
            Label72.Text = "雨量（前24小时）"

            GroupBox2.Text = "特殊操作  请保证网络通畅，IP地址正确"
            Button7.Text = "出厂设置"
            Button1.Text = "复位"

            Label29.Text = "IP"
            Label30.Text = "掩码"
            Label31.Text = "网关"
            Label32.Text = "MAC"

        End If
    End Sub

#End Region


    ''' <summary>
    ''' Sends the factory-settings command text over the open socket.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Try
            CLEAN()
            ' The command is only sent while connected (state 7), but CLEAN runs first either way.
            If AxWinsock1.CtlState = MSWinsockLib.StateConstants.sckConnected Then

                AxWinsock1.SendData("#INSTALL")

            Else
                MsgBox("网络未链接")
            End If

        Catch ex As Exception

            MsgBox("网络未链接")
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern as Button7 but sends the reset command; an exception thrown by SendData itself
    ''' also ends in the not-connected message.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            CLEAN()
            If AxWinsock1.CtlState = MSWinsockLib.StateConstants.sckConnected Then

                AxWinsock1.SendData("#RESET")
            Else
                MsgBox("网络未链接")
            End If

        Catch ex As Exception

            MsgBox("网络未链接")
        End Try

    End Sub

#Region "Chinese to HEX" '把汉字恶搞成16进制数据

    ''' <summary>
    ''' Output buffer of the UTF-8 encoder; other code reads its first idx bytes after code returns.
    ''' </summary>
    Dim hexout() As Byte
    ''' <summary>
    ''' Count of valid bytes in hexout, which is also the next write position.
    ''' </summary>
    Dim idx As Integer

    ''' <summary>
    ''' Encodes input one UTF-16 unit at a time into one, two or three UTF-8 bytes, clearing three
    ''' text boxes first.
    ''' </summary>
    Sub code(ByVal input As String)
        Dim a, b, c As Integer

        Dim check As Integer
        Dim ii As Integer

        ' ReDim makes a new zero-filled array with indexes 0 to 100, so the output holds at most
        ' 101 bytes; 33 three-byte characters fill 99, and a 34th raises IndexOutOfRangeException.
        ReDim hexout(100) ' Clear buffer
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox5.Text = ""

        ' Resetting idx makes each call overwrite the buffer instead of appending to the previous
        ' result.
        idx = 0

        For ii = 1 To Len(input)

            Dim strtemp As String = Mid(input, ii, 1)
            ' AscW gives the code of the single character taken by Mid.
            check = AscW(strtemp)

            ' Above 2047, three bytes are written: top 4 bits plus 224, middle 6 bits plus 128,
            ' low 6 bits plus 128. For "中" (20013): 20013/64 floors to 312, so c = 45+128 = 173; b
            ' = 312-4*64+128 = 184; a = 4+224 = 228, giving E4 B8 AD.
            If check > 2047 Then 'Chinese

                c = check - Int(check / 64) * 64 + 128 '1D

                b = Int(check / 64) - Int(Int(check / 64) / 64) * 64 + 128 '1B

                a = Int(Int(check / 64) / 64) + 224 '1E

                hexout(idx) = a : idx = idx + 1
                hexout(idx) = b : idx = idx + 1
                hexout(idx) = c : idx = idx + 1

            ElseIf check < 0 Then

                ' A negative code is moved into 0 to 65535 by adding 65536 and then encoded with
                ' the same three-byte split as above.
                check = check + 65536

                c = check - Int(check / 64) * 64 + 128 '1D

                b = Int(check / 64) - Int(Int(check / 64) / 64) * 64 + 128 '1B

                a = Int(Int(check / 64) / 64) + 224 '1E

                hexout(idx) = a : idx = idx + 1
                hexout(idx) = b : idx = idx + 1
                hexout(idx) = c : idx = idx + 1

            ElseIf check > 127 Then

                ' Code points 128-2047 take two bytes: the top 5 bits plus 0xC0, then the low 6
                ' bits plus 0x80. For "é" (233): C3 A9.
                hexout(idx) = Int(check / 64) + 192 : idx = idx + 1
                hexout(idx) = check - Int(check / 64) * 64 + 128 : idx = idx + 1

            Else

                ' Code points up to 127 fit in one byte and are stored unchanged.
                hexout(idx) = AscW(strtemp)
                idx = idx + 1

            End If

        Next

    End Sub

#End Region
End Class
