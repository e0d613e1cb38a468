' Handles each block of bytes the Winsock control delivers: when the first six bytes read
' "#HELLO", the next 512 bytes are taken as an EEPROM image and any remaining bytes as status
' text, and both are shown in TextBox6. Fixed EEPROM offsets are then written into the settings
' controls, and the status text's CRLF-separated lines are split into labels, including a
' fixed-column weather record. Any other packet is appended to RichTextBox1 as log text. RX,
' EEPROM, STATUS, STATUS_TXT and WX_TXT are form-level fields that this handler overwrites on
' every "#HELLO" packet. Any exception is caught and reported in a message box together with the
' current value of j, shown in hex.
Partial Public Class Form1

    Private Sub AxWinsock1_DataArrival(ByVal sender As System.Object, ByVal e As AxMSWinsockLib.DMSWinsockControlEvents_DataArrivalEvent) Handles AxWinsock1.DataArrival
        Dim statusLen As Integer
        ' j is set to an offset before each EEPROM read so that the Catch message can report where
        ' decoding stopped. It is 0 for non-"#HELLO" packets.
        Dim ch1 As String, i, j, len1 As Integer
        'ensure error received data
        Try
            len1 = AxWinsock1.BytesReceived
            ' RX is resized to upper bound len1 before GetData fills it with the bytes waiting on
            ' the socket.
            ReDim RX(len1)
            AxWinsock1.GetData(RX)
            ch1 = ""
            ' Reads at most the first six bytes to compare with "#HELLO". When len1 is 0 the loop
            ' has no iterations, so ch1 stays empty and the packet takes the log branch.
            For i = 0 To Math.Min(5, len1 - 1)
                ch1 = ch1 & Chr(RX(i))
            Next
            If ch1 = "#HELLO" Then
                Label24.Text = CStr(len1)
                TextBox6.Text = ch1
                j = 6
                ' Copies RX(6..517) into EEPROM(0..511), so this relies on the packet carrying at
                ' least 518 bytes.
                For i = 0 To 511
                    EEPROM(i) = RX(j)
                    j = j + 1
                    ' Starts a new line before every 16-byte row. At i = 0 both this and the
                    ' 128-byte test fire, so the dump starts two lines below "#HELLO".
                    If (i Mod 16 = 0) Then
                        TextBox6.Text = TextBox6.Text & vbCrLf
                    End If
                    ' Adds a blank line before each 128-byte block, at i = 0, 128, 256 and 384.
                    If (i Mod 128 = 0) Then
                        TextBox6.Text = TextBox6.Text & vbCrLf
                    End If
                    '09022711-改正EEPROM顯示不滿2位數時無補0
                    Select Case EEPROM(i)
                        Case Is > 15
                            TextBox6.Text = TextBox6.Text & Hex(EEPROM(i)) & " "
                        Case Else
                            TextBox6.Text = TextBox6.Text & "0" & Hex(EEPROM(i)) & " "

                    End Select
                Next
                TextBox6.Text = TextBox6.Text & vbCrLf & vbCrLf
                'status message
                statusLen = len1 - 512 - 6
                ReDim STATUS(statusLen)
                STATUS_TXT = ""
                j = 518
                For i = 0 To statusLen - 1
                    STATUS(i) = RX(j)
                    j = j + 1

                    STATUS_TXT = STATUS_TXT & Chr(STATUS(i))
                    TextBox6.Text = TextBox6.Text & Chr(STATUS(i))
                Next
                '----------------START------------
                j = 16
                ' Bytes 16 to 27 are shown as decimal numbers.
                TextBox60.Text = EEPROM(j)
                j = j + 1
                TextBox61.Text = EEPROM(j)
                j = j + 1
                TextBox62.Text = EEPROM(j)
                j = j + 1
                TextBox63.Text = EEPROM(j)
                j = j + 1
                TextBox64.Text = EEPROM(j)
                j = j + 1
                TextBox65.Text = EEPROM(j)
                j = j + 1
                TextBox66.Text = EEPROM(j)
                j = j + 1
                TextBox67.Text = EEPROM(j)
                j = j + 1
                TextBox68.Text = EEPROM(j)
                j = j + 1
                TextBox69.Text = EEPROM(j)
                j = j + 1
                TextBox70.Text = EEPROM(j)
                j = j + 1
                TextBox71.Text = EEPROM(j)
                j = j + 1
                ' Bytes 28 to 33 are shown in hex without padding, so 5 shows as "5", unlike the
                ' dump above.
                TextBox72.Text = Hex(EEPROM(j))
                j = j + 1
                TextBox73.Text = Hex(EEPROM(j))
                j = j + 1
                TextBox74.Text = Hex(EEPROM(j))
                j = j + 1
                TextBox75.Text = Hex(EEPROM(j))
                j = j + 1
                TextBox76.Text = Hex(EEPROM(j))
                j = j + 1
                TextBox77.Text = Hex(EEPROM(j))

                ' Bytes 0 to 6 form a text of at most 7 characters that ends at the first zero
                ' byte.
                j = 0
                TextBox1.Text = ""
                Do
                    If EEPROM(j) = 0 Then
                        Exit Do
                    End If
                    TextBox1.Text = TextBox1.Text & Chr(EEPROM(j))
                    j = j + 1
                Loop Until (j > 6)

                j = 7
                ' Byte 7 is shown as a decimal number. Byte 8 is not read by this handler.
                TextBox2.Text = EEPROM(j)

                ' Bytes 9 to 15 form a text of at most 7 characters that ends at the first zero
                ' byte.
                j = 9
                TextBox3.Text = ""
                Do
                    If EEPROM(j) = 0 Then
                        Exit Do
                    End If
                    TextBox3.Text = TextBox3.Text & Chr(EEPROM(j))
                    j = j + 1
                Loop Until (j > 15)

                j = 46
                ' For this and the other flag bytes below, any nonzero value checks the box and
                ' only 0 clears it.
                If EEPROM(j) = 0 Then
                    CheckBox16.Checked = False
                Else
                    CheckBox16.Checked = True
                End If

                ' Bytes 64 to 126 form a text of at most 63 characters that ends at the first
                ' zero.
                j = 64
                TextBox39.Text = ""
                Do
                    If EEPROM(j) = 0 Then
                        Exit Do
                    End If
                    TextBox39.Text = TextBox39.Text & Chr(EEPROM(j))
                    j = j + 1
                Loop Until (j > 126)

                '----------------GPS START------------
                j = 34
                ' Bytes 34 to 45 fill twelve text boxes with decimal values.
                TextBox35.Text = EEPROM(j)
                j = j + 1
                TextBox36.Text = EEPROM(j)
                j = j + 1
                TextBox37.Text = EEPROM(j)
                j = j + 1
                TextBox38.Text = EEPROM(j)
                j = j + 1
                TextBox52.Text = EEPROM(j)
                j = j + 1
                TextBox53.Text = EEPROM(j)
                j = j + 1
                TextBox54.Text = EEPROM(j)
                j = j + 1
                TextBox55.Text = EEPROM(j)
                j = j + 1
                TextBox56.Text = EEPROM(j)
                j = j + 1
                TextBox57.Text = EEPROM(j)
                j = j + 1
                TextBox58.Text = EEPROM(j)
                j = j + 1
                TextBox59.Text = EEPROM(j)
                j = 47
                ' Byte 47 picks between two radio buttons: 0 selects RadioButton6 and any other
                ' value selects RadioButton7.
                If EEPROM(j) = 0 Then
                    RadioButton6.Select()
                Else
                    RadioButton7.Select()
                End If

                j = 48
                If EEPROM(j) = 0 Then
                    CheckBox15.Checked = False
                Else
                    CheckBox15.Checked = True
                End If
                j = 49
                If EEPROM(j) = 0 Then
                    CheckBox14.Checked = False
                Else
                    CheckBox14.Checked = True
                End If

                '------------daylight saving mark----------------------
                j = 135
                ' Byte 135 is shown as a decimal number.
                TextBox40.Text = EEPROM(j)

                '----------------PSK A START------------
                j = 128
                ' Each pair of bytes is read high byte first, e.g. bytes 128 = 1 and 129 = 44 give
                ' 1 * 256 + 44 = 300.
                TextBox41.Text = EEPROM(j) * 256 + EEPROM(j + 1)
                TextBox42.Text = EEPROM(j + 2) * 256 + EEPROM(j + 3)

                j = 132
                ' A byte at or above the combo box's item count throws here. The Catch then
                ' reports address 0x84.
                ComboBox2.SelectedIndex = EEPROM(j)
                j = 133
                ' ch1 holds the byte as text, and the comparison with 0 converts it back to a
                ' number.
                ch1 = EEPROM(j)
                If ch1 = 0 Then
                    CheckBox9.Checked = False
                Else
                    CheckBox9.Checked = True
                End If

                ' Byte 144 is a single character. Bytes 145 to 152 are read as a fixed 8-character
                ' field with no zero stop, so zero bytes are copied into the text as Chr(0).
                j = 144
                TextBox10.Text = Chr(EEPROM(j))
                j = 145
                TextBox43.Text = ""
                Do
                    TextBox43.Text = TextBox43.Text & Chr(EEPROM(j))
                    j = j + 1
                Loop Until (j > 152)

                j = 153
                ' Byte 153 is a single character, followed by a fixed 9-character field from bytes
                ' 154 to 162.
                TextBox11.Text = Chr(EEPROM(j))
                j = 154
                TextBox9.Text = ""
                Do
                    TextBox9.Text = TextBox9.Text & Chr(EEPROM(j))
                    j = j + 1
                Loop Until (j > 162)

                j = 163
                ' Byte 163 is a single character, followed by a text of up to 76 characters from
                ' bytes 164 to 239 that ends at the first zero.
                TextBox12.Text = Chr(EEPROM(j))
                j = 164
                TextBox13.Text = ""
                Do
                    If EEPROM(j) = 0 Then
                        Exit Do
                    End If
                    TextBox13.Text = TextBox13.Text & Chr(EEPROM(j))
                    j = j + 1
                Loop Until (j > 239)

                j = 52
                ch1 = EEPROM(j)
                If ch1 = 0 Then
                    CheckBox19.Checked = False
                Else
                    CheckBox19.Checked = True
                End If

                '-----------------------
                j = 264
                ch1 = EEPROM(j)
                If ch1 = 0 Then
                    CheckBox20.Checked = False
                Else
                    CheckBox20.Checked = True
                End If
                j = 263
                ' Byte 263 is shown as a decimal number, read after the flag at 264.
                TextBox45.Text = EEPROM(j)
                '----------------PSK B START------------

                j = 256
                ' A second block mirrors the layout at 128: two high-byte-first values at 256 to
                ' 259, a combo index at 260 and a flag at 261.
                TextBox26.Text = EEPROM(j) * 256 + EEPROM(j + 1)
                TextBox25.Text = EEPROM(j + 2) * 256 + EEPROM(j + 3)

                j = 260
                ComboBox3.SelectedIndex = EEPROM(j)
                j = 261
                ch1 = EEPROM(j)
                If ch1 = 0 Then
                    CheckBox5.Checked = False
                Else
                    CheckBox5.Checked = True
                End If

                '-----------------------
                j = 267
                ch1 = EEPROM(j)
                If ch1 = 0 Then
                    CheckBox3.Checked = False
                Else
                    CheckBox3.Checked = True
                End If
                '-----------------------
                j = 272
                ' Bytes 272 to 291 repeat the character and fixed-field layout used at 144 to 163:
                ' a single character, 8 characters, a single character, 9 characters and a single
                ' character.
                TextBox46.Text = Chr(EEPROM(j))
                j = 273
                TextBox24.Text = ""
                Do
                    TextBox24.Text = TextBox24.Text & Chr(EEPROM(j))
                    j = j + 1
                Loop Until (j > 280)

                j = 281
                TextBox47.Text = Chr(EEPROM(j))
                j = 282
                TextBox7.Text = ""
                Do
                    TextBox7.Text = TextBox7.Text & Chr(EEPROM(j))
                    j = j + 1
                Loop Until (j > 290)

                j = 291
                TextBox48.Text = Chr(EEPROM(j))
                ' Bytes 325 to 381 form a text of up to 57 characters that ends at the first zero.
                j = 325
                TextBox44.Text = ""
                Do
                    If EEPROM(j) = 0 Then
                        Exit Do
                    End If
                    TextBox44.Text = TextBox44.Text & Chr(EEPROM(j))
                    j = j + 1
                Loop Until (j > 381)


                j = 384
                ComboBox4.SelectedIndex = EEPROM(j)
                j = 385
                ComboBox6.SelectedIndex = EEPROM(j)
                j = 387
                ch1 = EEPROM(j)
                If ch1 = 0 Then
                    ' Byte 387: 0 selects RadioButton8 and any other value selects RadioButton9.
                    RadioButton8.Checked = True
                Else
                    RadioButton9.Checked = True
                End If

                '--------------------------
                j = 388
                ch1 = EEPROM(j)

                ' Values 0 to 3 each select one of four radio buttons. Any other value leaves the
                ' current selection as it was.
                Select Case ch1
                    Case 0
                        RadioButton10.Checked = True
                    Case 1
                        RadioButton11.Checked = True
                    Case 2
                        RadioButton4.Checked = True
                    Case 3
                        RadioButton17.Checked = True

                End Select

                '--------------------------
                j = 389
                ch1 = EEPROM(j)

                If ch1 = 0 Then
                    CheckBox1.Checked = False
                Else
                    CheckBox1.Checked = True
                End If
                '--------------------------
                j = 390
                ch1 = EEPROM(j)
                If ch1 = 0 Then
                    CheckBox4.Checked = False
                Else
                    CheckBox4.Checked = True
                End If
                '--------------------------
                j = 391
                ch1 = EEPROM(j)
                If ch1 = 0 Then
                    CheckBox6.Checked = False
                Else
                    CheckBox6.Checked = True
                End If
                '--------------------------
                j = 392
                ComboBox1.SelectedIndex = EEPROM(j)
                j = 393
                ch1 = EEPROM(j)
                If ch1 = 0 Then
                    CheckBox10.Checked = False
                Else
                    CheckBox10.Checked = True
                End If
                '--------------------------
                j = 394
                ch1 = EEPROM(j)
                If ch1 = 0 Then
                    CheckBox2.Checked = False
                Else
                    CheckBox2.Checked = True
                End If
                '-----------------------

                j = 395
                ch1 = EEPROM(j)
                If ch1 = 0 Then
                    CheckBox8.Checked = False
                Else
                    CheckBox8.Checked = True
                End If

                j = 51
                ch1 = EEPROM(j)

                ' Byte 51 has three choices. Values above 2 change nothing.
                Select Case ch1
                    Case 0
                        RadioButton26.Checked = True
                    Case 1
                        RadioButton27.Checked = True
                    Case 2
                        RadioButton28.Checked = True

                End Select

                j = 396
                ch1 = EEPROM(j)

                ' Byte 396 has two choices. Values above 1 change nothing.
                Select Case ch1
                    Case 0
                        RadioButton15.Checked = True
                    Case 1
                        RadioButton16.Checked = True


                End Select


                j = 400
                ' Bytes 400 and 401 form a 16-bit value, high byte first.
                TextBox49.Text = EEPROM(j) * 256 + EEPROM(j + 1)


                j = 402
                ch1 = EEPROM(j)

                ' Byte 402 has four choices. Values above 3 change nothing.
                Select Case ch1
                    Case 0
                        RadioButton1.Checked = True
                    Case 1
                        RadioButton2.Checked = True
                    Case 2
                        RadioButton3.Checked = True
                    Case 3
                        RadioButton5.Checked = True
                End Select

                j = 403
                TextBox4.Text = EEPROM(j)

                j = 404
                ' Byte 404 is a combo index and throws like the others if it is out of range.
                ComboBox5.SelectedIndex = EEPROM(j)

                j = 398
                ch1 = EEPROM(j)
                If ch1 = 0 Then
                    CheckBox18.Checked = False
                Else
                    CheckBox18.Checked = True
                End If

                j = 409
                ch1 = EEPROM(j)
                If ch1 = 0 Then
                    CheckBox17.Checked = False
                Else
                    CheckBox17.Checked = True
                End If

                j = 410
                ch1 = EEPROM(j)
                If ch1 = 0 Then
                    RadioButton23.Checked = True
                Else
                    RadioButton22.Checked = True
                End If

                j = 411
                TextBox16.Text = EEPROM(j)

                j = 412
                ch1 = EEPROM(j)
                If ch1 = 0 Then
                    RadioButton25.Checked = True
                Else
                    RadioButton24.Checked = True
                End If

                j = 413
                TextBox18.Text = EEPROM(j)

                j = 405
                ' Bytes 405 to 407 are single characters.
                TextBox14.Text = Chr(EEPROM(j))
                j = 406
                TextBox50.Text = Chr(EEPROM(j))
                j = 407
                TextBox51.Text = Chr(EEPROM(j))
                j = 408
                ch1 = EEPROM(j)
                If ch1 = 0 Then
                    CheckBox7.Checked = False
                Else
                    CheckBox7.Checked = True
                End If

                ' Bytes 432 to 495 form a text of up to 64 characters that ends at the first zero.
                j = 432
                TextBox8.Text = ""
                Do
                    If EEPROM(j) = 0 Then
                        Exit Do
                    End If
                    TextBox8.Text = TextBox8.Text & Chr(EEPROM(j))
                    j = j + 1
                Loop Until (j > 495)

                j = 397
                ch1 = EEPROM(j)
                If ch1 = 0 Then
                    CheckBox11.Checked = False
                Else
                    CheckBox11.Checked = True
                End If


                '^^^^^^^^^^^^^^^^status parse^^^^^^^^^^^^20140301^^^^^^^^^^^^^^^^^^
                Dim idx As Integer = 1
                Dim idx1 As Integer
                ' Each status line runs up to the next CRLF. InStr is 1-based, and idx = idx1 + 2
                ' skips the CR and LF, e.g. for "AB" & vbNewLine & "C" the first InStr gives 3,
                ' Mid gives "AB" and the next search starts at 5. If a CRLF is missing, InStr
                ' returns 0, the length becomes negative and Mid throws. The Catch then reports j,
                ' which by now holds 397 (0x18D).
                idx1 = InStr(idx, STATUS_TXT, vbNewLine)
                Label3.Text = Microsoft.VisualBasic.Mid(STATUS_TXT, idx, idx1 - idx)
                idx = idx1 + 2
                idx1 = InStr(idx, STATUS_TXT, vbNewLine)
                Label63.Text = Microsoft.VisualBasic.Mid(STATUS_TXT, idx, idx1 - idx)
                idx = idx1 + 2
                idx1 = InStr(idx, STATUS_TXT, vbNewLine)
                Label64.Text = Microsoft.VisualBasic.Mid(STATUS_TXT, idx, idx1 - idx)
                idx = idx1 + 2
                idx1 = InStr(idx, STATUS_TXT, vbNewLine)

                Label65.Text = Microsoft.VisualBasic.Mid(STATUS_TXT, idx, idx1 - idx)
                ' The fourth status line is shown as a successful login only when it is exactly
                ' "5". CheckBox13 picks only the wording of the message.
                ch1 = Label65.Text
                If CheckBox13.Checked Then
                    If ch1 = "5" Then
                        Label79.Text = "Server is connected，Login OK"
                    Else
                        Label79.Text = "Server is connected，Login Fail"
                    End If
                Else

                    If ch1 = "5" Then
                        Label79.Text = "Linked server, successful login"
                    Else
                        Label79.Text = "Linked server, unknown"
                    End If

                End If


                idx = idx1 + 2
                idx1 = InStr(idx, STATUS_TXT, vbNewLine)
                ' The fifth status line is a fixed-column weather record read with 1-based Mid
                ' positions.
                WX_TXT = Microsoft.VisualBasic.Mid(STATUS_TXT, idx, idx1 - idx)

                ch1 = Mid(WX_TXT, 2, 3)
                ' Three dots in columns 2 to 4 mean there are no readings, so every weather label
                ' is set to a placeholder.
                If ch1 = "..." Then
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
                    ch1 = Mid(WX_TXT, 6, 3)
                    ' Converts mph to m/s as mph * 1.61 * 1000 / 3600, truncated, e.g. 10 gives
                    ' 4.47 and shows 4. Val returns 0 for text that is not numeric.
                    Label75.Text = ch1 & " mph / " & CStr(Int(Val(ch1) * 1.61 * 1000 / 3600)) & " m/s"
                    ch1 = Mid(WX_TXT, 10, 3)
                    Label76.Text = ch1 & " mph / " & CStr(Int(Val(ch1) * 1.61 * 1000 / 3600)) & " m/s"
                    ch1 = Mid(WX_TXT, 14, 3)
                    ' Converts Fahrenheit to Celsius with Int, which rounds down, e.g. 77 gives 25
                    ' but 20 gives -6.67 and shows -7.
                    Label68.Text = ch1 & " ℉ / " & CStr(Int((Val(ch1) - 32) / 1.8)) & " ℃"
                    ch1 = Mid(WX_TXT, 18, 3)
                    ' The field is in hundredths of an inch and each unit is 0.254 mm, e.g. 100
                    ' gives 25.4 mm.
                    Label77.Text = ch1 & " (0.01 inch) / " & CStr(Val(ch1) * 0.254) & " mm"
                    ch1 = Mid(WX_TXT, 22, 3)
                    Label78.Text = ch1 & " (0.01 inch) / " & CStr(Val(ch1) * 0.254) & " mm"
                    Label67.Text = Mid(WX_TXT, 26, 2) & " %"
                    ' Columns 26 and 27 hold humidity, and columns 29 to 32 hold the value shown
                    ' with " Pa".
                    Label66.Text = Mid(WX_TXT, 29, 4) & " Pa"
                End If
                idx = idx1 + 2
                idx1 = InStr(idx, STATUS_TXT, vbNewLine)
                ' The sixth status line is shown as is.
                Label62.Text = Microsoft.VisualBasic.Mid(STATUS_TXT, idx, idx1 - idx)
                '^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^^

            Else
                ch1 = ""
                Dim k As Integer
                ' One character is built per byte, so Len(ch1) equals len1.
                For k = 0 To len1 - 1
                    ch1 = ch1 & Chr(RX(k))
                Next
                ' 02283112 - display inside richTextBox1
                If Len(ch1) < 20 Then
                    ' Packets shorter than 20 characters are logged with a timestamp, and the
                    ' handler returns before the prefix check.
                    RichTextBox1.AppendText(Now & "  ")
                    RichTextBox1.AppendText(ch1)
                    Return
                End If
                '-------------------
                If Microsoft.VisualBasic.Mid(ch1, 1, 2) = "# " Then
                    '02283845
                    If CheckBox12.Checked Then
                        Return
                    End If
                    RichTextBox1.AppendText(Now & "  ")
                    RichTextBox1.AppendText(ch1)
                Else
                    ' Any other packet is appended without a timestamp or line break.
                    RichTextBox1.AppendText(ch1)
                End If
            End If
        Catch ex As Exception
            ' j is the last offset assigned before the failure, shown in hex. Inside the dump and
            ' status copy loops it is an RX index rather than an EEPROM offset.
            MsgBox("Parameters fill a mistake, re-write the modified" & vbCrLf & "Address： 0x" & Hex(j))
        End Try
    End Sub


End Class
