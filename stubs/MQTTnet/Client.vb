' Stand-in for MQTTnet 2.7's MQTTnet.Client namespace: the client options (client id, broker host and port,
' keep-alive) with their builder, and the connected/disconnected event arguments.
Namespace MQTTnet.Client

    ''' <summary>
    ''' Only client id, host, port and keep-alive exist here; MQTTnet's client options also hold
    ''' credentials, the clean-session flag, protocol version, TLS settings and a will message.
    ''' </summary>
    Public Class MqttClientOptions
        Public Property ClientId As String = Guid.NewGuid().ToString("N")
        Public Property Server As String
        Public Property Port As Integer = 1883
        Public Property KeepAlivePeriod As TimeSpan = TimeSpan.FromSeconds(15)
    End Class

    Public Class MqttClientOptionsBuilder
        Private ReadOnly _options As New MqttClientOptions()

        Public Function WithClientId(clientId As String) As MqttClientOptionsBuilder
            _options.ClientId = clientId
            Return Me
        End Function

        Public Function WithTcpServer(server As String, Optional port As Integer? = Nothing) As MqttClientOptionsBuilder
            _options.Server = server
            _options.Port = If(port, 1883)
            Return Me
        End Function

        Public Function Build() As MqttClientOptions
            If String.IsNullOrEmpty(_options.Server) Then Throw New InvalidOperationException("A TCP server is required.")
            Return _options
        End Function
    End Class

    Public Class MqttClientConnectedEventArgs
        Inherits EventArgs

        Public Sub New(isSessionPresent As Boolean)
            Me.IsSessionPresent = isSessionPresent
        End Sub

        Public ReadOnly Property IsSessionPresent As Boolean
    End Class

    Public Class MqttClientDisconnectedEventArgs
        Inherits EventArgs

        Public Sub New(clientWasConnected As Boolean, exception As Exception)
            Me.ClientWasConnected = clientWasConnected
            Me.Exception = exception
        End Sub

        Public ReadOnly Property ClientWasConnected As Boolean
        Public ReadOnly Property Exception As Exception
    End Class

End Namespace
