' Runs the connection tab of a form that talks to a remote device over one Winsock control,
' AxWinsock1, which Button5 opens and closes and which Button7 and Button1 use to send text
' commands. Button5's caption doubles as the connect/disconnect state, and CLEAN runs around each
' of these socket actions. A checkbox swaps every caption between English and Chinese. Length
' labels track the text in four boxes. Link handlers build web lookup addresses from the callsign
' in TextBox1 plus a suffix box and hand them to shell commands.
Partial Public Class Form1

    Friend WithEvents Button4 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents TextBox31 As TextBox
    Friend WithEvents CheckBox13 As CheckBox
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TextBox44 As TextBox
    Friend WithEvents TextBox45 As TextBox
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents TextBox40 As TextBox
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents Label32 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents TextBox39 As TextBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Button5 As Button
    ''' <summary>
    ''' This is the only socket on the form, and every send checks its CtlState for sckConnected
    ''' first, so sends go through this one control.
    ''' </summary>
    Friend WithEvents AxWinsock1 As AxMSWinsockLib.AxWinsock
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents TabPage7 As TabPage
    Friend WithEvents GroupBox19 As GroupBox
    Friend WithEvents Label61 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents Label54 As Label
    Friend WithEvents GroupBox18 As GroupBox
    Friend WithEvents Label58 As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents Label60 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label25 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents Label73 As Label
    Friend WithEvents Label72 As Label
    Friend WithEvents Label71 As Label
    Friend WithEvents Label70 As Label
    Friend WithEvents Label69 As Label
    Friend WithEvents Label80 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Label85 As Label
    Friend WithEvents Label86 As Label


    ''' <summary>
    ''' The caption is the only toggle state, so renaming Button5 elsewhere would flip which branch
    ''' the next click takes.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        Try
            If Button5.Text = "Connection" Then
                ' If the control is already connected while the caption still says
                ' "Connection", nothing changes and no second connect is attempted.
                If (AxWinsock1.CtlState = MSWinsockLib.StateConstants.sckConnected) Then Exit Sub
                ' The host is taken as typed and is not checked here, while the port is fixed, so
                ' only the address can be changed from the form.
                AxWinsock1.RemoteHost = TextBox31.Text
                AxWinsock1.RemotePort = 60000
                AxWinsock1.Connect()
                ' The caption becomes "Disconnect" as soon as Connect has been called, without
                ' reading CtlState, so the next click closes the socket whether or not the
                ' connection finished.
                Button5.Text = "Disconnect"
                CLEAN()
            Else
                ' Close and a caption reset are all the Else branch needs, and they return the
                ' toggle to its starting point for the next click.
                AxWinsock1.Close()
                Button5.Text = "Connection"
                CLEAN()
            End If
        Catch ex As Exception
            ' Any exception from either branch lands here with the same message, even one from
            ' Close or CLEAN. The socket is closed and the caption reset so the next click tries a
            ' fresh connect, but CLEAN is not called on this path.
            MsgBox("Connection Timeout! Reopening TNC, reconnect!")
            AxWinsock1.Close()
            Button5.Text = "Connection"
        End Try

    End Sub


    Private Sub TextBox39_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox39.TextChanged
        ' Len gives an Integer that is converted to text when assigned to Text, so "ABC" shows "3"
        ' and an empty box shows "0".
        Label80.Text = Len(TextBox39.Text)
    End Sub

    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        ' The address is passed to explorer as an argument, and explorer opens it with whatever
        ' handler is registered for web links.
        Shell("explorer http://APRS.HELLOCQ.NET", vbMinimizedFocus)
    End Sub

    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        Shell("explorer http://aprs.is", vbMinimizedFocus)
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' ws is late-bound through CreateObject, so the run call below is resolved only at runtime
        ' and fails there if the shell object cannot be created.
        ws = CreateObject("wscript.shell")
        ' Both parts are percent-escaped before joining, so a space or "&" in a box cannot split
        ' the query. For example, "AB1CD" and "9" give "call=a%2FAB1CD-9", and %2F is an escaped
        ' "/".
        Dim httpstring As String = "http://aprs.fi/#!call=a%2F" & Uri.EscapeDataString(TextBox1.Text) & "-" & Uri.EscapeDataString(TextBox40.Text) & "&timerange=3600&tail=3600"
        ws.run("iexplore.exe " & httpstring)
    End Sub
    ''' <summary>
    ''' This form-level field is shared and overwritten by each link handler, and nothing else here
    ''' reads it.
    ''' </summary>
    Dim ws As Object

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ws = CreateObject("wscript.shell")
        ' This uses the same callsign and TextBox40 suffix as the previous link but asks for the
        ' raw-packet view without a time range.
        Dim httpstring As String = "http://aprs.fi/?c=raw&call=" & Uri.EscapeDataString(TextBox1.Text) & "-" & Uri.EscapeDataString(TextBox40.Text)
        ws.run("iexplore.exe " & httpstring)
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ws = CreateObject("wscript.shell")
        ' This matches the TextBox40 map link except that the suffix comes from TextBox45, so two
        ' suffixes of one base callsign can be looked up.
        Dim httpstring As String = "http://aprs.fi/#!call=a%2F" & Uri.EscapeDataString(TextBox1.Text) & "-" & Uri.EscapeDataString(TextBox45.Text) & "&timerange=3600&tail=3600"
        ws.run("iexplore.exe " & httpstring)
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        ws = CreateObject("wscript.shell")
        Dim httpstring As String = "http://aprs.fi/?c=raw&call=" & Uri.EscapeDataString(TextBox1.Text) & "-" & Uri.EscapeDataString(TextBox45.Text)
        ws.run("iexplore.exe " & httpstring)
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        ws = CreateObject("wscript.shell")
        ' Here the escaped callsign and suffix form a path segment rather than a query value, so
        ' escaping also stops a "/" from adding a path level.
        Dim httpstring As String = "http://aprs.fi/weather/" & Uri.EscapeDataString(TextBox1.Text) & "-" & Uri.EscapeDataString(TextBox45.Text)
        ws.run("iexplore.exe " & httpstring)
    End Sub


    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.TextChanged
        ' This works like the TextBox39 counter, showing the character count as text, with an
        ' empty box giving "0".
        Label85.Text = Len(TextBox13.Text)

    End Sub

    Private Sub TextBox44_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox44.TextChanged
        Label86.Text = Len(TextBox44.Text)

    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged
        ' This is the third counter of the same kind, for TextBox8.
        Label83.Text = Len(TextBox8.Text)

    End Sub

    Private Sub CheckBox13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox13.CheckedChanged
        ' Each branch rewrites the same set of captions, so toggling any number of times always
        ' leaves one consistent language. Checked gives English and unchecked gives Chinese.
        If (CheckBox13.Checked = True) Then

            Button4.Text = "Read"
            Button6.Text = "Write"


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

            ' This caption is a full warning sentence rather than a title, and the Chinese branch
            ' sets a matching one.
            GroupBox2.Text = "Warning: Please keep clear of the network, and the IP address is correct."
            Button7.Text = "Factory"
            Button1.Text = "Reset"

            Label29.Text = "IP"
            Label30.Text = "Mask"
            Label31.Text = "Gateway"
            Label32.Text = "MAC"

        Else


            ' The space inside these two-character captions is part of the text and spreads the
            ' characters on the buttons.
            Button4.Text = "读 取"
            Button6.Text = "写 入"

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

            ' "IP" and "MAC" are the same in both branches, and they are reassigned only to keep
            ' the two branches parallel.
            Label29.Text = "IP"
            Label30.Text = "掩码"
            Label31.Text = "网关"
            Label32.Text = "MAC"


        End If
    End Sub

    ''' <summary>
    ''' Sends "#INSTALL" only when the socket is connected, and CLEAN runs first whatever the state.
    ''' An exception from SendData is shown in a message box.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Try
            CLEAN()

            If (AxWinsock1.CtlState = MSWinsockLib.StateConstants.sckConnected) Then
                AxWinsock1.SendData("#INSTALL")
            Else
                MsgBox("Network is not linked")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This mirrors Button7 but sends "#RESET". CLEAN runs before the state check even when the
    ''' socket is down, and an exception from SendData is shown as its message.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            CLEAN()
            If (AxWinsock1.CtlState = MSWinsockLib.StateConstants.sckConnected) Then
                AxWinsock1.SendData("#RESET")
            Else
                MsgBox("Network is not linked")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
