' Stand-in for the controllers' library (ExControlLib): users and the controllers' items; the controllers are devices whose state lives in memory.
Namespace ExControlLib

    ''' <summary>
    ''' Builds a controller's items from its XML element: the ClsCentral constructor walks each kind
    ''' of child element in document order and gives every new item its list position as Index and
    ''' the controller's number as CentralNumber. Circuits, conditions, set points and alarms take a
    ''' starting value from the element and keep it in a Friend field, which their read-only Valor
    ''' returns; a sensor works out Valor from its stored raw reading. A scene's 30 slots start at
    ''' 250, a value that ClsCircuito's ValueText and ImgEstado treat apart, and only the non-blank
    ''' entries of its comma-separated Valores replace them.
    ''' </summary>
    <Serializable>
    Public Class ClsUser
        Public Nombre As String
        Public key As String
        Public AdminUsers, Alarmas, Circuitos, Comandos, Condicionados, Consignas, Credenciales, Escenas, Funciones, Horarios As Boolean
        Public Pantalla1, Pantalla2, Pantalla3, Pantalla4, Pantalla5, Pantalla6, Pantalla7, Pantalla8, Pantalla9, Pantalla10 As Boolean
        Public Permisos(99) As Boolean
    End Class

    ' A controller: its items (Index = position in each list) and its schedule store and clock.
    Public Class ClsCentral
        Public ReadOnly Property Index As Byte
        Public ReadOnly Property Nombre As String
        Public ReadOnly Property Ip As String
        Public ReadOnly Property Imagen As String
        Public ReadOnly Property Circuitos As New List(Of ClsCircuito)
        Public ReadOnly Property Consignas As New List(Of ClsConsigna)
        Public ReadOnly Property Condicionados As New List(Of ClsCondicionado)
        Public ReadOnly Property Sensores As New List(Of ClsSensor)
        Public ReadOnly Property Alarmas As New List(Of ClsAlarma)
        Public ReadOnly Property Escenas As New List(Of ClsEscena)
        Public ReadOnly Property UserFuncions As New List(Of ClsEscena)
        Public ReadOnly Property Comandos As New List(Of ClsEscena)

        Friend Dias(8) As List(Of Horario)
        Friend Eventos As New List(Of Horario)
        Friend Especiales(2) As List(Of DateTime)
        Friend Habilitados As Boolean() = Enumerable.Repeat(True, 60).ToArray()
        Friend Reloj As TimeSpan

        Friend Sub New(x As XElement, Indice As Byte)
            Index = Indice
            Nombre = Atr(x, "Nombre")
            Ip = Atr(x, "Ip")
            Imagen = Atr(x, "Imagen", "~/Img/button-gray.png")
            Reloj = TimeSpan.FromMinutes(Num(x, "Reloj", 0))
            For Each e In x.Elements("Circuito")
                Circuitos.Add(New ClsCircuito(e, Indice, CByte(Circuitos.Count)))
            Next
            For Each e In x.Elements("Consigna")
                Consignas.Add(New ClsConsigna(e, Indice, CByte(Consignas.Count)))
            Next
            For Each e In x.Elements("Condicionado")
                Condicionados.Add(New ClsCondicionado(e, Indice, CByte(Condicionados.Count)))
            Next
            For Each e In x.Elements("Sensor")
                Sensores.Add(New ClsSensor(e, Indice, CByte(Sensores.Count)))
            Next
            For Each e In x.Elements("Alarma")
                Alarmas.Add(New ClsAlarma(e, Indice, CByte(Alarmas.Count)))
            Next
            For Each e In x.Elements("Escena")
                Escenas.Add(New ClsEscena(e, Indice, CByte(Escenas.Count)))
            Next
            For Each e In x.Elements("Funcion")
                UserFuncions.Add(New ClsEscena(e, Indice, CByte(UserFuncions.Count)))
            Next
            For Each e In x.Elements("Comando")
                Comandos.Add(New ClsEscena(e, Indice, CByte(Comandos.Count)))
            Next
            For d = 0 To 8
                Dias(d) = New List(Of Horario)
            Next
            Especiales(1) = New List(Of DateTime)
            Especiales(2) = New List(Of DateTime)
        End Sub
    End Class

    Public Class ClsCircuito
        ' The stand-in's own type numbers: names that play the same role in the site's pages share a value.
        Public Enum TiposCircuitos As Byte
            ' On/off (IsDigital): a click toggles 0/1.
            Alumbrado = 0
            ' Blind, 0..100: DPersiana from the list, DBarra in the scene editor, slider in the schedules.
            Persiana = 1
            PulsadorPersiana = 1
            Rele = 1
            Fan = 1
            Stores = 1
            ' Level 0..100: Barra from the list, DBarra in the scene editor, slider in the schedules.
            Barrera = 2
            Regulador = 2
            Arranque = 2
            DimPdm = 2
            Valve = 2
            RGBW = 2
            UVA = 2
            ' RGB: 0 off, 1..30 programme, 199 random.
            RGB = 3
            Led_RGBNum = 3
            ' Stages 0..3 (tercios, Dtercios, schedules).
            Tercios = 4
            Interruptor = 4
            Termostato = 4
            Ele3S = 4
            ControlHorizontal = 4
            Heating_Stages = 4
            Ventilate_Stages = 4
            TempAcumM = 4
            TempAcumM3 = 4
            ' Stages 0..2.
            Temporizado = 5
            Cortina = 5
            Rele3P = 5
            ControlVetical = 5
            Cooling_Stages = 5
            TempAcumM2 = 5
            ' Numeric kinds (Numeric, DNumeric, schedules): -220..0 stored as -x.
            TemperaturaNegativo = 6
            AlarmaNTCInv = 6
            SpinPointTemp = 6
            ' 0..220 raw.
            HumedadRelativa = 7
            Timer16B = 7
            SpinPointFan = 7
            TempAcumC = 7
            ' 15.0..32.0 stored as x*10-150.
            TemperaturaAire = 8
            Temperatura = 8
            SpinPointTempAmb = 8
            TempP = 8
            ' 0..100.
            ByteNumber = 9
            AlarmaNumB100 = 9
            SpinPointHum = 9
            HumA = 9
            ' 0..200.
            ByteNumber200 = 10
            AlarmaNumB200 = 10
            SpinPointCo2 = 10
            Co2A = 10
            ' 0..2000 stored as x/10.
            ByteNumber2000 = 11
            AlarmaNumB2000 = 11
            SpinPointPa = 11
            PressA = 11
            ' 0..20000 stored as x/100.
            ByteNumber20000 = 12
            AlarmaNumB20000 = 12
            SpinPointlxUv = 12
            MCPB = 12
        End Enum

        Private Shared ReadOnly EsES As New CultureInfo("es-ES")

        Public ReadOnly Property CentralNumber As Byte
        Public ReadOnly Property Index As Byte
        Public ReadOnly Property Nombre As String
        Public ReadOnly Property Tipo As TiposCircuitos
        Public ReadOnly Property Visible As Boolean
        Friend V As Byte

        Friend Sub New(x As XElement, Central As Byte, Indice As Byte)
            CentralNumber = Central
            Index = Indice
            Nombre = Atr(x, "Nombre")
            Tipo = CType([Enum].Parse(GetType(TiposCircuitos), Atr(x, "Tipo", "Alumbrado")), TiposCircuitos)
            Visible = Atr(x, "Visible", "True") = "True"
            V = CByte(Num(x, "Valor", 0))
        End Sub

        Public ReadOnly Property Valor As Byte
            Get
                Return V
            End Get
        End Property

        Public ReadOnly Property IsDigital As Boolean
            Get
                Return Tipo = TiposCircuitos.Alumbrado
            End Get
        End Property

        Public Function ImgEstado() As String
            Return ImgEstado(V)
        End Function

        Public Function ImgEstado(Valor As Byte) As String
            If Valor = 250 Then Return "~/Img/button-gray.png"
            Return If(Valor = 0, "~/Img/off.png", "~/Img/on.png")
        End Function

        Public Function ValueText() As String
            Return ValueText(V)
        End Function

        ' "" for on/off circuits and for 250 (not in a scene); numeric kinds give text the dialogs parse back.
        Public Function ValueText(Valor As Byte) As String
            If IsDigital OrElse Valor = 250 Then Return ""
            Select Case Tipo
                Case TiposCircuitos.Persiana, TiposCircuitos.Barrera
                    Return Valor & "%"
                Case TiposCircuitos.RGB
                    Return If(Valor = 0, "Apagado", If(Valor = 199, "Aleatorio", "Programa " & Valor))
                Case TiposCircuitos.Tercios
                    Return If(Valor = 0, "Desactivado", Valor & "/3")
                Case TiposCircuitos.Temporizado
                    Return If(Valor = 0, "Desactivado", Valor & "/2")
                Case TiposCircuitos.TemperaturaNegativo
                    Return (-CInt(Valor)).ToString() & " ºC"
                Case TiposCircuitos.TemperaturaAire
                    Return ((Valor + 150) / 10).ToString("0.0", EsES) & " ºC"
                Case TiposCircuitos.ByteNumber2000
                    Return (CInt(Valor) * 10).ToString()
                Case TiposCircuitos.ByteNumber20000
                    Return (CInt(Valor) * 100).ToString()
                Case Else
                    Return Valor.ToString()
            End Select
        End Function
    End Class

    Public Class ClsCondicionado
        Public ReadOnly Property CentralNumber As Byte
        Public ReadOnly Property Index As Byte
        Public ReadOnly Property Nombre As String
        Friend V As Boolean

        Friend Sub New(x As XElement, Central As Byte, Indice As Byte)
            CentralNumber = Central
            Index = Indice
            Nombre = Atr(x, "Nombre")
            V = Atr(x, "Valor", "False") = "True"
        End Sub

        Public ReadOnly Property Valor As Boolean
            Get
                Return V
            End Get
        End Property

        Public ReadOnly Property Imagen As String
            Get
                Return If(V, ImgOn, "~/Img/off.png")
            End Get
        End Property

        Public ReadOnly Property ImgOn As String
            Get
                Return "~/Img/on.png"
            End Get
        End Property
    End Class

    Public Class ClsConsigna
        Public ReadOnly Property CentralNumber As Byte
        Public ReadOnly Property Index As Byte
        Public ReadOnly Property Nombre As String
        Public ReadOnly Property Minimo As Short
        Public ReadOnly Property Maximo As Short
        Friend V As Short

        Friend Sub New(x As XElement, Central As Byte, Indice As Byte)
            CentralNumber = Central
            Index = Indice
            Nombre = Atr(x, "Nombre")
            Minimo = CShort(Num(x, "Minimo", 0))
            Maximo = CShort(Num(x, "Maximo", 0))
            V = CShort(Num(x, "Valor", 0))
        End Sub

        Public ReadOnly Property Valor As Short
            Get
                Return V
            End Get
        End Property

        Public ReadOnly Property ValueText As String
            Get
                Return V.ToString()
            End Get
        End Property

        Public ReadOnly Property Image As String
            Get
                Return "~/Img/button-gray.png"
            End Get
        End Property
    End Class

    Public Class ClsSensor
        Public Enum Tipos As Byte
            Boleano = 0
            Analogico = 1
            AnalogicoRango = 2
            AnalogicoRangoDouble = 3
            AnalogicoEnteros = 4
        End Enum

        Public ReadOnly Property CentralNumber As Byte
        Public ReadOnly Property Index As Byte
        Public ReadOnly Property Nombre As String
        Public ReadOnly Property Tipo As Tipos
        Public ReadOnly Property Unidad As String
        Private ReadOnly Escala, Desplazamiento As Double
        Private ReadOnly Bruto As Short

        Friend Sub New(x As XElement, Central As Byte, Indice As Byte)
            CentralNumber = Central
            Index = Indice
            Nombre = Atr(x, "Nombre")
            Tipo = CType([Enum].Parse(GetType(Tipos), Atr(x, "Tipo", "Analogico")), Tipos)
            Unidad = Atr(x, "Unidad")
            Escala = Num(x, "Escala", 1)
            Desplazamiento = Num(x, "Offset", 0)
            Bruto = CShort(Num(x, "Raw", 0))
        End Sub

        ' The controller's raw value in the sensor's units: 0/1 for a boolean, raw * Escala + Offset otherwise.
        Public Function CalcularValor(Raw As Short) As Double
            If Tipo = Tipos.Boleano Then Return If(Raw = 0, 0, 1)
            Dim v As Double = Raw * Escala + Desplazamiento
            Return If(Tipo = Tipos.AnalogicoEnteros, Math.Round(v), Math.Round(v, 2))
        End Function

        Public ReadOnly Property Valor As Double
            Get
                Return CalcularValor(Bruto)
            End Get
        End Property

        Public ReadOnly Property Imagen As String
            Get
                Return "~/Img/button-gray.png"
            End Get
        End Property
    End Class

    Public Class ClsAlarma
        Public ReadOnly Property CentralNumber As Byte
        Public ReadOnly Property Index As Byte
        Public ReadOnly Property Nombre As String
        Friend V As Byte

        Friend Sub New(x As XElement, Central As Byte, Indice As Byte)
            CentralNumber = Central
            Index = Indice
            Nombre = Atr(x, "Nombre")
            V = CByte(Num(x, "Valor", 1))
        End Sub

        ' 1 = disarmed, 2 = armed, anything else = zone in alarm.
        Public ReadOnly Property Valor As Byte
            Get
                Return V
            End Get
        End Property

        Public ReadOnly Property Imagen As String
            Get
                Return If(V = 1, "~/Img/off.png", If(V = 2, "~/Img/on.png", "~/Img/button-gray.png"))
            End Get
        End Property
    End Class

    ' A scene, special function or command; only scenes use their 30 stored circuit values.
    Public Class ClsEscena
        Public ReadOnly Property CentralNumber As Byte
        Public ReadOnly Property Index As Byte
        Public ReadOnly Property Nombre As String
        Friend ReadOnly Valores As Short() = Enumerable.Repeat(250S, 30).ToArray()

        Friend Sub New(x As XElement, Central As Byte, Indice As Byte)
            CentralNumber = Central
            Index = Indice
            Nombre = Atr(x, "Nombre")
            Dim lista As String() = Atr(x, "Valores").Split(","c)
            For k = 0 To Math.Min(lista.Length, 30) - 1
                If lista(k).Trim() <> "" Then Valores(k) = Short.Parse(lista(k).Trim(), CultureInfo.InvariantCulture)
            Next
        End Sub

        Public ReadOnly Property Image As String
            Get
                Return "~/Img/button-gray.png"
            End Get
        End Property
    End Class

End Namespace
