' Stand-in for the TNC device, which is not to be had here. It listens on 127.0.0.1 port 60000,
' serves one connection at a time and answers the setup program's commands from a 512-byte
' settings image held in memory, starting from a factory image of zero bytes.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module TncStandIn
    Const Header As String = "#HELLO"
    Const NoWeather As String = "c...s...g...t...r...p...h..b....."

    Dim image(511) As Byte

    ReadOnly TestReplies As New Dictionary(Of String, String) From {
        {"#GATE_RF_TEST", "GATE_RF_TEST: gateway beacon sent on RF"},
        {"#GATE_IS_TEST", "# GATE_IS_TEST: gateway beacon sent to APRS-IS"},
        {"#WX_RF_TEST", "WX_RF_TEST: weather beacon sent on RF"},
        {"#WX_IS_TEST", "# WX_IS_TEST: weather beacon sent to APRS-IS"}}

    Sub Main()
        Dim listener As New TcpListener(IPAddress.Loopback, 60000)
        listener.Start()
        Console.WriteLine("TNC stand-in listening on 127.0.0.1:60000")
        Do
            Using client = listener.AcceptTcpClient()
                Try
                    Serve(client)
                Catch ex As IOException
                    ' The setup program dropped the link.
                End Try
            End Using
        Loop
    End Sub

    ''' <summary>Answers the commands of one connection until either side closes it.</summary>
    Sub Serve(client As TcpClient)
        Dim stream = client.GetStream()
        Dim buffer(4095) As Byte
        Do
            Dim count = stream.Read(buffer, 0, buffer.Length)
            If count = 0 Then Return
            Dim request As New List(Of Byte)(buffer.Take(count))
            ' "#HELLO" alone asks for the image; Write sends the image right behind it.
            While Text(request).StartsWith(Header) AndAlso request.Count < Header.Length + 512 AndAlso client.Client.Poll(300000, SelectMode.SelectRead)
                count = stream.Read(buffer, 0, buffer.Length)
                If count = 0 Then Exit While
                request.AddRange(buffer.Take(count))
            End While
            Dim command = Text(request)
            Console.WriteLine("received " & If(request.Count > Header.Length AndAlso command.StartsWith(Header), Header & " with a " & (request.Count - Header.Length) & "-byte image", command))
            If command = Header Then
                Dim reply = Encoding.ASCII.GetBytes(Header).Concat(image).Concat(Encoding.ASCII.GetBytes(Status())).ToArray()
                stream.Write(reply, 0, reply.Length)
            ElseIf command.StartsWith(Header) AndAlso request.Count = Header.Length + 512 Then
                image = request.Skip(Header.Length).ToArray()
                Return
            ElseIf command = "#INSTALL" Then
                image = New Byte(511) {}
                Return
            ElseIf command = "#RESET" Then
                Return
            ElseIf TestReplies.ContainsKey(command) Then
                Dim reply = Encoding.ASCII.GetBytes(TestReplies(command) & vbCrLf)
                stream.Write(reply, 0, reply.Length)
            End If
        Loop
    End Sub

    Function Text(bytes As List(Of Byte)) As String
        Return Encoding.GetEncoding(28591).GetString(bytes.ToArray())
    End Function

    ''' <summary>The six status lines: firmware, server A, port, login state, weather, voltage.</summary>
    Function Status() As String
        Dim weather = If(image(292) = 0, NoWeather, Encoding.ASCII.GetString(image, 292, 33))
        Dim lines = {"TNC stand-in 1.0", String.Join(".", image.Skip(34).Take(4)), "14580", "0", weather, "12.0V"}
        Return String.Join(vbCrLf, lines) & vbCrLf
    End Function
End Module
