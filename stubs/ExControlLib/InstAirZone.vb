' Stand-in for the controllers' library (ExControlLib): the AirZone unit is a device; its Modbus registers live in memory, loaded by Inst.IniCom.
Namespace ExControlLib

    Public Module InstAirZone
        Private ReadOnly Memoria(65535) As Integer
        Private Cargado As Boolean

        ' Register value 0..65535; 0 outside the map.
        Public ReadOnly Property Registros(Direccion As Integer) As Integer
            Get
                If Direccion < 0 OrElse Direccion > 65535 Then Return 0
                Return Memoria(Direccion)
            End Get
        End Property

        ' True once the unit's registers have been read (from the installation file).
        Public ReadOnly Property Ciclo_Completo As Boolean
            Get
                Return Cargado
            End Get
        End Property

        ' Modbus function 6 (write single register) on slave 1.
        Function WriteModbus(Esclavo As Byte, Funcion As Byte, Registro As Integer, Valor As Integer) As Boolean
            If Esclavo <> 1 OrElse Funcion <> 6 OrElse Registro < 0 OrElse Registro > 65535 OrElse Valor < 0 OrElse Valor > 65535 Then Return False
            Memoria(Registro) = Valor
            Return True
        End Function

        Friend Sub Cargar(x As XElement)
            Array.Clear(Memoria, 0, Memoria.Length)
            Cargado = False
            If x Is Nothing Then Return
            For Each r In x.Elements("Registro")
                Memoria(CInt(Num(r, "Dir", 0))) = CInt(Num(r, "Valor", 0))
            Next
            Cargado = True
        End Sub
    End Module

End Namespace
