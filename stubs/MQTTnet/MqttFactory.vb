' Stand-in for MQTTnet 2.7's root namespace: the factory of managed clients, application messages, the
' message-received event arguments and topic filters.
Imports MQTTnet.ManagedClient

Namespace MQTTnet

    Public Class MqttFactory
        Public Function CreateManagedMqttClient() As IManagedMqttClient
            Return New ManagedMqttClient()
        End Function
    End Class

    Public Enum MqttQualityOfServiceLevel
        AtMostOnce = 0
        AtLeastOnce = 1
        ExactlyOnce = 2
    End Enum

    Public Class MqttApplicationMessage
        Public Property Topic As String
        Public Property Payload As Byte()
        Public Property QualityOfServiceLevel As MqttQualityOfServiceLevel
        Public Property Retain As Boolean

        ' The payload read as UTF-8 text (Nothing when there is no payload).
        Public Function ConvertPayloadToString() As String
            If Payload Is Nothing Then Return Nothing
            Return Text.Encoding.UTF8.GetString(Payload)
        End Function
    End Class

    Public Class MqttApplicationMessageReceivedEventArgs
        Inherits EventArgs

        Public Sub New(clientId As String, applicationMessage As MqttApplicationMessage)
            Me.ClientId = clientId
            Me.ApplicationMessage = applicationMessage
        End Sub

        Public ReadOnly Property ClientId As String
        Public ReadOnly Property ApplicationMessage As MqttApplicationMessage
    End Class

    Public Class TopicFilter
        Public Sub New(topic As String, qualityOfServiceLevel As MqttQualityOfServiceLevel)
            Me.Topic = topic
            Me.QualityOfServiceLevel = qualityOfServiceLevel
        End Sub

        Public ReadOnly Property Topic As String
        Public ReadOnly Property QualityOfServiceLevel As MqttQualityOfServiceLevel
    End Class

    ' Builds a QoS 0 subscription to one topic (wildcards + and # pass through to the broker).
    Public Class TopicFilterBuilder
        Private _topic As String

        Public Function WithTopic(topic As String) As TopicFilterBuilder
            _topic = topic
            Return Me
        End Function

        Public Function Build() As TopicFilter
            If String.IsNullOrEmpty(_topic) Then Throw New InvalidOperationException("A topic is required.")
            Return New TopicFilter(_topic, MqttQualityOfServiceLevel.AtMostOnce)
        End Function
    End Class

End Namespace
