' Stand-in for MQTTnet 2.7's managed MQTT client: a small MQTT 3.1.1 client over TCP that connects with its client
' id, keeps the link alive with PINGREQ, subscribes (QoS 0), raises an event for each PUBLISH received, and after a
' drop reconnects with the configured delay and subscribes again to every topic it was asked for.
Imports System.IO
Imports System.Net.Sockets
Imports MQTTnet.Client

Namespace MQTTnet.ManagedClient

    ''' <summary>
    ''' MQTTnet's managed client interface also has PublishAsync and UnsubscribeAsync; here messages
    ''' can only be received, and subscriptions can only be added or replaced.
    ''' </summary>
    Public Interface IManagedMqttClient
        ReadOnly Property IsConnected As Boolean
        Event Connected As EventHandler(Of MqttClientConnectedEventArgs)
        Event Disconnected As EventHandler(Of MqttClientDisconnectedEventArgs)
        Event ApplicationMessageReceived As EventHandler(Of MqttApplicationMessageReceivedEventArgs)
        Function StartAsync(options As ManagedMqttClientOptions) As Task
        Function StopAsync() As Task
        Function SubscribeAsync(ParamArray topicFilters As TopicFilter()) As Task
    End Interface

    ''' <summary>
    ''' MQTTnet's managed options also carry a storage for pending outgoing messages, which has no
    ''' counterpart here.
    ''' </summary>
    Public Class ManagedMqttClientOptions
        Public Property ClientOptions As MqttClientOptions
        Public Property AutoReconnectDelay As TimeSpan = TimeSpan.FromSeconds(5)
    End Class

    Public Class ManagedMqttClientOptionsBuilder
        Private ReadOnly _options As New ManagedMqttClientOptions()

        Public Function WithClientOptions(options As MqttClientOptions) As ManagedMqttClientOptionsBuilder
            _options.ClientOptions = options
            Return Me
        End Function

        Public Function Build() As ManagedMqttClientOptions
            If _options.ClientOptions Is Nothing Then Throw New InvalidOperationException("Client options are required.")
            Return _options
        End Function
    End Class

    Friend Class ManagedMqttClient
        Implements IManagedMqttClient

        Private Shared ReadOnly ConnectTimeout As TimeSpan = TimeSpan.FromSeconds(10)

        Private ReadOnly _subscriptions As New List(Of TopicFilter)
        Private ReadOnly _writeLock As New Object()
        Private _options As ManagedMqttClientOptions
        Private _stopSignal As ManualResetEvent
        Private _thread As Thread
        Private _client As TcpClient
        Private _stream As NetworkStream
        Private _pingTimer As Timer
        Private _connected As Boolean
        Private _sessionPresent As Boolean
        Private _lastReceived As DateTime
        Private _packetId As Integer

        Public Event Connected As EventHandler(Of MqttClientConnectedEventArgs) Implements IManagedMqttClient.Connected
        Public Event Disconnected As EventHandler(Of MqttClientDisconnectedEventArgs) Implements IManagedMqttClient.Disconnected
        Public Event ApplicationMessageReceived As EventHandler(Of MqttApplicationMessageReceivedEventArgs) Implements IManagedMqttClient.ApplicationMessageReceived

        Public ReadOnly Property IsConnected As Boolean Implements IManagedMqttClient.IsConnected
            Get
                Return _connected
            End Get
        End Property

        ' Returns at once; the connection is made (and remade) on a background thread.
        Public Function StartAsync(options As ManagedMqttClientOptions) As Task Implements IManagedMqttClient.StartAsync
            If options Is Nothing OrElse options.ClientOptions Is Nothing Then Return Task.FromException(New ArgumentNullException(NameOf(options)))
            If _thread IsNot Nothing Then Return Task.FromException(New InvalidOperationException("The managed client is already started."))
            _options = options
            Dim stopSignal As New ManualResetEvent(False)
            _stopSignal = stopSignal
            _thread = New Thread(Sub() Run(stopSignal)) With {.IsBackground = True, .Name = "MQTT client"}
            _thread.Start()
            Return Task.CompletedTask
        End Function

        Public Function StopAsync() As Task Implements IManagedMqttClient.StopAsync
            Dim thread As Thread = _thread
            If thread Is Nothing Then Return Task.CompletedTask
            _thread = Nothing
            _stopSignal.Set()
            If _connected Then
                Try
                    Send(&HE0, New Byte() {})
                Catch ex As Exception
                End Try
            End If
            CloseConnection()
            Return Task.Run(Sub() thread.Join())
        End Function

        ' The filters are kept and sent again after every reconnect; while disconnected they wait for the next
        ' connection, so this never fails.
        Public Function SubscribeAsync(ParamArray topicFilters As TopicFilter()) As Task Implements IManagedMqttClient.SubscribeAsync
            If topicFilters Is Nothing Then Return Task.FromException(New ArgumentNullException(NameOf(topicFilters)))
            SyncLock _subscriptions
                For Each f As TopicFilter In topicFilters
                    _subscriptions.RemoveAll(Function(s) s.Topic = f.Topic)
                    _subscriptions.Add(f)
                Next
            End SyncLock
            If _connected AndAlso topicFilters.Length > 0 Then
                Try
                    SendSubscribe(topicFilters)
                Catch ex As Exception
                    ' The reader notices the broken link and reconnects.
                End Try
            End If
            Return Task.CompletedTask
        End Function

        Private Sub Run(stopSignal As ManualResetEvent)
            Do Until stopSignal.WaitOne(0)
                Dim wasConnected As Boolean = False
                Dim failure As Exception = Nothing
                Try
                    Connect()
                    wasConnected = True
                    Try
                        RaiseEvent Connected(Me, New MqttClientConnectedEventArgs(_sessionPresent))
                    Catch ex As Exception
                    End Try
                    ReceivePackets()
                Catch ex As Exception
                    failure = ex
                End Try
                _connected = False
                CloseConnection()
                Try
                    RaiseEvent Disconnected(Me, New MqttClientDisconnectedEventArgs(wasConnected, failure))
                Catch ex As Exception
                End Try
                stopSignal.WaitOne(_options.AutoReconnectDelay)
            Loop
        End Sub

        ' TCP connect, CONNECT (clean session) and CONNACK, then the kept subscriptions and the keep-alive timer.
        Private Sub Connect()
            Dim o As MqttClientOptions = _options.ClientOptions
            Dim client As New TcpClient()
            _client = client
            Try
                ' The link is plain TCP only, while MQTTnet can also connect over TLS or WebSocket
                ' channels.
                If Not client.ConnectAsync(o.Server, o.Port).Wait(ConnectTimeout) Then Throw New IOException("Connecting to the broker timed out.")
            Catch ex As AggregateException
                Throw ex.InnerException
            End Try
            client.NoDelay = True
            _stream = client.GetStream()

            Dim keepAlive As Integer = CInt(o.KeepAlivePeriod.TotalSeconds)
            Dim body As New List(Of Byte)
            body.AddRange(EncodeString("MQTT"))
            ' Protocol level 4 (MQTT 3.1.1) is fixed here, while MQTTnet lets the client options
            ' choose the protocol version.
            body.Add(4)
            ' The clean-session flag is always set and no user name, password or will is sent,
            ' whereas MQTTnet takes these from the client options.
            body.Add(&H2)
            body.Add(CByte(keepAlive >> 8))
            body.Add(CByte(keepAlive And &HFF))
            body.AddRange(EncodeString(o.ClientId))
            Send(&H10, body.ToArray())

            _stream.ReadTimeout = CInt(ConnectTimeout.TotalMilliseconds)
            Dim header As Byte
            Dim connAck As Byte() = ReadPacket(header)
            If header >> 4 <> 2 OrElse connAck.Length < 2 Then Throw New IOException("The broker did not answer with CONNACK.")
            If connAck(1) <> 0 Then Throw New IOException("The broker refused the connection (return code " & connAck(1) & ").")
            _stream.ReadTimeout = Timeout.Infinite
            _sessionPresent = (connAck(0) And 1) = 1
            _lastReceived = DateTime.UtcNow
            _connected = True

            Dim kept As TopicFilter()
            SyncLock _subscriptions
                kept = _subscriptions.ToArray()
            End SyncLock
            If kept.Length > 0 Then SendSubscribe(kept)
            If keepAlive > 0 Then _pingTimer = New Timer(AddressOf Ping, keepAlive, keepAlive * 1000, keepAlive * 1000)
        End Sub

        Private Sub ReceivePackets()
            Do
                Dim header As Byte
                Dim body As Byte() = ReadPacket(header)
                _lastReceived = DateTime.UtcNow
                If header >> 4 = 3 Then ReceivePublish(header, body)
                ' SUBACK and PINGRESP need no answer.
            Loop
        End Sub

        Private Sub ReceivePublish(header As Byte, body As Byte())
            Dim qos As Integer = (header >> 1) And 3
            Dim topicLength As Integer = (CInt(body(0)) << 8) Or body(1)
            Dim topic As String = Text.Encoding.UTF8.GetString(body, 2, topicLength)
            Dim position As Integer = 2 + topicLength
            If qos > 0 Then
                ' A QoS 2 message is delivered without the PUBREC reply the protocol requires,
                ' unlike MQTTnet, which completes the QoS 2 exchange with the broker.
                If qos = 1 Then Send(&H40, New Byte() {body(position), body(position + 1)})
                position += 2
            End If
            Dim payload(body.Length - position - 1) As Byte
            Array.Copy(body, position, payload, 0, payload.Length)
            Dim message As New MqttApplicationMessage With {
                .Topic = topic,
                .Payload = payload,
                .QualityOfServiceLevel = CType(qos, MqttQualityOfServiceLevel),
                .Retain = (header And 1) = 1}
            Try
                RaiseEvent ApplicationMessageReceived(Me, New MqttApplicationMessageReceivedEventArgs(_options.ClientOptions.ClientId, message))
            Catch ex As Exception
            End Try
        End Sub

        ' Sends PINGREQ; a broker silent for one and a half keep-alive periods counts as gone.
        Private Sub Ping(state As Object)
            Dim keepAlive As Integer = CInt(state)
            If (DateTime.UtcNow - _lastReceived).TotalSeconds > keepAlive * 1.5 Then
                CloseConnection()
                Return
            End If
            Try
                Send(&HC0, New Byte() {})
            Catch ex As Exception
            End Try
        End Sub

        Private Sub SendSubscribe(filters As TopicFilter())
            _packetId = _packetId Mod 65535 + 1
            Dim body As New List(Of Byte) From {CByte(_packetId >> 8), CByte(_packetId And &HFF)}
            For Each f As TopicFilter In filters
                body.AddRange(EncodeString(f.Topic))
                body.Add(CByte(f.QualityOfServiceLevel))
            Next
            Send(&H82, body.ToArray())
        End Sub

        Private Sub CloseConnection()
            _connected = False
            Dim timer As Timer = _pingTimer
            _pingTimer = Nothing
            If timer IsNot Nothing Then timer.Dispose()
            Dim client As TcpClient = _client
            _client = Nothing
            If client IsNot Nothing Then client.Close()
        End Sub

        ' One control packet: fixed header byte, remaining length (variable-length integer), body.
        Private Sub Send(header As Byte, body As Byte())
            Dim packet As New List(Of Byte) From {header}
            Dim length As Integer = body.Length
            Do
                Dim digit As Integer = length Mod 128
                length \= 128
                If length > 0 Then digit = digit Or 128
                packet.Add(CByte(digit))
            Loop While length > 0
            packet.AddRange(body)
            SyncLock _writeLock
                Dim stream As NetworkStream = _stream
                If stream Is Nothing Then Throw New IOException("Not connected.")
                stream.Write(packet.ToArray(), 0, packet.Count)
            End SyncLock
        End Sub

        Private Function ReadPacket(ByRef header As Byte) As Byte()
            header = ReadOneByte()
            Dim length As Integer = 0
            Dim multiplier As Integer = 1
            Do
                Dim b As Byte = ReadOneByte()
                length += (b And 127) * multiplier
                If (b And 128) = 0 Then Exit Do
                multiplier *= 128
                If multiplier > 128 * 128 * 128 Then Throw New IOException("Malformed remaining length.")
            Loop
            Dim body(length - 1) As Byte
            Dim done As Integer = 0
            While done < length
                Dim n As Integer = _stream.Read(body, done, length - done)
                If n = 0 Then Throw New IOException("The broker closed the connection.")
                done += n
            End While
            Return body
        End Function

        Private Function ReadOneByte() As Byte
            Dim b As Integer = _stream.ReadByte()
            If b < 0 Then Throw New IOException("The broker closed the connection.")
            Return CByte(b)
        End Function

        Private Shared Function EncodeString(value As String) As Byte()
            Dim bytes As Byte() = Text.Encoding.UTF8.GetBytes(value)
            Dim result(bytes.Length + 1) As Byte
            result(0) = CByte(bytes.Length >> 8)
            result(1) = CByte(bytes.Length And &HFF)
            bytes.CopyTo(result, 2)
            Return result
        End Function

    End Class

End Namespace
