Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Public Class FrmFinder
    ''' <summary>
    ''' UDP port of the listener, the sender bind, the broadcast target and the endpoints below.
    ''' </summary>
    Private Const port As Integer = 4111

    Private receivingClient As UdpClient

    Private sendingClient As UdpClient

    Private receivingThread As Thread

    Private Delegate Sub ReceiverDelegate()

    Private closingApp As Boolean

    Public epserver As EndPoint

    Private Sub FrmFinder_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' IPAddress.Any accepts datagrams on every local interface at this port.
        epserver = New IPEndPoint(IPAddress.Any, port)

        dgClient = New UdpClient()

        ' Sets the socket receive buffer to 64 KB (65536 bytes).
        dgClient.Client.ReceiveBufferSize = 65536

        Console.WriteLine(vbCrLf + "Executing:   receivingClient.ExclusiveAddressUse = False")
        dgClient.ExclusiveAddressUse = False

        Console.WriteLine(vbCrLf + "Executing:   receivingClient.Client.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReuseAddress, True)")
        dgClient.Client.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReuseAddress, True)

        Console.WriteLine(vbCrLf + "Executing:   receivingClient.Client.Bind(epserver)")
        ' ExclusiveAddressUse and ReuseAddress only take effect if set before Bind. They let
        ' sendingClient bind the same port 4111 afterwards.
        dgClient.Client.Bind(epserver)

        dgClient.BeginReceive(New AsyncCallback(AddressOf UDPRecv), Nothing)

        InitializeSender()
    End Sub

#Region "- variables -"

    ' end point that will hold the RRW ip.port
    Public RRWEndPoint As IPEndPoint = New IPEndPoint(IPAddress.Any, port)

    ' end point that will hold the site ip/port (so that we can reply to various VIPAS units)
    Public SiteEndPoint As IPEndPoint = New IPEndPoint(IPAddress.Any, port)

    ' the UdpClient class allows us to debug and monitor the data flowing through a port
    Public dgClient As UdpClient

    Private ReadOnly UDPReadLock As New Object

    ' allows us to stop and start the receive process for individual messages
    Private UDPSyncResult As IAsyncResult

    ' allows the state object to be defined if needed on the call back to the UDPRecv function
    Private UDPState As New Object

#End Region

    ''' <summary>
    ''' Async callback that runs on a pool thread, not the UI thread, so it must not touch TextBox1
    ''' or other controls directly.
    ''' </summary>
    Public Sub UDPRecv(ByVal ar As IAsyncResult)

        ' added lock so that the data and the RRWEndPoint/SiteEndPoint variables are processed in step
        ' with one another for the calling object
        ' but it is set to ignore access conflicts (threads timing out at the same time)
        Dim bytesRec As Byte() = New Byte() {}
        SyncLock UDPReadLock
            Try
                ' EndReceive overwrites SiteEndPoint with the sender's address, so reading it
                ' under the same lock keeps it paired with these bytes.
                bytesRec = dgClient.EndReceive(ar, SiteEndPoint)
            Catch ex As ObjectDisposedException
                ' do nothing and fall through to the finally block to get back into it to handle future UDP calls
            Finally
                Try
                    ' Re-arming in Finally keeps the listen loop going even when the previous
                    ' receive failed. Once FormClosing has closed dgClient, this throws and is
                    ' swallowed, which is what ends the loop.
                    UDPSyncResult = dgClient.BeginReceive(New AsyncCallback(AddressOf UDPRecv), UDPState)
                Catch ex As Exception
                    ' do nothing
                End Try
            End Try
        End SyncLock

        ' if data is received on the UDP RRW port (01:02:30:03)
        If bytesRec.Length > 0 Then

            ' Only reached when a datagram arrived. A failed EndReceive leaves the initial empty
            ' array.
            Console.WriteLine("Rec Len: " & bytesRec.Length.ToString)

            ' data is assumed to be a string of ASCII characters for the time being
            Dim RcvMsg As String = Encoding.UTF8.GetString(bytesRec)

            ' the sub writes the data to the terminal and can be used to analyse it to grab out specific commadns
            Console.WriteLine("received: " & RcvMsg)

        End If

    End Sub

    Private Sub DataReceived(ByVal recvMsg As String)
        Console.WriteLine("DataReceived: " & recvMsg)
    End Sub

    Private Sub InitializeSender()
        Try
            Console.WriteLine(vbCrLf + "Executing:   sendingClient = New UdpClient()")
            sendingClient = New UdpClient()

            sendingClient.ExclusiveAddressUse = False

            Console.WriteLine(vbCrLf + "Executing:   sendingClient.Client.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReuseAddress, True)")
            sendingClient.Client.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReuseAddress, True)

            Console.WriteLine(vbCrLf + "Executing:   sendingClient.Client.Bind(epserver)")
            ' Binds to the same address and port as dgClient, which only succeeds because both
            ' sockets allow address reuse.
            sendingClient.Client.Bind(epserver)

            Console.WriteLine(vbCrLf + "Executing:   sendingClient.EnableBroadcast = True")
            'Set Broadcast Mode to TRUE
            sendingClient.EnableBroadcast = True

        Catch e As Exception
            Console.WriteLine("Message: {0}", e.Message)
        End Try

    End Sub

    Private Sub InitializeReceiver()
        Try
            Console.WriteLine(vbCrLf + "Executing:   receivingClient = New UdpClient()")
            receivingClient = New UdpClient()

            Console.WriteLine(vbCrLf + "Executing:   receivingClient.ExclusiveAddressUse = False")
            receivingClient.ExclusiveAddressUse = False

            Console.WriteLine(vbCrLf + "Executing:   receivingClient.Client.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReuseAddress, True)")
            receivingClient.Client.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReuseAddress, True)

            Console.WriteLine(vbCrLf + "Executing:   receivingClient.Client.Bind(epserver)")
            receivingClient.Client.Bind(epserver)

            ' Creates a ThreadStart object, using the Receiver() method
            Console.WriteLine(vbCrLf + "Executing:   Dim start As ThreadStart = New ThreadStart(AddressOf Receiver)")
            Dim start As ThreadStart = New ThreadStart(AddressOf Receiver)

            ' Creates a thread to run the Receiver() method
            Console.WriteLine(vbCrLf + "Executing:   receivingThread = New Thread(start)")
            receivingThread = New Thread(start)

            ' Sets the thread to background, so that the thread will be properly terminated when the program exits
            Console.WriteLine(vbCrLf + "Executing:   receivingThread.IsBackground = True")
            receivingThread.IsBackground = True

            'Executes the receivingThread.
            Console.WriteLine(vbCrLf + "Executing:   receivingThread.Start()")
            receivingThread.Start()

        Catch e As Exception
            Console.WriteLine("Message: {0}", e.Message)
        End Try

    End Sub

    Private Sub Receiver()

        ' Receiving receivingThread
        Dim remoteIpEndPoint As IPEndPoint = New IPEndPoint(IPAddress.Any, port)

        While True

            Console.WriteLine(vbCrLf + "Waiting to receive")
            ' Blocks until a datagram arrives and overwrites remoteIpEndPoint with the sender, so
            ' closingApp is only checked after each receive returns.
            Dim data As [Byte]() = receivingClient.Receive(remoteIpEndPoint)

            If data.Length = 0 Then
                Return
            End If

            Dim returnData As String = Encoding.UTF8.GetString(data)

            Console.WriteLine(vbCrLf + "From: " + remoteIpEndPoint.Address.ToString() + "   Received: " + returnData)
            Dim length As Integer = data.Length
            Dim IP_Counter As Integer = 0

            Console.WriteLine(Hex(data(0)))
            Console.WriteLine(Hex(data(1)))
            Console.WriteLine(Hex(data(2)))
            Console.WriteLine(Hex(data(3)))

            If closingApp = True Then
                Return
            End If

        End While
    End Sub

#Region "Find button click event"

    Private Sub FrmFinder_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        closingApp = True
        ' Closing completes the pending BeginReceive, so UDPRecv runs one last time with
        ' EndReceive throwing ObjectDisposedException and bytesRec left empty.
        dgClient.Close()
        sendingClient.Close()
    End Sub

    Private Sub Btn_Find_Click(sender As Object, e As EventArgs) Handles Btn_Find.Click
        'Realistically, you can't sendbroadcast message from the same IP and port that you're listening to. 
        'Therefore server and client has to be different application. I tested this by sending a message to 
        'a different machine, and it got received. But the loopback is not working.
        ' The address is the broadcast_address setting, shipped as 255.255.255.255.
        Dim broadcastEndPoint As IPEndPoint = _
            New IPEndPoint(IPAddress.Parse(GarvoNex.ReadSettingsValue("broadcast_address")), port)

        ' The four discovery bytes FF 04 02 FB, whatever the code page.
        Dim data As Byte() = New Byte() {&HFF, &H4, &H2, &HFB}

        ' Goes to that address on the listening port. A broadcast relies on EnableBroadcast having
        ' been set in InitializeSender.
        sendingClient.Send(data, data.Length, broadcastEndPoint)
    End Sub

#End Region

End Class
