' Stand-in for the MS Winsock ActiveX control (AxMSWinsockLib.AxWinsock and
' MSWinsockLib.StateConstants), which needs COM and Windows. It does real TCP with
' System.Net.Sockets and has only the members that Form1 uses.
Imports System.ComponentModel
Imports System.Net.Sockets
Imports System.Threading
Imports System.Windows.Forms

Namespace MSWinsockLib
    Public Enum StateConstants
        sckClosed = 0
        sckConnected = 7
    End Enum
End Namespace

Namespace AxMSWinsockLib
    Public Class DMSWinsockControlEvents_DataArrivalEvent
    End Class

    Public Class AxWinsock
        Inherits Control
        Implements ISupportInitialize

        Private client As TcpClient
        Private linked As Boolean
        Private ReadOnly received As New List(Of Byte)

        ''' <summary>Raised on the form's UI thread when bytes wait to be read.</summary>
        Public Event DataArrival(sender As Object, e As DMSWinsockControlEvents_DataArrivalEvent)

        Public Property RemoteHost As String
        Public Property RemotePort As Integer
        Public Property OcxState As AxHost.State

        Public ReadOnly Property CtlState As MSWinsockLib.StateConstants
            Get
                Return If(linked, MSWinsockLib.StateConstants.sckConnected, MSWinsockLib.StateConstants.sckClosed)
            End Get
        End Property

        Public ReadOnly Property BytesReceived As Integer
            Get
                SyncLock received
                    Return received.Count
                End SyncLock
            End Get
        End Property

        ''' <summary>Connects at once; a host that cannot be reached throws.</summary>
        Public Sub Connect()
            Close()
            Dim socket As New TcpClient()
            socket.Connect(RemoteHost, RemotePort)
            client = socket
            linked = True
            Dim reader As New Thread(AddressOf Receive) With {.IsBackground = True}
            reader.Start(socket)
        End Sub

        Public Sub Close()
            linked = False
            If client IsNot Nothing Then client.Close()
            client = Nothing
            SyncLock received
                received.Clear()
            End SyncLock
        End Sub

        ''' <summary>Sends a String (one byte a character) or a Byte array.</summary>
        Public Sub SendData(data As Object)
            Dim bytes As Byte() = If(TypeOf data Is String, System.Text.Encoding.Default.GetBytes(CStr(data)), DirectCast(data, Byte()))
            client.GetStream().Write(bytes, 0, bytes.Length)
        End Sub

        ''' <summary>Hands over every byte received so far as a Byte array and empties the buffer.</summary>
        Public Sub GetData(ByRef data As Object)
            SyncLock received
                data = received.ToArray()
                received.Clear()
            End SyncLock
        End Sub

        Private Sub Receive(state As Object)
            Dim socket = DirectCast(state, TcpClient)
            Dim buffer(8191) As Byte
            Try
                Do
                    Dim count = socket.GetStream().Read(buffer, 0, buffer.Length)
                    If count = 0 Then Exit Do
                    SyncLock received
                        received.AddRange(buffer.Take(count))
                    End SyncLock
                    BeginInvoke(New Action(AddressOf OnDataArrival))
                Loop
            Catch ex As Exception
                ' Closed on this side.
            End Try
            If client Is socket Then linked = False
        End Sub

        Private Sub OnDataArrival()
            If BytesReceived > 0 Then RaiseEvent DataArrival(Me, New DMSWinsockControlEvents_DataArrivalEvent())
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
