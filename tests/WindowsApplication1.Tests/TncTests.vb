''' <summary>The jobs that talk to the TNC, through Form1 against the stand-in on 127.0.0.1.</summary>
<Collection("TNC")>
Public Class TncTests
    ''' <summary>
    ''' Message expected when a job button is clicked with no TNC link: before connecting, or after
    ''' a job that drops the link.
    ''' </summary>
    Private Const NotLinked As String = "Network is not linked"

    ''' <summary>
    ''' Requires the Winsock control to report sckConnected after the click, so a test stops here
    ''' when its TNC is unreachable.
    ''' </summary>
    Private Shared Sub Connect(form As Form1)
        Click(form.Button5)
        Assert.Equal(MSWinsockLib.StateConstants.sckConnected, form.AxWinsock1.CtlState)
    End Sub

    ''' <summary>
    ''' Waits until Label62 leaves its placeholder, which the status reply replaces; the click must
    ''' return no message.
    ''' </summary>
    Private Shared Sub Read(form As Form1)
        Assert.Empty(Click(form.Button4, Function() form.Label62.Text <> " - - "))
    End Sub

    <Fact>
    Sub ConnectionFlipsTheCaptionAndAHostWithNoTncTimesOut()
        WithForm("127.0.0.1", Sub(form)
                                  Connect(form)
                                  Assert.Equal("Disconnect", form.Button5.Text)
                                  Click(form.Button5)
                                  Assert.Equal("Connection", form.Button5.Text)
                                  form.TextBox31.Text = "127.0.0.3"
                                  Assert.Equal({"Connection Timeout! Reopening TNC, reconnect!"}, Click(form.Button5))
                                  Assert.Equal("Connection", form.Button5.Text)
                              End Sub)
    End Sub

    <Fact>
    Sub ReadFillsTheFieldsStatusAndWeatherFromTheImage()
        WriteImage(SampleImage())
        Dim reply = Exchange("#HELLO")
        WithForm("127.0.0.1", Sub(form)
                                  Assert.Equal({NotLinked}, Click(form.Button4))
                                  Connect(form)
                                  Read(form)
                                  Assert.Equal("N0CALL", form.TextBox1.Text)
                                  Assert.Equal("9", form.TextBox2.Text)
                                  Assert.Equal({"192", "168", "1", "50"}, {form.TextBox60.Text, form.TextBox61.Text, form.TextBox62.Text, form.TextBox63.Text})
                                  ' The byte &H1A sits at offset 29: index 13 of the array copied
                                  ' at 16.
                                  Assert.Equal("1A", form.TextBox73.Text)
                                  ' Bytes 128 and 129 hold 1 and 44, high byte first: 1 × 256 + 44
                                  ' = 300.
                                  Assert.Equal("300", form.TextBox41.Text)
                                  Assert.Equal("2500.00N", form.TextBox43.Text)
                                  Assert.Equal("stand-in", form.TextBox13.Text)
                                  ' Server, port and link state come from the status text after
                                  ' the image in the reply, not from the image.
                                  Assert.Equal("127.0.0.1", form.Label63.Text)
                                  Assert.Equal("14580", form.Label64.Text)
                                  Assert.Equal("Linked server, unknown", form.Label79.Text)
                                  ' From c180s010g015t077r010p020h45b10132 at offset 292: 10 mph
                                  ' is about 4 m/s, (77 − 32) × 5 / 9 = 25 ℃, 10 hundredths of an
                                  ' inch is 2.54 mm, and b10132 shows as 1013.
                                  Assert.Equal("180 °", form.Label74.Text)
                                  Assert.Equal("010 mph / 4 m/s", form.Label75.Text)
                                  Assert.Equal("077 ℉ / 25 ℃", form.Label68.Text)
                                  Assert.Equal("010 (0.01 inch) / 2.54 mm", form.Label77.Text)
                                  Assert.Equal("45 %", form.Label67.Text)
                                  Assert.Equal("1013 Pa", form.Label66.Text)
                                  Assert.Equal(CStr(reply.Length), form.Label24.Text)
                                  ' Hex dump after the prefix: N0CALL, the zero at offset 6, then
                                  ' the 9 at offset 7.
                                  Assert.StartsWith("#HELLO" & vbCrLf & vbCrLf & "4E 30 43 41 4C 4C 00 09 ", form.TextBox6.Text)
                                  form.Label62.Text = " - - "
                                  ' Sends #HELLO through the Winsock control directly; the fields
                                  ' must still refill from the reply.
                                  Assert.Empty(Run(Sub() form.AxWinsock1.SendData("#HELLO"), Function() form.Label62.Text <> " - - "))
                                  Assert.Equal({"N0CALL", "2500.00N", "stand-in"}, {form.TextBox1.Text, form.TextBox43.Text, form.TextBox13.Text})
                              End Sub)
    End Sub

    <Fact>
    Sub WriteStoresThePackedImageAndReadShowsItAgain()
        WriteImage(SampleImage())
        Dim before As Byte() = Nothing
        WithForm("127.0.0.1", Sub(form)
                                  Connect(form)
                                  Read(form)
                                  form.TextBox60.Text = ""
                                  ' An emptied IP octet stops the write with its own message.
                                  Assert.Equal({"IP addresses must be completed"}, Click(form.Button6))
                                  form.TextBox60.Text = "192"
                                  form.TextBox10.Text = ""
                                  ' 0x90 is 144, where the position text sits in the image, so the
                                  ' empty TextBox10 is reported by its image address.
                                  Assert.Equal({"Parameters fill a mistake, re-write the modified" & vbCrLf & "Address： 0x90"}, Click(form.Button6))
                                  Click(form.Button5)
                                  ' Read past the form: the image still equals the sample, so
                                  ' neither refused write reached the TNC.
                                  before = ReadImage()
                                  Assert.Equal(SampleImage(), before)
                                  Connect(form)
                                  Read(form)
                                  form.TextBox1.Text = "N1CALL"
                                  form.TextBox41.Text = "1200"
                                  ' A valid write drops the link, so each later Read first needs a
                                  ' new connect.
                                  Assert.Equal({"TNC will automatically restart To reset, please link again"}, Click(form.Button6))
                                  Assert.Equal("Connection", form.Button5.Text)
                                  Dim packed = form.TextBox5.Text.Substring(6).Split({" "c, ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(h) Convert.ToByte(h, 16))
                                  Assert.Equal(packed, ReadImage())
                                  Connect(form)
                                  Read(form)
                                  Assert.Equal("N1CALL", form.TextBox1.Text)
                                  Assert.Equal("1200", form.TextBox41.Text)
                                  Assert.Equal("000 °", form.Label74.Text)
                              End Sub)
    End Sub

    <Fact>
    Sub FactoryAndResetReachTheTnc()
        WriteImage(SampleImage())
        WithForm("127.0.0.1", Sub(form)
                                  Connect(form)
                                  ' This job drops the link, so the click waits for the socket to
                                  ' leave sckConnected.
                                  Click(form.Button7, Function() form.AxWinsock1.CtlState <> MSWinsockLib.StateConstants.sckConnected)
                                  Assert.Equal({NotLinked}, Click(form.Button4))
                                  Click(form.Button5)
                                  Click(form.Button5)
                                  Read(form)
                                  ' The image now reads back zeroed: the first IP octet shows 0
                                  ' and no weather appears.
                                  Assert.Equal("0", form.TextBox60.Text)
                                  Assert.Equal(" - - ", form.Label74.Text)
                                  Click(form.Button1, Function() form.AxWinsock1.CtlState <> MSWinsockLib.StateConstants.sckConnected)
                                  Assert.Equal({NotLinked}, Click(form.Button1))
                              End Sub)
        Assert.Equal(New Byte(511) {}, ReadImage())
    End Sub

    <Fact>
    Sub TestBeaconRepliesAreLoggedAndServerLinesCanBeHidden()
        WithForm("127.0.0.1", Sub(form)
                                  Dim log = Function() form.RichTextBox1.Text
                                  Connect(form)
                                  Click(form.Button2, Function() log().Contains("GATE_RF_TEST"))
                                  Click(form.Button8, Function() log().Contains("GATE_IS_TEST"))
                                  Click(form.Button3, Function() log().Contains("WX_RF_TEST"))
                                  Click(form.Button9, Function() log().Contains("WX_IS_TEST"))
                                  Dim lines = form.RichTextBox1.Lines
                                  Assert.StartsWith("GATE_RF_TEST", lines(0))
                                  ' IS replies are logged after a date, time and two spaces; RF
                                  ' replies start the line.
                                  Assert.EndsWith("  # GATE_IS_TEST: gateway beacon sent to APRS-IS", lines(1))
                                  Assert.True(Date.TryParse(lines(1).Split({"  "}, StringSplitOptions.None)(0), Nothing))
                                  Assert.StartsWith("WX_RF_TEST", lines(2))
                                  Assert.Contains("# WX_IS_TEST", lines(3))
                                  form.CheckBox12.Checked = True
                                  Click(form.Button9)
                                  ' CheckBox12 hides the WX_IS reply; waiting for a second WX_RF
                                  ' line gives that earlier reply time to arrive before counting.
                                  Click(form.Button3, Function() form.RichTextBox1.Lines.Count(Function(l) l.StartsWith("WX_RF_TEST")) = 2)
                                  Assert.Equal(1, form.RichTextBox1.Lines.Count(Function(l) l.Contains("WX_IS_TEST")))
                                  Click(form.Button10)
                                  Assert.Equal("", form.RichTextBox1.Text)
                              End Sub)
    End Sub

    <Fact>
    Sub LoginOkNoWeatherShortMessagesAndABrokenStatus()
        WithForm("127.0.0.2", Sub(form)
                                  ' Status lines: firmware, server, port, login code 5, a weather
                                  ' line of dots only, and voltage.
                                  Answer(Hello("fw 2" & vbCrLf & "127.0.0.1" & vbCrLf & "14580" & vbCrLf & "5" & vbCrLf & "c...s...g...t...r...p...h..b....." & vbCrLf & "5.0V" & vbCrLf))
                                  Connect(form)
                                  Read(form)
                                  Assert.Equal("Linked server, successful login", form.Label79.Text)
                                  Assert.Equal(" - - ", form.Label75.Text)
                                  Assert.Equal("5.0V", form.Label62.Text)
                                  Click(form.Button5)
                                  ' A plain answer without the #HELLO prefix is logged after the
                                  ' date, time and two spaces.
                                  Answer("short reply")
                                  Connect(form)
                                  Click(form.Button2, Function() form.RichTextBox1.Text <> "")
                                  Assert.EndsWith("  short reply", form.RichTextBox1.Text)
                                  Assert.True(Date.TryParse(form.RichTextBox1.Text.Replace("  short reply", ""), Nothing))
                                  Click(form.Button5)
                                  Answer("OK")
                                  Connect(form)
                                  Assert.Empty(Click(form.Button2, Function() form.RichTextBox1.Text.EndsWith("OK")))
                                  Click(form.Button5)
                                  Answer(Hello("fw 3" & vbCrLf & "127.0.0.1"))
                                  Connect(form)
                                  ' Status cut after the server line: Read fails with the parse
                                  ' error at 0x18D (397), while Label3 still shows the firmware
                                  ' line.
                                  Assert.Equal({"Parameters fill a mistake, re-write the modified" & vbCrLf & "Address： 0x18D"}, Click(form.Button4, Function() False))
                                  Assert.Equal("fw 3", form.Label3.Text)
                              End Sub)
    End Sub
End Class
