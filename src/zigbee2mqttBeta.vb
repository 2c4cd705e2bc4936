' Keeps the latest MQTT payload for each of a fixed set of zigbee2mqtt topics and extracts single
' fields from it on request. Iniciar fills the topic list and, when not connected, configures and
' starts a managed client. Its Connected handler subscribes to each listed topic, and
' MessageReceived overwrites the matching element's text. Iniciar must run before reads, since
' Topics starts empty.
Imports MQTTnet
Imports MQTTnet.Client
Imports MQTTnet.Server
Imports MQTTnet.ManagedClient

Module zigbee2mqttBeta

    Dim MqttIp As String = System.Configuration.ConfigurationManager.AppSettings("MqttHost") ' DIRECCION IP DEL SERVIDOR MQTT
    Dim MqttPort As Integer = CInt(System.Configuration.ConfigurationManager.AppSettings("MqttPort")) ' PUERTO PARA EL SERVIDOR MQTT

    Dim factory As New MQTTnet.MqttFactory()
    Dim mqttClient As IManagedMqttClient = factory.CreateManagedMqttClient()
    Dim options As New ManagedMqttClientOptionsBuilder()

    Public Class zigbeeElement
        Public Valores As String
        ''' <summary>
        ''' Skips Ref plus two characters (closing quote and colon), then reads up to the next comma
        ''' or brace; e.g. {"temperature":21.5,…} with Ref "temperature" gives Ini 15, Lon 4, result
        ''' "21.5". A missing Ref yields "0".
        ''' </summary>
        Public Function GetValue(ByVal Ref As String) As String
            If Valores.Contains(Ref) Then
                Dim Ini As Integer = Valores.IndexOf(Ref) + Ref.Length + 2
                Dim Lon As Integer = Valores.IndexOfAny({","c, "}"c}, Ini) - Ini
                ' Mid is 1-based, hence Ini + 1.
                Return Mid(Valores, Ini + 1, Lon)
            End If
            Return "0"
        End Function
        Public Sub Update(ByVal Val As String)
            Valores = Val
        End Sub
    End Class
    Dim Topics As New SortedList(Of String, zigbeeElement)

    Public Sub Iniciar()
        ' Clearing first lets repeated calls rebuild the list without duplicate-key errors from
        ' Add.
        Topics.Clear()
        Topics.Add("zigbee2mqtt/PIR_1", New zigbeeElement)
        Topics.Add("zigbee2mqtt/Temp-Hume_1", New zigbeeElement)

        If Not mqttClient.IsConnected Then
            Dim clientOptions As New MqttClientOptionsBuilder()
            clientOptions.WithClientId("Web")
            clientOptions.WithTcpServer(MqttIp, MqttPort)
            options.WithClientOptions(clientOptions.Build())

            AddHandler mqttClient.Disconnected, AddressOf Disconnected
            AddHandler mqttClient.Connected, AddressOf Connected
            AddHandler mqttClient.ApplicationMessageReceived, AddressOf MessageReceived

            ' Not awaited; subscriptions happen later in Connected.
            Call mqttClient.StartAsync(options.Build())
        End If
    End Sub

    Private Sub MessageReceived(ByVal sender As Object, ByVal v As MqttApplicationMessageReceivedEventArgs)
        ' Payloads on unlisted topics are ignored; each payload replaces the previous one.
        If Topics.ContainsKey(v.ApplicationMessage.Topic) Then
            Dim Val As String = v.ApplicationMessage.ConvertPayloadToString()
            Topics(v.ApplicationMessage.Topic).Update(Val)
        End If
    End Sub

    Private Async Sub MqttFinalizar()
        Await mqttClient.StopAsync
    End Sub

    Private Async Sub Connected(ByVal sender As Object, ByVal v As MqttClientConnectedEventArgs)
        For I = 0 To Topics.Count - 1
            Await mqttClient.SubscribeAsync(New TopicFilterBuilder().WithTopic(Topics.Keys(I)).Build())
        Next
    End Sub

    Public Async Sub Disconnected(ByVal sender As Object, ByVal v As MQTTnet.Client.MqttClientDisconnectedEventArgs)
    End Sub

End Module
