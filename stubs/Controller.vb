' A stand-in for the FENRATRA controller, not the device: it keeps the device's state, answers the
' desktop's HTTP/JSON calls from that state, changes it on each POST, counts the timers of running,
' unpaused processes, and answers the Finder's UDP discovery datagram by broadcast, as a device would.
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports Newtonsoft.Json.Linq

Public Class Controller

    Public Const FinderPort As Integer = 4111
    Public Const FinderAddress As String = "127.0.0.2"
    Public ReadOnly State As JObject
    Public ReadOnly Address As String
    Private ReadOnly Listener As New HttpListener
    Private ReadOnly Finder As UdpClient
    Private ReadOnly User As String
    Private ReadOnly Password As String
    Private LastTick As Date = Now

    ''' <summary>Serves http://address/ from the state file; with a user name, only to its Basic credentials.</summary>
    Public Sub New(address As String, stateFile As String, Optional user As String = "", Optional password As String = "")
        State = JObject.Parse(File.ReadAllText(stateFile))
        Me.User = user
        Me.Address = address
        Me.Password = password
        Listener.Prefixes.Add("http://" & address & "/")
        If user <> "" Then Listener.AuthenticationSchemes = AuthenticationSchemes.Basic
        Listener.Start()
        Listener.BeginGetContext(AddressOf OnRequest, Nothing)

        Finder = New UdpClient()
        Finder.Client.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReuseAddress, True)
        Finder.EnableBroadcast = True
        Finder.Client.Bind(New IPEndPoint(IPAddress.Parse(FinderAddress), FinderPort))
        Finder.BeginReceive(AddressOf OnDatagram, Nothing)
    End Sub

    Public Sub [Stop]()
        Listener.Close()
        Finder.Close()
    End Sub

    Private Sub OnRequest(ar As IAsyncResult)
        Dim context As HttpListenerContext
        Try
            context = Listener.EndGetContext(ar)
            Listener.BeginGetContext(AddressOf OnRequest, Nothing)
        Catch ex As Exception
            Return ' closed
        End Try
        Dim reply As JToken = Nothing
        Dim identity = TryCast(context.User?.Identity, HttpListenerBasicIdentity)
        If User = "" OrElse (identity IsNot Nothing AndAlso identity.Name = User AndAlso identity.Password = Password) Then
            Dim body As String = New StreamReader(context.Request.InputStream).ReadToEnd()
            Try
                reply = Answer(context.Request.HttpMethod, context.Request.Url.AbsolutePath, body)
            Catch ex As Exception
                reply = Nothing
            End Try
            context.Response.StatusCode = If(reply Is Nothing, 404, 200)
        Else
            context.Response.StatusCode = 401
            context.Response.AddHeader("WWW-Authenticate", "Basic realm=""FENRATRA""")
        End If
        Dim bytes As Byte() = Encoding.UTF8.GetBytes(If(reply?.ToString(), ""))
        context.Response.ContentType = "application/json"
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.Close()
    End Sub

    ''' <summary>The reply to one call, Nothing for a call that the device does not know.</summary>
    Public Function Answer(method As String, path As String, body As String) As JToken
        SyncLock State
            CountTimers()
            Dim part As String() = path.Trim("/"c).Split("/"c)
            If part(0) <> "api" Then Return Nothing
            Dim n As Integer = If(part.Length > 2, CInt(part(2)), 0)
            If method = "POST" Then
                Dim data As JObject = JObject.Parse(body)
                Select Case part(1)
                    Case "output" : State("output")(n) = If(CBool(data("on")), 1, 0)
                    Case "alarm" : State("alarm") = CBool(data("on"))
                    Case "estop"
                        If Not CBool(data("estop")) Then Return Nothing
                        For Each p As JObject In State("process")
                            p("running") = False
                            p("paused") = False
                        Next
                        State("output") = New JArray(State("output").Select(Function(o) 0))
                    Case "process"
                        Dim p As JToken = State("process")(n)
                        For Each change As JProperty In data.Properties()
                            If Not {"running", "paused", "current_state"}.Contains(change.Name) Then Return Nothing
                            p(change.Name) = change.Value
                        Next
                    Case Else : Return Nothing
                End Select
                Return Poll()
            End If
            Select Case part(1) & If(part.Length > 3, "/" & part(3), "")
                Case "poll" : Return Poll()
                Case "device", "system" : Return State(part(1))
                Case "process" : Return New JObject From {{"name", State("process")(n)("name")}, {"states", State("process")(n)("states")}}
                Case "process/timer" : Return New JArray(State("process")(n)("timer_names").Select(Function(t) New JObject From {{"name", t}}))
                Case "temp", "din", "output" : Return New JObject From {{"name", State(part(1) & "_names")(n)}}
            End Select
            Return Nothing
        End SyncLock
    End Function

    Private Function Poll() As JObject
        Return New JObject From {
            {"alarm", New JObject From {{"on", State("alarm")}}},
            {"temp", State("temp")}, {"setpoint", State("setpoint")}, {"din", State("din")}, {"output", State("output")},
            {"process", New JArray(State("process").Select(Function(p) New JObject From {
                {"running", p("running")}, {"paused", p("paused")}, {"current_state", p("current_state")}, {"timers", p("timers")}}))}}
    End Function

    ''' <summary>Adds the tenths of a second gone by to the timers of each running, unpaused process.</summary>
    Private Sub CountTimers()
        Dim tenths As Integer = CInt(Math.Floor((Now - LastTick).TotalMilliseconds / 100))
        LastTick = LastTick.AddMilliseconds(tenths * 100)
        For Each p As JObject In State("process")
            If CBool(p("running")) AndAlso Not CBool(p("paused")) Then
                p("timers") = New JArray(p("timers").Select(Function(t) CInt(t) + tenths))
            End If
        Next
    End Sub

    ''' <summary>Answers the discovery datagram FF 04 02 FB with the device's type and name, broadcast on the loopback at the sender's port.</summary>
    Private Sub OnDatagram(ar As IAsyncResult)
        Dim sender As New IPEndPoint(IPAddress.Any, 0)
        Dim data As Byte()
        Try
            data = Finder.EndReceive(ar, sender)
            Finder.BeginReceive(AddressOf OnDatagram, Nothing)
        Catch ex As ObjectDisposedException
            Return
        End Try
        If data.SequenceEqual(New Byte() {&HFF, &H4, &H2, &HFB}) Then
            Dim reply As Byte() = Encoding.UTF8.GetBytes(State("device")("type").ToString() & " " & State("device")("name").ToString())
            Finder.Send(reply, reply.Length, New IPEndPoint(IPAddress.Parse("127.255.255.255"), sender.Port))
        End If
    End Sub

End Class
