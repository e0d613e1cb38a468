Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

''' <summary>Starts the TNC stand-in from stubs/ on 127.0.0.1 port 60000, unless one listens there already.</summary>
Public Class StandInFixture
    Implements IDisposable

    Private ReadOnly standIn As Process

    Public Sub New()
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TncStandIn.exe")
        standIn = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
        standIn.StandardOutput.ReadLine()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not standIn.HasExited Then standIn.Kill()
    End Sub
End Class

<CollectionDefinition("TNC")>
Public Class TncCollection
    Implements ICollectionFixture(Of StandInFixture)
End Class

''' <summary>Talks to a TNC directly, past the form: the stand-in on 127.0.0.1, or a scripted one on 127.0.0.2.</summary>
Module Tnc
    ReadOnly Latin1 As Encoding = Encoding.GetEncoding(28591)

    ''' <summary>Sends the request to the stand-in and returns all that it answers.</summary>
    Function Exchange(request As String) As Byte()
        Using client As New TcpClient("127.0.0.1", 60000) With {.ReceiveTimeout = 1000}
            Dim stream = client.GetStream()
            stream.Write(Latin1.GetBytes(request), 0, request.Length)
            Dim reply As New List(Of Byte)
            Dim buffer(4095) As Byte
            Try
                Dim count = stream.Read(buffer, 0, buffer.Length)
                While count > 0
                    reply.AddRange(buffer.Take(count))
                    count = stream.Read(buffer, 0, buffer.Length)
                End While
            Catch ex As IOException
                ' Nothing more within the timeout.
            End Try
            Return reply.ToArray()
        End Using
    End Function

    Function ReadImage() As Byte()
        Return Exchange("#HELLO").Skip(6).Take(512).ToArray()
    End Function

    Sub WriteImage(image As Byte())
        Exchange("#HELLO" & Latin1.GetString(image))
    End Sub

    ''' <summary>A settings image with every field that Write needs filled, and weather data.</summary>
    Function SampleImage() As Byte()
        Dim image(511) As Byte
        Dim put = Sub(offset As Integer, text As String) Latin1.GetBytes(text).CopyTo(image, offset)
        put(0, "N0CALL")
        image(7) = 9
        put(9, "12345")
        Dim bytes As Byte() = {192, 168, 1, 50, 255, 255, 255, 0, 192, 168, 1, 1, 0, &H1A, &H2B, &H3C, &H4D, &H5E, 127, 0, 0, 1}
        bytes.CopyTo(image, 16)
        image(128) = 1
        image(129) = 44
        put(144, "/2500.00N/12130.00E&stand-in")
        put(272, "/2500.00NW12130.00E_")
        put(292, "c180s010g015t077r010p020h45b10132")
        put(405, "/>/")
        Return image
    End Function

    ''' <summary>Plays the TNC on 127.0.0.2 port 60000 for one connection: answers its first request with the reply.</summary>
    Sub Answer(reply As String)
        Dim listener As New TcpListener(IPAddress.Parse("127.0.0.2"), 60000)
        listener.Start()
        Dim peer As New Thread(Sub()
                                   Using client = listener.AcceptTcpClient()
                                       listener.Stop()
                                       Dim stream = client.GetStream()
                                       Dim buffer(4095) As Byte
                                       stream.Read(buffer, 0, buffer.Length)
                                       stream.Write(Latin1.GetBytes(reply), 0, reply.Length)
                                       stream.Read(buffer, 0, buffer.Length)
                                   End Using
                               End Sub) With {.IsBackground = True}
        peer.Start()
    End Sub

    ''' <summary>A "#HELLO" reply with a factory image and the status text given.</summary>
    Function Hello(status As String) As String
        Return "#HELLO" & New String(Chr(0), 512) & status
    End Function
End Module
