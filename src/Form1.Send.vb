' Packs the settings entered on the form into a 512-byte configuration image, sends it with a
' "#HELLO" prefix over the connected AxWinsock1 socket, and shows a hex dump of the image in
' TextBox5. Each setting has a fixed byte offset, which is set in i before it is written; the
' Catch block reports i so that a bad entry can be traced to its offset. The image is held in the
' EEPROM field and the bytes sent are held in TX_BUF, and both are rebuilt on every click. The
' other handlers send fixed test commands as text, but only when the socket is connected, and
' clear RichTextBox1.
Partial Public Class Form1

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim i As Integer
        Try
            ' Only these four boxes are checked for empty text. Other empty numeric boxes go
            ' through Val and become 0, but an empty box passed to Asc throws and ends in the
            ' Catch.
            If TextBox60.Text = "" Or TextBox61.Text = "" Or TextBox62.Text = "" Or TextBox63.Text = "" Then
                MsgBox("IP addresses must be completed")
                Exit Sub
            End If

            ' The image is rebuilt from scratch each time. Every offset that nothing below writes
            ' stays 0, and so does each radio group with no button checked.
            ReDim EEPROM(511)
            For i = 0 To 511
                EEPROM(i) = 0
            Next

            Dim s As String
            Dim l, j As Integer

            ' Each character's code takes one byte, starting at offset 0, so a five-character text
            ' fills offsets 0 to 4 and the zero bytes after it are left as they are.
            s = TextBox1.Text 'CALIGN
            i = 0
            l = Len(s)
            If l > 0 Then
                For j = 1 To l
                    EEPROM(i) = Asc(Mid(s, j, 1))
                    i = i + 1
                Next
            End If

            ' The variable i is set before each write because the Catch message shows its value as
            ' the offset that failed.
            i = 7
            EEPROM(i) = Val(TextBox2.Text)

            l = Len(TextBox3.Text)
            If l > 0 Then
                i = 9
                For j = 1 To l
                    EEPROM(i) = Asc(Mid(TextBox3.Text, j, 1))
                    i = i + 1
                Next
            End If

            ' This run writes consecutive offsets from 16 up to 46: four groups of four bytes,
            ' then six hex bytes, then twelve bytes and one flag. The explicit i = 47 that follows
            ' depends on that count, so adding or removing a field here moves every later byte in
            ' the run.
            i = 16
            EEPROM(i) = Val(TextBox60.Text)
            i = i + 1
            EEPROM(i) = Val(TextBox61.Text)
            i = i + 1
            EEPROM(i) = Val(TextBox62.Text)
            i = i + 1
            EEPROM(i) = Val(TextBox63.Text)

            i = i + 1
            EEPROM(i) = Val(TextBox64.Text)
            i = i + 1
            EEPROM(i) = Val(TextBox65.Text)
            i = i + 1
            EEPROM(i) = Val(TextBox66.Text)
            i = i + 1
            EEPROM(i) = Val(TextBox67.Text)

            i = i + 1
            EEPROM(i) = Val(TextBox68.Text)
            i = i + 1
            EEPROM(i) = Val(TextBox69.Text)
            i = i + 1
            EEPROM(i) = Val(TextBox70.Text)
            i = i + 1
            EEPROM(i) = Val(TextBox71.Text)
            i = i + 1
            ' The "&H" prefix makes Val read the box as hexadecimal, so "FF" is stored as 255.
            EEPROM(i) = Val("&H" & TextBox72.Text)
            i = i + 1
            EEPROM(i) = Val("&H" & TextBox73.Text)
            i = i + 1
            EEPROM(i) = Val("&H" & TextBox74.Text)
            i = i + 1
            EEPROM(i) = Val("&H" & TextBox75.Text)
            i = i + 1
            EEPROM(i) = Val("&H" & TextBox76.Text)
            i = i + 1
            EEPROM(i) = Val("&H" & TextBox77.Text)

            i = i + 1
            EEPROM(i) = Val(TextBox35.Text)
            i = i + 1
            EEPROM(i) = Val(TextBox36.Text)
            i = i + 1
            EEPROM(i) = Val(TextBox37.Text)
            i = i + 1
            EEPROM(i) = Val(TextBox38.Text)
            i = i + 1
            EEPROM(i) = Val(TextBox52.Text)
            i = i + 1
            EEPROM(i) = Val(TextBox53.Text)
            i = i + 1
            EEPROM(i) = Val(TextBox54.Text)
            i = i + 1
            EEPROM(i) = Val(TextBox55.Text)
            i = i + 1
            EEPROM(i) = Val(TextBox56.Text)
            i = i + 1
            EEPROM(i) = Val(TextBox57.Text)
            i = i + 1
            EEPROM(i) = Val(TextBox58.Text)
            i = i + 1
            EEPROM(i) = Val(TextBox59.Text)

            i = i + 1
            If CheckBox16.Checked Then
                EEPROM(i) = &H1
            Else
                EEPROM(i) = &H0
            End If

            i = 47
            If RadioButton6.Checked Then EEPROM(i) = &H0
            If RadioButton7.Checked Then EEPROM(i) = &H1

            i = 48
            If CheckBox15.Checked Then
                EEPROM(i) = &H1
            Else
                EEPROM(i) = &H0
            End If

            i = 49
            If CheckBox14.Checked Then
                EEPROM(i) = &H1
            Else
                EEPROM(i) = &H0
            End If

            s = TextBox39.Text 'RouteCALIGN
            i = 64
            l = Len(s)
            If l > 0 Then
                For j = 1 To l
                    EEPROM(i) = Asc(Mid(s, j, 1))
                    i = i + 1
                Next
            End If

            ' A 16-bit value is stored high byte first. For example, 1200 gives Int(1200/256) = 4
            ' at offset 128 and 1200 Mod 256 = 176 at offset 129.
            i = 128
            j = Val(TextBox41.Text)
            EEPROM(i) = Int(j / 256)
            i = i + 1
            EEPROM(i) = j Mod 256

            i = 130
            j = Val(TextBox42.Text)
            EEPROM(i) = Int(j / 256)
            i = i + 1
            EEPROM(i) = j Mod 256

            i = 132
            ' The selected item's position is stored as is, so the first item gives 0.
            ' SelectedIndex is -1 when nothing is selected.
            EEPROM(i) = ComboBox2.SelectedIndex
            i = 133
            If CheckBox9.Checked Then
                EEPROM(i) = &H1
            Else
                EEPROM(i) = &H0
            End If

            i = 135
            EEPROM(i) = Val(TextBox40.Text)
            i = 144
            ' Asc reads only the first character of the box. An empty box throws, and the Catch
            ' then reports offset 0x90.
            EEPROM(i) = Asc(TextBox10.Text)
            i = 153
            EEPROM(i) = Asc(TextBox11.Text)
            i = 163
            EEPROM(i) = Asc(TextBox12.Text)

            ' This loop has no length check, unlike the guarded loops around it. With an empty box
            ' the For loop simply runs zero times.
            l = Len(TextBox43.Text) 'UN Status
            i = 145
            For j = 1 To l
                EEPROM(i) = Asc(Mid(TextBox43.Text, j, 1))
                i = i + 1
            Next

            l = Len(TextBox9.Text)  'PN Status
            i = 154
            For j = 1 To l
                EEPROM(i) = Asc(Mid(TextBox9.Text, j, 1))
                i = i + 1
            Next

            l = Len(TextBox13.Text)
            i = 164
            If l > 0 Then
                For j = 1 To l
                    EEPROM(i) = Asc(Mid(TextBox13.Text, j, 1))
                    i = i + 1
                Next
            End If

            i = 256
            j = Val(TextBox26.Text)
            EEPROM(i) = Int(j / 256)
            i = i + 1
            EEPROM(i) = j Mod 256

            i = 258
            j = Val(TextBox25.Text)
            EEPROM(i) = Int(j / 256)
            i = i + 1
            EEPROM(i) = j Mod 256

            i = 260
            EEPROM(i) = ComboBox3.SelectedIndex

            i = 261
            If CheckBox5.Checked Then
                EEPROM(i) = &H1
            Else
                EEPROM(i) = &H0
            End If

            ' The writes do not have to follow address order, because each one targets its own
            ' offset. Here 267 is written before 263.
            i = 267
            If CheckBox3.Checked Then
                EEPROM(i) = &H1
            Else
                EEPROM(i) = &H0
            End If

            i = 263
            EEPROM(i) = Val(TextBox45.Text)
            i = 272
            EEPROM(i) = Asc(TextBox46.Text)
            i = 281
            EEPROM(i) = Asc(TextBox47.Text)
            i = 291
            EEPROM(i) = Asc(TextBox48.Text)

            l = Len(TextBox24.Text)
            i = 273
            For j = 1 To l
                EEPROM(i) = Asc(Mid(TextBox24.Text, j, 1))
                i = i + 1
            Next

            l = Len(TextBox7.Text)
            i = 282
            For j = 1 To l
                EEPROM(i) = Asc(Mid(TextBox7.Text, j, 1))
                i = i + 1
            Next

            ' This fixed text is always written at offset 292 onward. It is not taken from any
            ' control on the form.
            s = "c000s000g000t050r000p000h50b10050" 'WeatherString
            l = Len(s)
            i = 292
            If l > 0 Then
                For j = 1 To l
                    EEPROM(i) = Asc(Mid(s, j, 1))
                    i = i + 1
                Next
            End If

            l = Len(TextBox44.Text)
            i = 325
            If l > 0 Then
                For j = 1 To l
                    EEPROM(i) = Asc(Mid(TextBox44.Text, j, 1))
                    i = i + 1
                Next
            End If

            i = 52
            If CheckBox19.Checked Then EEPROM(i) = &H1 Else EEPROM(i) = &H0
            i = 264
            If CheckBox20.Checked Then EEPROM(i) = &H1 Else EEPROM(i) = &H0

            i = 384
            EEPROM(i) = ComboBox4.SelectedIndex
            i = 385
            EEPROM(i) = ComboBox6.SelectedIndex

            ' Exactly one byte per radio group is written, based on which button is checked. If
            ' several were somehow checked, the last matching If would win.
            i = 387 'Serial Port 2 Speed
            If RadioButton8.Checked Then EEPROM(i) = &H0
            If RadioButton9.Checked Then EEPROM(i) = &H1

            i = 388 'Serial Port 1 Speed
            If RadioButton10.Checked Then EEPROM(i) = &H0
            If RadioButton11.Checked Then EEPROM(i) = &H1
            If RadioButton4.Checked Then EEPROM(i) = &H2
            If RadioButton17.Checked Then EEPROM(i) = &H3

            i = 389
            If CheckBox1.Checked Then
                EEPROM(i) = &H1
            Else
                EEPROM(i) = &H0
            End If
            i = 390
            If CheckBox4.Checked Then
                EEPROM(i) = &H1
            Else
                EEPROM(i) = &H0
            End If
            i = 391
            If CheckBox6.Checked Then
                EEPROM(i) = &H1
            Else
                EEPROM(i) = &H0
            End If

            i = 392
            EEPROM(i) = ComboBox1.SelectedIndex
            i = 393
            If CheckBox10.Checked Then
                EEPROM(i) = &H1
            Else
                EEPROM(i) = &H0
            End If
            i = 394
            If CheckBox2.Checked Then
                EEPROM(i) = &H1
            Else
                EEPROM(i) = &H0
            End If

            i = 395
            If CheckBox8.Checked Then
                EEPROM(i) = &H1
            Else
                EEPROM(i) = &H0
            End If

            i = 51 'TXDELAY
            If RadioButton26.Checked Then EEPROM(i) = &H0
            If RadioButton27.Checked Then EEPROM(i) = &H1
            If RadioButton28.Checked Then EEPROM(i) = &H2

            i = 396
            If RadioButton15.Checked Then EEPROM(i) = &H0
            If RadioButton16.Checked Then EEPROM(i) = &H1

            i = 402
            If RadioButton1.Checked Then EEPROM(i) = &H0
            If RadioButton2.Checked Then EEPROM(i) = &H1
            If RadioButton3.Checked Then EEPROM(i) = &H2
            If RadioButton5.Checked Then EEPROM(i) = &H3

            ' This uses the same high-then-low split as offsets 128 and 256. A rate of 9600 gives
            ' 37 at offset 400 and 128 at offset 401.
            i = 400 'Bit rate Data
            j = Val(TextBox49.Text)
            EEPROM(i) = Int(j / 256)
            i = i + 1
            EEPROM(i) = j Mod 256

            i = 403
            EEPROM(i) = Val(TextBox4.Text)
            i = 404
            EEPROM(i) = ComboBox5.SelectedIndex
            i = 405
            EEPROM(i) = Asc(TextBox14.Text)
            i = 406
            EEPROM(i) = Asc(TextBox50.Text)
            i = 407
            EEPROM(i) = Asc(TextBox51.Text)

            i = 408 'DRA818
            If CheckBox7.Checked Then EEPROM(i) = 1 Else EEPROM(i) = 0 'DRA818

            i = 398 'AUTOSTART
            If CheckBox18.Checked Then EEPROM(i) = &H1 Else EEPROM(i) = &H0
            i = 409 'RXGAIN
            If CheckBox17.Checked Then EEPROM(i) = 1 Else EEPROM(i) = 0
            ' In this group and in CAV10 the first radio button maps to 1 and the second to 0,
            ' which is the reverse of most groups above.
            i = 410 'CAL0
            If RadioButton22.Checked Then EEPROM(i) = 1
            If RadioButton23.Checked Then EEPROM(i) = 0
            i = 411 'CAVDIS
            EEPROM(i) = Val(TextBox16.Text)
            i = 412 'CAV10
            If RadioButton24.Checked Then EEPROM(i) = 1
            If RadioButton25.Checked Then EEPROM(i) = 0
            i = 413 'DIVDIS
            EEPROM(i) = Val(TextBox18.Text)

            l = Len(TextBox8.Text)  'OID Status
            i = 432
            If l > 0 Then
                For j = 1 To l
                    EEPROM(i) = Asc(Mid(TextBox8.Text, j, 1))
                    i = i + 1
                Next
            End If

            i = 397 'I2C
            If CheckBox11.Checked Then EEPROM(i) = &H1 Else EEPROM(i) = &H0

            ' The buffer holds 518 bytes: the six header characters at 0 to 5, followed by the 512
            ' image bytes at 6 to 517.
            ReDim TX_BUF(517)
            ' The variable l is reused here as a loop counter, since its earlier length values are
            ' no longer needed.
            For l = 0 To 5
                TX_BUF(l) = Asc(Mid("#HELLO", l + 1, 1))
            Next l

            For l = 0 To 511
                TX_BUF(l + 6) = EEPROM(l)
            Next l

            Dim s0 As String
            s0 = ""
            ' A line break is added every 16 bytes, and a second one every 128 bytes, giving a
            ' blank line between four blocks. At l = 0 both conditions fire, so the dump begins
            ' with two breaks.
            For l = 0 To 511
                If l Mod 16 = 0 Then s0 = s0 & vbCrLf
                If l Mod 128 = 0 Then s0 = s0 & vbCrLf
                j = EEPROM(l)
                ' Hex gives no leading zero, so values 0 to 15 are padded. For example, 10 becomes
                ' "0A" and 0 becomes "00".
                If j > 15 Then
                    s0 = s0 & Hex(j) & " "
                Else
                    s0 = s0 & "0" & Hex(j) & " "
                End If
            Next l

            ' The dump is shown whether or not the socket is connected, so the image can be
            ' checked without sending it.
            TextBox5.Text = "#HELLO" & s0 & vbCrLf
            ' The image is sent only while the socket reports the connected state. After sending,
            ' the socket is closed once the message box is dismissed, and Button5's caption is
            ' reset so that a new connection can be made.
            If AxWinsock1.CtlState = MSWinsockLib.StateConstants.sckConnected Then
                AxWinsock1.SendData(TX_BUF)
                MsgBox("TNC will automatically restart To reset, please link again")
                AxWinsock1.Close()
                Button5.Text = "Connection"
            Else
                MsgBox("Network is not linked")
            End If
        Catch EX As Exception
            ' Here i holds the offset that was being written when the exception occurred. For
            ' example, a failure at offset 263 is shown as 0x107. If the error happens during the
            ' send, i keeps whatever offset was written last.
            MsgBox("Parameters fill a mistake, re-write the modified" & vbCrLf & _
                   "Address： 0x" & Hex(i))
        End Try
    End Sub

    ''' <summary>
    ''' The test commands are sent as plain text. A send error is shown in a message box.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            If AxWinsock1.CtlState = MSWinsockLib.StateConstants.sckConnected Then
                ' The command is sent as a string rather than a byte buffer, and nothing is waited
                ' for after sending.
                AxWinsock1.SendData("#GATE_RF_TEST")
            Else
                MsgBox("Network is not linked")
            End If
        Catch EX As Exception
            MsgBox(EX.Message)
        End Try
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Try
            If AxWinsock1.CtlState = MSWinsockLib.StateConstants.sckConnected Then
                ' This has the same connected-state check and error display as Button2, but sends
                ' a different command.
                AxWinsock1.SendData("#GATE_IS_TEST")
            Else
                MsgBox("Network is not linked")
            End If
        Catch EX As Exception
            MsgBox(EX.Message)
        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Try
            If AxWinsock1.CtlState = MSWinsockLib.StateConstants.sckConnected Then
                ' Each test button repeats the same check-send-or-warn pattern, so a change to the
                ' connection check has to be made in all four handlers.
                AxWinsock1.SendData("#WX_RF_TEST")
            Else
                MsgBox("Network is not linked")
            End If
        Catch EX As Exception
            MsgBox(EX.Message)
        End Try
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Try
            If AxWinsock1.CtlState = MSWinsockLib.StateConstants.sckConnected Then
                AxWinsock1.SendData("#WX_IS_TEST")
            Else
                MsgBox("Network is not linked")
            End If
        Catch EX As Exception
            MsgBox(EX.Message)
        End Try
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' Only RichTextBox1 is cleared. The hex dump in TextBox5 and the EEPROM and TX_BUF arrays
        ' are left as they are.
        RichTextBox1.Clear()
    End Sub

End Class
