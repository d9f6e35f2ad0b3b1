' Handles each chunk of bytes that arrives on the Winsock control and either decodes it as a
' device configuration dump or logs it as text. A packet whose first six characters are "#HELLO"
' is read as 512 bytes, copied into the EEPROM array, followed by status text copied into STATUS
' and STATUS_TXT. The handler then prints a hex dump, fills the form's text boxes, check boxes,
' radio buttons and combo boxes from fixed EEPROM offsets, and splits the status text at CR LF
' into labels, one of which is a fixed-column weather line. Any other packet is turned into
' characters and appended to RichTextBox1. An exception anywhere in the decoding ends in a message
' box.
Imports System.Text
Imports System.IO.Ports

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The whole packet must arrive in a single DataArrival event for the offsets below to line up.
    ''' RX, EEPROM, STATUS, STATUS_TXT and WX_TXT are not declared locally, so each call overwrites
    ''' state that outlives the call.
    ''' </summary>
    Private Sub AxWinsock1_DataArrival(ByVal sender As Object, ByVal e As AxMSWinsockLib.DMSWinsockControlEvents_DataArrivalEvent) Handles AxWinsock1.DataArrival
        Dim ADDR As Integer
        Try

            Dim i, X, K, V, Y As Integer

            Dim s As String
            X = AxWinsock1.BytesReceived
            ' ReDim gives indices 0 through X, which is one slot more than BytesReceived.
            ReDim RX(X)

            AxWinsock1.GetData(RX)

            s = ""
            i = 0
            ' Bytes 0 to 5 form the packet tag tested below, with Chr mapping each byte to one
            ' character.
            Do While i <= 5
                s = s + Chr(RX(i))
                i = i + 1
            Loop

            If s = "#HELLO" Then
                Label24.Text = Y
                TextBox6.Text = ""
                TextBox6.Text = s

                K = 6
                i = 0
                ' Copies RX(6..517) into EEPROM(0..511) while building the hex dump. A line break
                ' goes before every offset divisible by 16 and a second one at multiples of 128,
                ' so offset 0 gets two. Values 0 to 15 get a leading zero, so 10 shows as "0A" and
                ' 200 as "C8".
                Do While i <= 511
                    EEPROM(i) = RX(K)
                    K = K + 1
                    If i Mod 16 = 0 Then
                        TextBox6.Text = TextBox6.Text & vbCrLf
                    End If

                    If i Mod 128 = 0 Then
                        TextBox6.Text = TextBox6.Text & vbCrLf
                    End If
                    V = EEPROM(i)
                    If V > 15 Then
                        TextBox6.Text = TextBox6.Text & Hex(EEPROM(i)) & " "
                    Else
                        TextBox6.Text = TextBox6.Text & "0" & Hex(EEPROM(i)) & " "
                    End If
                    i = i + 1

                Loop

                TextBox6.Text = TextBox6.Text & vbCrLf & vbCrLf

                Dim LL As Integer
                ' LL counts the bytes after the 6-byte tag and the 512-byte block. For example, X
                ' = 600 gives LL = 82, read from RX(518) through RX(599). STATUS gets LL + 1
                ' slots, and the text itself goes to STATUS_TXT and the dump.
                LL = X - 512 - 6
                ReDim STATUS(LL)
                STATUS_TXT = ""
                K = 518
                For i = 0 To LL - 1
                    STATUS(i) = RX(K)
                    K = K + 1
                    V = STATUS(i)
                    STATUS_TXT = STATUS_TXT & Chr(V)
                    TextBox6.Text = TextBox6.Text & Chr(V)
                Next

                ' Offsets 16 to 27 are shown in decimal in TextBox60 to TextBox71, and offsets 28
                ' to 33 in hex in TextBox72 to TextBox77. K moves one byte per box.
                K = 16
                TextBox60.Text = EEPROM(K)
                K = K + 1

                TextBox61.Text = EEPROM(K)
                K = K + 1

                TextBox62.Text = EEPROM(K)
                K = K + 1

                TextBox63.Text = EEPROM(K)
                K = K + 1

                TextBox64.Text = EEPROM(K)
                K = K + 1

                TextBox65.Text = EEPROM(K)
                K = K + 1

                TextBox66.Text = EEPROM(K)
                K = K + 1

                TextBox67.Text = EEPROM(K)
                K = K + 1

                TextBox68.Text = EEPROM(K)
                K = K + 1

                TextBox69.Text = EEPROM(K)
                K = K + 1

                TextBox70.Text = EEPROM(K)
                K = K + 1

                TextBox71.Text = EEPROM(K)
                K = K + 1

                TextBox72.Text = Hex(EEPROM(K))
                K = K + 1

                TextBox73.Text = Hex(EEPROM(K))
                K = K + 1

                TextBox74.Text = Hex(EEPROM(K))
                K = K + 1

                TextBox75.Text = Hex(EEPROM(K))
                K = K + 1

                TextBox76.Text = Hex(EEPROM(K))
                K = K + 1

                TextBox77.Text = Hex(EEPROM(K))
                K = K + 1

                ' Offsets 0 to 6 are read as zero-terminated text: the first 0 byte stops the
                ' loop, and without one all 7 characters are taken.
                TextBox1.Text = ""
                For K = 0 To 6
                    If EEPROM(K) = 0 Then Exit For
                    TextBox1.Text = TextBox1.Text & Chr(EEPROM(K))
                Next

                ' Offset 7 is shown as a decimal number, while offset 8 is not read by this
                ' handler.
                K = 7
                TextBox2.Text = EEPROM(K)

                TextBox3.Text = ""
                For K = 9 To 15
                    If EEPROM(K) = 0 Then Exit For
                    TextBox3.Text = TextBox3.Text & Chr(EEPROM(K))
                Next

                ' Flag bytes here and below all follow one rule: zero clears the check box and any
                ' nonzero value checks it.
                K = 46
                If EEPROM(K) = 0 Then
                    CheckBox16.Checked = False
                Else
                    CheckBox16.Checked = True
                End If

                TextBox39.Text = ""
                ' Offsets 64 to 126 hold zero-terminated text of up to 63 characters.
                For K = 64 To 126
                    If EEPROM(K) = 0 Then Exit For
                    TextBox39.Text = TextBox39.Text & Chr(EEPROM(K))
                Next

                ' Offsets 34 to 45 go, one byte per box in order, into twelve decimal text boxes.
                K = 34
                TextBox35.Text = EEPROM(K) : K = K + 1
                TextBox36.Text = EEPROM(K) : K = K + 1
                TextBox37.Text = EEPROM(K) : K = K + 1
                TextBox38.Text = EEPROM(K) : K = K + 1
                TextBox52.Text = EEPROM(K) : K = K + 1
                TextBox53.Text = EEPROM(K) : K = K + 1
                TextBox54.Text = EEPROM(K) : K = K + 1
                TextBox55.Text = EEPROM(K) : K = K + 1
                TextBox56.Text = EEPROM(K) : K = K + 1
                TextBox57.Text = EEPROM(K) : K = K + 1
                TextBox58.Text = EEPROM(K) : K = K + 1
                TextBox59.Text = EEPROM(K)

                ' Offset 47 picks between two radio buttons: zero selects RadioButton6 and any
                ' other value selects RadioButton7.
                K = 47
                If EEPROM(K) = 0 Then
                    RadioButton6.Select()
                Else
                    RadioButton7.Select()
                End If

                K = 48
                If EEPROM(K) = 0 Then
                    CheckBox15.Checked = False
                Else
                    CheckBox15.Checked = True
                End If

                K = 49
                If EEPROM(K) = 0 Then
                    CheckBox14.Checked = False
                Else
                    CheckBox14.Checked = True
                End If

                K = 135
                TextBox40.Text = EEPROM(K)
                ' Two-byte values are big-endian, with the high byte at K and the low byte at K +
                ' 1. For example, bytes 31 and 144 give 31*256 + 144 = 8080. TextBox41 takes
                ' offsets 128–129 and TextBox42 takes 130–131.
                K = 128
                TextBox41.Text = EEPROM(K) * 256 + EEPROM(K + 1)
                TextBox42.Text = EEPROM(K + 2) * 256 + EEPROM(K + 3)

                K = 132
                ' The byte becomes the combo box index directly. A value at or beyond the item
                ' count makes the ComboBox throw, which jumps to the Catch and leaves the
                ' remaining controls unfilled.
                ComboBox2.SelectedIndex = EEPROM(K)

                K = 133
                ' s is a String, so the byte is stored as its decimal text and converted back for
                ' the comparison with 0.
                s = EEPROM(K)
                If s = 0 Then
                    CheckBox9.Checked = False
                Else
                    CheckBox9.Checked = True
                End If

                K = 144
                ' A single character at offset 144 is followed by fixed-length fields at 145–152
                ' (8 characters) and 154–162 (9 characters). These are read without stopping at
                ' zero, so 0 bytes become null characters in the boxes.
                TextBox10.Text = Chr(EEPROM(K))

                TextBox43.Text = ""
                For K = 145 To 152
                    TextBox43.Text = TextBox43.Text & Chr(EEPROM(K))
                Next

                K = 153
                TextBox11.Text = Chr(EEPROM(K))

                TextBox9.Text = ""
                For K = 154 To 162
                    TextBox9.Text = TextBox9.Text & Chr(EEPROM(K))
                Next

                K = 163
                TextBox12.Text = Chr(EEPROM(K))
                ' Decodes the 70 bytes at offsets 164 to 233 as UTF-8, including any trailing 0
                ' bytes, which become null characters.
                TextBox13.Text = Encoding.UTF8.GetString(EEPROM, 164, 70) '得到字符串	

                K = 52
                s = EEPROM(K)
                If s = 0 Then
                    CheckBox19.Checked = False
                Else
                    CheckBox19.Checked = True
                End If

                ' The block from 256 to 291 repeats the layout of 128 to 163 shifted by 128. The
                ' pairs are 256/128 and 258/130 for the two-byte values, 260/132 for the combo
                ' index, 261/133 for the flag, 263/135 for the number, and 272–291/144–163 for the
                ' characters.
                K = 264
                s = EEPROM(K)
                If s = 0 Then
                    CheckBox20.Checked = False
                Else
                    CheckBox20.Checked = True
                End If
                K = 263
                TextBox45.Text = EEPROM(K)

                K = 256
                TextBox26.Text = EEPROM(K) * 256 + EEPROM(K + 1)
                TextBox25.Text = EEPROM(K + 2) * 256 + EEPROM(K + 3)

                K = 260
                ComboBox3.SelectedIndex = EEPROM(K)

                K = 261
                s = EEPROM(K)
                If s = 0 Then
                    CheckBox5.Checked = False
                Else
                    CheckBox5.Checked = True
                End If

                K = 267
                s = EEPROM(K)
                If s = 0 Then
                    CheckBox3.Checked = False
                Else
                    CheckBox3.Checked = True
                End If

                K = 272
                TextBox46.Text = Chr(EEPROM(K))
                TextBox24.Text = ""
                For K = 273 To 280
                    TextBox24.Text = TextBox24.Text & Chr(EEPROM(K))
                Next

                K = 281
                TextBox47.Text = Chr(EEPROM(K))
                TextBox7.Text = ""
                For K = 282 To 290
                    TextBox7.Text = TextBox7.Text & Chr(EEPROM(K))
                Next

                K = 291
                TextBox48.Text = Chr(EEPROM(K))

                TextBox44.Text = ""
                ' Offsets 325 to 381 hold zero-terminated text of up to 57 characters.
                For K = 325 To 381
                    If EEPROM(K) = 0 Then Exit For

                    TextBox44.Text = TextBox44.Text & Chr(EEPROM(K))
                Next

                K = 384
                ComboBox4.SelectedIndex = EEPROM(K)
                K = 385
                ComboBox6.SelectedIndex = EEPROM(K)

                K = 387
                s = EEPROM(K)

                If s = 0 Then
                    RadioButton8.Checked = True
                Else
                    RadioButton9.Checked = True
                End If

                K = 388
                s = EEPROM(K)
                ' A value outside 0 to 4 matches no case and leaves the current radio selection
                ' unchanged. The same holds for the later Select Case blocks, outside their own
                ' cases.
                Select Case s
                    Case 0
                        RadioButton10.Checked = True
                    Case 1
                        RadioButton11.Checked = True
                    Case 2
                        RadioButton4.Checked = True
                    Case 3
                        RadioButton17.Checked = True
                    Case 4
                        RadioButton12.Checked = True
                End Select

                K = 389
                s = EEPROM(K)
                If s = 0 Then
                    CheckBox1.Checked = False
                Else
                    CheckBox1.Checked = True
                End If


                K = 390
                s = EEPROM(K)
                If s = 0 Then
                    CheckBox4.Checked = False
                Else
                    CheckBox4.Checked = True
                End If

                K = 391
                s = EEPROM(K)
                If s = 0 Then
                    CheckBox6.Checked = False
                Else
                    CheckBox6.Checked = True
                End If

                K = 392
                ComboBox1.SelectedIndex = EEPROM(K)

                K = 393
                s = EEPROM(K)
                If s = 0 Then
                    CheckBox10.Checked = False
                Else
                    CheckBox10.Checked = True
                End If

                K = 394
                s = EEPROM(K)
                If s = 0 Then
                    CheckBox2.Checked = False
                Else
                    CheckBox2.Checked = True
                End If

                K = 395
                s = EEPROM(K)
                If s = 0 Then
                    CheckBox8.Checked = False
                Else
                    CheckBox8.Checked = True
                End If

                K = 51
                s = EEPROM(K)
                Select Case s
                    Case 0
                        RadioButton26.Checked = True
                    Case 1
                        RadioButton27.Checked = True
                End Select

                K = 396
                s = EEPROM(K)
                Select Case s
                    Case 0
                        RadioButton15.Checked = True
                    Case 1
                        RadioButton16.Checked = True
                End Select

                ' Offsets 400 and 401 form one big-endian 16-bit number, high byte first.
                K = 400
                TextBox49.Text = (EEPROM(K) * 256 + EEPROM(K + 1))

                K = 402
                s = EEPROM(K)
                Select Case s
                    Case 0
                        RadioButton1.Checked = True
                    Case 1
                        RadioButton2.Checked = True
                    Case 2
                        RadioButton3.Checked = True
                    Case 3
                        RadioButton5.Checked = True
                End Select

                K = 403
                TextBox4.Text = EEPROM(K)
                K = 404
                ComboBox5.SelectedIndex = EEPROM(K)

                K = 398
                s = EEPROM(K)
                If s = 0 Then
                    CheckBox18.Checked = False
                Else
                    CheckBox18.Checked = True
                End If

                K = 409
                s = EEPROM(K)
                If s = 0 Then
                    CheckBox17.Checked = False
                Else
                    CheckBox17.Checked = True
                End If

                K = 410
                s = EEPROM(K)
                If s = 0 Then
                    RadioButton23.Checked = True
                Else
                    RadioButton22.Checked = True
                End If

                K = 411
                TextBox16.Text = EEPROM(K)

                K = 412
                s = EEPROM(K)
                If s = 0 Then
                    RadioButton25.Checked = True
                Else
                    RadioButton24.Checked = True
                End If

                K = 413
                TextBox18.Text = EEPROM(K)

                ' Offsets 405, 406 and 407 are each shown as a single character.
                K = 405
                TextBox14.Text = Chr(EEPROM(K))
                K = 406
                TextBox50.Text = Chr(EEPROM(K))
                K = 407
                TextBox51.Text = Chr(EEPROM(K))

                K = 408
                s = EEPROM(K)
                If s = 0 Then
                    CheckBox7.Checked = False
                Else
                    CheckBox7.Checked = True
                End If

                TextBox8.Text = ""
                ' Offsets 432 to 495 hold zero-terminated text of up to 64 characters.
                For K = 432 To 495
                    If EEPROM(K) = 0 Then Exit For
                    TextBox8.Text = TextBox8.Text & Chr(EEPROM(K))
                Next

                K = 397
                s = EEPROM(K)
                If s = 0 Then
                    CheckBox11.Checked = False
                Else
                    CheckBox11.Checked = True
                End If


                '
                ' i = InStr(pos, String1, String2, Compare) 
                ' pos Optional.Numeric expression that sets the starting position for each search
                ' String1    Required.String expression being searched
                ' String2    Required.String expression sought
                ' Compare    Optional.Specifies the type of string comparison
                '    vbBinaryCompare  Perform a binary comparison
                '    vbTextCompare    Perform a textual comparison

                Dim POS As Integer
                ' STATUS_TXT is walked as CR LF-terminated lines. InStr finds the next break from
                ' the 1-based POS, Mid takes POS through K - 1, and POS = K + 2 skips the two
                ' break characters. For "AB" CR LF "CD" CR LF, K = 3 gives "AB", then POS = 5 and
                ' K = 7 give "CD". If a break is missing, InStr returns 0, the length K - POS is
                ' negative, Mid throws, and the Catch handles it.
                POS = 1
                K = InStr(POS, STATUS_TXT, vbCrLf)
                Label3.Text = Mid(STATUS_TXT, POS, K - POS)

                POS = K + 2
                K = InStr(POS, STATUS_TXT, vbCrLf)
                Label63.Text = Mid(STATUS_TXT, POS, K - POS) '湿度

                POS = K + 2
                K = InStr(POS, STATUS_TXT, vbCrLf)
                Label64.Text = Mid(STATUS_TXT, POS, K - POS) '温度

                POS = K + 2
                K = InStr(POS, STATUS_TXT, vbCrLf)
                Label65.Text = Mid(STATUS_TXT, POS, K - POS)
                ' The fourth status line is tested as text, and only the exact string "5" counts
                ' as logged in.
                s = Label65.Text

                ' CheckBox13 picks English wording when checked and Chinese wording otherwise, for
                ' the same two outcomes.
                If CheckBox13.Checked = True Then

                    If s = "5" Then
                        '	Status One   0xf0    0x5   11110000   00000101
                        Label79.Text = "Server is connected，Login OK"
                    Else
                        Label79.Text = "Server is connected，Login Fail"
                    End If

                Else
                    If s = "5" Then
                        '	Status One   0xf0    0x5   11110000   00000101
                        Label79.Text = "已链接服务器，成功登录"
                    Else
                        Label79.Text = "已链接服务器，未登录"
                    End If

                End If


                POS = K + 2
                K = InStr(POS, STATUS_TXT, vbCrLf)
                ' The fifth status line is the fixed-column weather record. Using 1-based columns:
                ' direction 2–4, speed 6–8, gust 10–12, temperature 14–16, daily rain 18–20,
                ' last-hour rain 22–24, humidity 26–27 and pressure 29–32.
                WX_TXT = Mid(STATUS_TXT, POS, K - POS)

                'wind dir - wind speed - wind gust - temp - rain a day - rain last hour - wind chill - humidity - pressure
                '02 8 005 - 023 - 024 - 089 - 000 - 000 - 089 - 29 - 9999 P 72 S E i

                'wind dir 
                s = Mid(WX_TXT, 2, 3)
                ' Three dots in the direction columns mean no weather data, so all eight weather
                ' labels show dashes.
                If s = "..." Then
                    Label75.Text = " - - "
                    Label76.Text = " - - "
                    Label77.Text = " - - "
                    Label78.Text = " - - "
                    Label66.Text = " - - "
                    Label67.Text = " - - "
                    Label68.Text = " - - "
                    Label74.Text = " - - "
                Else
                    Label74.Text = Mid(WX_TXT, 2, 3) & " °"
                    '风速 m/s = mph * 1.61 * 1000 / 3600

                    'wind speed
                    s = Mid(WX_TXT, 6, 3)
                    ' Converts the reading to m/s. For example, "005" gives 5 * 1.61 * 1000 / 3600
                    ' = 2.236, which Int truncates to 2.
                    Label75.Text = s & " mph / " & Int(Val(s) * 1.61 * 1000 / 3600) & " m/s"

                    'wind gust
                    s = Mid(WX_TXT, 10, 3)
                    Label76.Text = s & " mph / " & Int(Val(s) * 1.61 * 1000 / 3600) & " m/s"

                    'temp 
                    s = Mid(WX_TXT, 14, 3)
                    ' Converts to degrees Celsius. For example, "089" gives (89 - 32) / 1.8 =
                    ' 31.67, shown as 31. Int rounds down, so 30 ℉ gives -1.11 and shows -2.
                    Label68.Text = s & " ℉ / " & Int((Val(s) - 32) / 1.8) & " ℃"

                    'rain a day
                    s = Mid(WX_TXT, 18, 3)
                    ' Each unit is 0.01 inch, or 0.254 mm. For example, "012" gives 3.048 mm,
                    ' which is not rounded.
                    Label77.Text = s & " (0.01 inch) / " & (Val(s) * 0.254) & " mm"

                    'rain last hour
                    s = Mid(WX_TXT, 22, 3)
                    Label78.Text = s & " (0.01 inch) / " & (Val(s) * 0.254) & " mm"

                    'humidity
                    Label67.Text = Mid(WX_TXT, 26, 2) & " %"

                    'pressure 
                    Label66.Text = Mid(WX_TXT, 29, 4) & " Pa"
                End If
                ' The sixth status line goes to Label62, and any text after its line break is
                ' ignored.
                POS = K + 2
                K = InStr(POS, STATUS_TXT, vbCrLf)
                Label62.Text = Mid(STATUS_TXT, POS, K - POS) 'GPS 有效的时间，<= 1小时，0-3600秒。

            Else

                ' For any other packet, all X received bytes become characters. Text shorter than
                ' 20 characters is logged with a timestamp, and the handler returns.
                s = ""
                For i = 0 To X - 1
                    s = s + Chr(RX(i))
                Next
                If Len(s) < 20 Then
                    RichTextBox1.AppendText(Now() & "  ")
                    RichTextBox1.AppendText(s)
                    Exit Sub
                End If

                ' Text starting with "# " is logged with a timestamp only while CheckBox12 is
                ' unchecked. Other longer text is appended as is, without a timestamp.
                If Mid(s, 1, 2) = "# " Then
                    If CheckBox12.Checked = True Then
                    Else
                        RichTextBox1.AppendText(Now() & "  ")
                        RichTextBox1.AppendText(s)
                    End If
                Else
                    RichTextBox1.AppendText(s)
                End If
            End If

        Catch ex As Exception
            ' Any exception from either branch, such as an out-of-range index, a bad combo index
            ' or a missing line break, ends here. Controls already filled keep their new values.
            MsgBox("参数填写有错误，修改后重新写入" & vbCrLf & "地址： 0x" & Hex(ADDR))
        End Try

    End Sub
End Class
