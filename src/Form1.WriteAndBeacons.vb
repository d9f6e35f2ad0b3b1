' Builds a 512-byte configuration image from the form's controls, frames it and sends it over the
' connected Winsock control. It also sends fixed test commands and handles a few small UI actions.
' Button6_Click is the main path: it clears the form-level EEPROM array, writes each field at a
' fixed offset, copies the image behind a six-character header into TX_BUF, shows a hex dump in
' TextBox5, then sends and closes the connection. The offsets are the layout the receiving side
' reads, so moving a write changes what the device gets. The test buttons send only when
' AxWinsock1 reports a connected state.
Imports Microsoft.Win32.RegistryKey
Imports System.Net.IPAddress
Imports System.Drawing.Imaging

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        ' The local idx shadows the form's field of the same name. Me.idx is used explicitly only
        ' around the call to code, and the catch handler reports the local idx as the offset that
        ' failed.
        Dim idx As Integer, i As Integer, a As String, ll As Integer, t As Integer

        Try

            ' Only the first four IP boxes are required. The other numeric boxes go straight to
            ' Val, which yields 0 for empty text.
            If TextBox60.Text = "" Or TextBox61.Text = "" Or TextBox62.Text = "" Or TextBox63.Text = "" Then

                MsgBox("必须完整填写 IP 地址")

                Exit Sub

            End If

            ' This gives 512 bytes, offsets 0 to 511. After the clearing loop, any offset that no
            ' field writes is sent as 0.
            ReDim EEPROM(511)

            idx = 0

            For i = 0 To 511

                EEPROM(i) = 0

            Next

            ' Text fields are copied one character per byte through Asc, using the system code
            ' page, starting at a fixed offset. Nothing caps the length, so text longer than its
            ' slot runs into the next offsets, and any later write in this method overwrites those
            ' bytes.
            a = TextBox1.Text

            idx = 0

            ll = Len(a)

            If ll > 0 Then

                For i = 1 To ll

                    EEPROM(idx) = Asc(Mid(a, i, 1))

                    idx = idx + 1

                Next

            End If

            ' Offset 7 holds a single numeric value, and TextBox3's text starts at 9.
            idx = 7

            EEPROM(idx) = Val(TextBox2.Text)

            ll = Len(TextBox3.Text)

            If ll > 0 Then

                idx = 9

                For i = 1 To ll

                    EEPROM(idx) = Asc(Mid(TextBox3.Text, i, 1))

                    idx = idx + 1

                Next

            End If

            ' Offsets 16 to 46 form one contiguous run. TextBox60-63 fill 16-19, eight more
            ' decimal bytes fill 20-27 and six hexadecimal bytes fill 28-33. TextBox35-38 fill
            ' 34-37, TextBox52-59 fill 38-45 and CheckBox16 sets 46.
            idx = 16

            EEPROM(idx) = Val(TextBox60.Text)

            idx = idx + 1

            EEPROM(idx) = Val(TextBox61.Text)

            idx = idx + 1

            EEPROM(idx) = Val(TextBox62.Text)

            idx = idx + 1

            EEPROM(idx) = Val(TextBox63.Text)

            idx = idx + 1

            EEPROM(idx) = Val(TextBox64.Text)

            idx = idx + 1

            EEPROM(idx) = Val(TextBox65.Text)

            idx = idx + 1

            EEPROM(idx) = Val(TextBox66.Text)

            idx = idx + 1

            EEPROM(idx) = Val(TextBox67.Text)

            idx = idx + 1

            EEPROM(idx) = Val(TextBox68.Text)

            idx = idx + 1

            EEPROM(idx) = Val(TextBox69.Text)

            idx = idx + 1

            EEPROM(idx) = Val(TextBox70.Text)

            idx = idx + 1

            EEPROM(idx) = Val(TextBox71.Text)

            idx = idx + 1

            ' Prefixing &H makes Val parse the text as hexadecimal, so "1F" is stored as 31.
            EEPROM(idx) = Val("&H" + TextBox72.Text)

            idx = idx + 1

            EEPROM(idx) = Val("&H" + TextBox73.Text)

            idx = idx + 1

            EEPROM(idx) = Val("&H" + TextBox74.Text)

            idx = idx + 1

            EEPROM(idx) = Val("&H" + TextBox75.Text)

            idx = idx + 1

            EEPROM(idx) = Val("&H" + TextBox76.Text)

            idx = idx + 1

            EEPROM(idx) = Val("&H" + TextBox77.Text)

            idx = idx + 1

            EEPROM(idx) = Val(TextBox35.Text)

            idx = idx + 1

            EEPROM(idx) = Val(TextBox36.Text)

            idx = idx + 1

            EEPROM(idx) = Val(TextBox37.Text)

            idx = idx + 1

            EEPROM(idx) = Val(TextBox38.Text)

            idx = idx + 1

            EEPROM(idx) = Val(TextBox52.Text)

            idx = idx + 1

            EEPROM(idx) = Val(TextBox53.Text)

            idx = idx + 1

            EEPROM(idx) = Val(TextBox54.Text)

            idx = idx + 1

            EEPROM(idx) = Val(TextBox55.Text)

            idx = idx + 1

            EEPROM(idx) = Val(TextBox56.Text)

            idx = idx + 1

            EEPROM(idx) = Val(TextBox57.Text)

            idx = idx + 1

            EEPROM(idx) = Val(TextBox58.Text)

            idx = idx + 1

            EEPROM(idx) = Val(TextBox59.Text)

            idx = idx + 1

            If CheckBox16.Checked = True Then

                EEPROM(idx) = 1

            Else

                EEPROM(idx) = 0

            End If

            '   ³£»ùÖ¸Áî¿ª¹Ø

            idx = 47

            ' Two radio buttons share one byte, and each checked state writes its own value. If
            ' neither is checked, the byte keeps the 0 from clearing.
            If RadioButton6.Checked = True Then

                EEPROM(idx) = 0

            End If

            If RadioButton7.Checked = True Then

                EEPROM(idx) = 1

            End If

            'ÒôÆµ·Ö²¥ÆµÂÊ¿ª¹Ø

            idx = 48

            If CheckBox15.Checked = True Then

                EEPROM(idx) = 1

            Else

                EEPROM(idx) = 0

            End If

            'GPS¶ÁÈ¡¾­Î³¶È¿ª¹Ø

            idx = 49

            If CheckBox14.Checked = True Then

                EEPROM(idx) = 1

            Else

                EEPROM(idx) = 0

            End If

            a = TextBox39.Text

            idx = 64

            ll = Len(a)

            If ll > 0 Then

                For i = 1 To ll

                    EEPROM(idx) = Asc(Mid(a, i, 1))

                    idx = idx + 1

                Next

            End If

            ' ÖØ·¢ÑÓ³Ù

            idx = 128

            ' 16-bit values are stored high byte first. For 1000, Int(1000 / 256) = 3 goes to
            ' offset 128 and 1000 Mod 256 = 232 goes to 129.
            t = CInt(Val(TextBox41.Text))

            EEPROM(idx) = CInt(Int(t / 256))

            idx = idx + 1

            EEPROM(idx) = t Mod 256

            '  ºô±í¼ä¸ô

            idx = 130

            t = CInt(Val(TextBox42.Text))

            EEPROM(idx) = CInt(Int(t / 256))

            idx = idx + 1

            EEPROM(idx) = t Mod 256

            'ÖØ·¢´ÎÊý

            idx = 132

            ' The selected index is stored directly as the value, and SelectedIndex is -1 when
            ' nothing is selected.
            EEPROM(idx) = ComboBox2.SelectedIndex

            'ºôµÍ¹¦ÄÜ¿ª¹Ø

            idx = 133

            If CheckBox9.Checked = True Then

                EEPROM(idx) = 1

            Else

                EEPROM(idx) = 0

            End If

            'ºôµÍ¹¦ÄÜ

            idx = 135

            EEPROM(idx) = Val(TextBox40.Text)

            '   Ö÷ºô

            idx = 144

            ' Asc reads only the first character of the box, giving one byte. An empty box makes
            ' Asc throw, which ends the whole write in the catch handler.
            EEPROM(idx) = Asc(TextBox10.Text)

            '   ´ÎºôÃû27

            idx = 153

            EEPROM(idx) = Asc(TextBox11.Text)

            '   ËùÊôÇøÓòÃû37

            idx = 163

            EEPROM(idx) = Asc(TextBox12.Text)

            '   Ö÷ºô±íÊö

            ll = Len(TextBox43.Text)

            ' The text for this entry starts at 145, right after its one-character byte at 144.
            ' The same pattern puts TextBox9 at 154, after the byte at 153.
            idx = 145

            For i = 1 To ll

                EEPROM(idx) = Asc(Mid(TextBox43.Text, i, 1))

                idx = idx + 1

            Next

            ll = Len(TextBox9.Text)

            idx = 154

            For i = 1 To ll

                EEPROM(idx) = Asc(Mid(TextBox9.Text, i, 1))

                idx = idx + 1

            Next

            ' Only texts of 1 to 69 characters are encoded; otherwise offsets from 164 onward stay
            ' 0. After code runs, the form field Me.idx bounds how many hexout entries are copied.
            ' Clamping it to 70 limits the loop to entries 0 through 70, so at most 71 bytes land
            ' at offsets 164 to 234.
            If Len(TextBox13.Text) < 70 AndAlso Len(TextBox13.Text) > 0 Then

                idx = 164

                code(TextBox13.Text)

                If Me.idx > 70 Then

                    Me.idx = 70

                End If

                For i = 0 To Me.idx

                    EEPROM(idx) = hexout(i)

                    idx = idx + 1

                Next

            End If

            ' Offsets 256-257 and 258-259 hold two more 16-bit values, high byte first, split the
            ' same way as at 128.
            idx = 256

            t = CInt(Val(TextBox26.Text))

            EEPROM(idx) = CInt(Int(t / 256))

            idx = idx + 1

            EEPROM(idx) = t Mod 256

            '  ±¾µØ¶Ë¿Ú

            idx = 258

            t = CInt(Val(TextBox25.Text))

            EEPROM(idx) = CInt(Int(t / 256))

            idx = idx + 1

            EEPROM(idx) = t Mod 256

            ' IS¶Ë¿ÚÀàÐÍ

            idx = 260

            EEPROM(idx) = ComboBox3.SelectedIndex

            'ÊÇ·ñIP

            idx = 261

            If CheckBox5.Checked = True Then

                EEPROM(idx) = 1

            Else

                EEPROM(idx) = 0

            End If

            'IP/GPRS·â°ü¿ª¹Ø

            idx = 267

            ' Writes need not follow offset order, because each one sets its own fixed offset.
            ' Here 267 is written before 263.
            If CheckBox3.Checked = True Then

                EEPROM(idx) = 1

            Else

                EEPROM(idx) = 0

            End If

            ' IS²¥·Å¼

            idx = 263

            EEPROM(idx) = Val(TextBox45.Text)

            '   ×Ô¶¯Ó¦´ð¿ª¹Ø

            ' Ä¬ÈÏÓ¦´ðÃû13

            idx = 272

            ' This follows the same layout as 144-163: single first-character bytes at 272, 281
            ' and 291, with TextBox24's text from 273 and TextBox7's from 282.
            EEPROM(idx) = Asc(TextBox46.Text)

            '×°ÖÃÃû9

            idx = 281

            EEPROM(idx) = Asc(TextBox47.Text)

            'ÇøÓòÃû19

            idx = 291

            EEPROM(idx) = Asc(TextBox48.Text)

            ll = Len(TextBox24.Text)

            idx = 273

            For i = 1 To ll

                EEPROM(idx) = Asc(Mid(TextBox24.Text, i, 1))

                idx = idx + 1

            Next

            ll = Len(TextBox7.Text)

            idx = 282

            For i = 1 To ll

                EEPROM(idx) = Asc(Mid(TextBox7.Text, i, 1))

                idx = idx + 1

            Next

            ' A fixed 33-character string always fills offsets 292 to 324, whatever the input.
            ' TextBox44's text therefore begins right after it, at 325.
            a = "c000s000g000t050r000p000h50b10050"

            ll = Len(a)

            idx = 292

            If ll > 0 Then

                For i = 1 To ll

                    EEPROM(idx) = Asc(Mid(a, i, 1))

                    idx = idx + 1

                Next

            End If

            ll = Len(TextBox44.Text)

            idx = 325

            If ll > 0 Then

                For i = 1 To ll

                    EEPROM(idx) = Asc(Mid(TextBox44.Text, i, 1))

                    idx = idx + 1

                Next

            End If

            idx = 52

            ' Offset 52 sits in the low area beside 47-51 even though it is written here; only the
            ' offset decides where a value lands.
            If CheckBox19.Checked = True Then

                EEPROM(idx) = 1

            Else

                EEPROM(idx) = 0

            End If

            '  VPN°üTCP,UDP

            idx = 264

            If CheckBox20.Checked = True Then

                EEPROM(idx) = 1

            Else

                EEPROM(idx) = 0

            End If

            '   µçÁ¿Í³¼Æ²¿·Ö

            idx = 384

            EEPROM(idx) = ComboBox4.SelectedIndex

            idx = 385

            EEPROM(idx) = ComboBox6.SelectedIndex

            idx = 387

            If RadioButton8.Checked = True Then

                EEPROM(idx) = 0

            End If

            If RadioButton9.Checked = True Then

                EEPROM(idx) = 1

            End If

            idx = 388

            ' Five options map to values 0-4 in one byte. The checks run in order, so the last
            ' checked button wins, and with none checked the byte stays 0.
            If RadioButton10.Checked = True Then

                EEPROM(idx) = 0

            End If

            If RadioButton11.Checked = True Then

                EEPROM(idx) = 1

            End If

            If RadioButton4.Checked = True Then

                EEPROM(idx) = 2

            End If

            If RadioButton17.Checked = True Then

                EEPROM(idx) = 3

            End If

            If RadioButton12.Checked = True Then

                EEPROM(idx) = 4

            End If

            idx = 389

            If CheckBox1.Checked = True Then

                EEPROM(idx) = 1

            Else

                EEPROM(idx) = 0

            End If

            idx = 390

            If CheckBox4.Checked = True Then

                EEPROM(idx) = 1

            Else

                EEPROM(idx) = 0

            End If

            idx = 391

            If CheckBox6.Checked = True Then

                EEPROM(idx) = 1

            Else

                EEPROM(idx) = 0

            End If

            idx = 392

            EEPROM(idx) = ComboBox1.SelectedIndex

            idx = 393

            If CheckBox10.Checked = True Then

                EEPROM(idx) = 1

            Else

                EEPROM(idx) = 0

            End If

            idx = 394

            If CheckBox2.Checked = True Then

                EEPROM(idx) = 1

            Else

                EEPROM(idx) = 0

            End If

            idx = 395

            If CheckBox8.Checked = True Then

                EEPROM(idx) = 1

            Else

                EEPROM(idx) = 0

            End If

            idx = 51

            If RadioButton26.Checked = True Then

                EEPROM(idx) = 0

            End If

            If RadioButton27.Checked = True Then

                EEPROM(idx) = 1

            End If

            idx = 396

            If RadioButton15.Checked = True Then

                EEPROM(idx) = 0

            End If

            If RadioButton16.Checked = True Then

                EEPROM(idx) = 1

            End If

            idx = 402

            ' Four options map to values 0-3 at offset 402.
            If RadioButton1.Checked = True Then

                EEPROM(idx) = 0

            End If

            If RadioButton2.Checked = True Then

                EEPROM(idx) = 1

            End If

            If RadioButton3.Checked = True Then

                EEPROM(idx) = 2

            End If

            If RadioButton5.Checked = True Then

                EEPROM(idx) = 3

            End If

            idx = 400

            ' Offsets 400-401 hold TextBox49 as a high-byte-first 16-bit value. This is written
            ' after 402 but does not overlap it.
            t = CInt(Val(TextBox49.Text))

            EEPROM(idx) = CInt(Int(t / 256))

            idx = idx + 1

            EEPROM(idx) = t Mod 256

            idx = 403

            EEPROM(idx) = Val(TextBox4.Text)

            idx = 404

            EEPROM(idx) = ComboBox5.SelectedIndex

            idx = 405

            ' Offsets 405, 406 and 407 each take only the first character of their box, and an
            ' empty box throws as at 144.
            EEPROM(idx) = Asc(TextBox14.Text)

            idx = 406

            EEPROM(idx) = Asc(TextBox50.Text)

            idx = 407

            EEPROM(idx) = Asc(TextBox51.Text)

            idx = 408

            If CheckBox7.Checked = True Then

                EEPROM(idx) = 1

            Else

                EEPROM(idx) = 0

            End If

            idx = 398

            If CheckBox18.Checked = True Then

                EEPROM(idx) = 1

            Else

                EEPROM(idx) = 0

            End If

            idx = 409

            If CheckBox17.Checked = True Then

                EEPROM(idx) = 1

            Else

                EEPROM(idx) = 0

            End If

            idx = 410

            If RadioButton22.Checked = True Then

                EEPROM(idx) = 1

            End If

            If RadioButton23.Checked = True Then

                EEPROM(idx) = 0

            End If

            idx = 411

            EEPROM(idx) = Val(TextBox16.Text)

            idx = 412

            If RadioButton24.Checked = True Then

                EEPROM(idx) = 1

            End If

            If RadioButton25.Checked = True Then

                EEPROM(idx) = 0

            End If

            idx = 413

            EEPROM(idx) = Val(TextBox18.Text)

            ll = Len(TextBox8.Text)

            ' TextBox8's text starts at 432, the last text area, which leaves room for 80
            ' characters before offset 511. An 81st character would write to index 512, which is
            ' outside the array, and that exception is reported by the catch.
            idx = 432

            If ll > 0 Then

                For i = 1 To ll

                    EEPROM(idx) = Asc(Mid(TextBox8.Text, i, 1))

                    idx = idx + 1

                Next

            End If

            idx = 397

            If CheckBox11.Checked = True Then

                EEPROM(idx) = 1

            Else

                EEPROM(idx) = 0

            End If

            ' TX_BUF holds 518 elements. The header characters of "#HELLO" go in 0-5, followed by
            ' the 512 image bytes at 6-517.
            ReDim TX_BUF(517)

            For i = 0 To 5

                TX_BUF(i) = Asc(Mid("#HELLO", i + 1, 1))

            Next

            For i = 0 To 511

                TX_BUF(i + 6) = EEPROM(i)

            Next

            a = ""

            ' The dump adds a line break before every 16 bytes and a second one before every 128,
            ' so 0, 128, 256 and 384 each start after a blank line. Each byte appears as two
            ' uppercase hex digits and a space, padded so that 10 shows as "0A".
            For i = 0 To 511

                If i Mod 16 = 0 Then

                    a += vbCrLf

                End If

                If i Mod 128 = 0 Then

                    a += vbCrLf

                End If

                ll = EEPROM(i)

                If ll > &HF Then

                    a = a + Hex(ll) + " "

                Else

                    a = a + "0" + Hex(ll) + " "

                End If

            Next

            ' The dump is shown even when the send below is skipped because the socket is not
            ' connected.
            TextBox5.Text = "#HELLO" + a + vbCrLf

            ' The image is sent only on a connected socket. Afterwards the connection is closed
            ' and Button5's caption is reset, since the message tells the user the device restarts
            ' and must be reconnected.
            If AxWinsock1.CtlState = MSWinsockLib.StateConstants.sckConnected Then

                AxWinsock1.SendData(TX_BUF)

                MsgBox("TNC将自动重新启动，如需重新设置，请再次链接")

                AxWinsock1.Close()

                Button5.Text = "连接"

            Else

                MsgBox("网络未链接")

            End If

        Catch ex As Exception

            ' idx still holds the offset being written when the exception occurred, so the message
            ' points at the field to correct. For example, an empty TextBox10 fails at 144 and is
            ' reported as 0x90.
            MsgBox("参数填写有错误，修改后重新写入" + vbCrLf + "地址： 0x" + Hex(idx))

        End Try

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click

        Try

            ' This sends a fixed ASCII command string, and the other test buttons differ only in
            ' their command text. Any exception from the send is reported with the same
            ' not-connected message as the Else branch.
            If AxWinsock1.CtlState = MSWinsockLib.StateConstants.sckConnected Then

                AxWinsock1.SendData("#GATE_RF_TEST")

            Else

                MsgBox("网络未链接")

            End If

        Catch ex As Exception

            MsgBox("网络未链接")
        End Try

    End Sub

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click

        Try

            If AxWinsock1.CtlState = MSWinsockLib.StateConstants.sckConnected Then

                AxWinsock1.SendData("#GATE_IS_TEST")

            Else

                MsgBox("网络未链接")

            End If

        Catch ex As Exception

            MsgBox("网络未链接")
        End Try

    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click

        Try

            If AxWinsock1.CtlState = MSWinsockLib.StateConstants.sckConnected Then

                AxWinsock1.SendData("#WX_RF_TEST")

            Else

                MsgBox("网络未链接")

            End If

        Catch ex As Exception

            MsgBox("网络未链接")
        End Try

    End Sub

    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click

        Try

            If AxWinsock1.CtlState = MSWinsockLib.StateConstants.sckConnected Then

                AxWinsock1.SendData("#WX_IS_TEST")

            Else

                MsgBox("网络未链接")

            End If

        Catch ex As Exception

            MsgBox("网络未链接")
        End Try

    End Sub

    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click

        RichTextBox1.Clear()

    End Sub

    Private Sub LinkLabel8_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked

        ' Shell starts explorer with a fixed address in a minimized, focused window. The process
        ' ID it returns is not used.
        Shell("explorer http://www.tnc-config.example", vbMinimizedFocus)

    End Sub

    Private Sub LinkLabel9_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked

        Shell("explorer http://203.0.113.2/", vbMinimizedFocus)

    End Sub

End Class
