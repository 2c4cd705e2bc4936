' Stand-in for the controllers' library (ExControlLib): schedule entries; the controllers are devices whose state lives in memory.
Namespace ExControlLib

    ''' <summary>
    ''' Each entry decodes its device code once, in the constructor, into a type and an index; for
    ''' example, code 43 gives Condicionado with index 3. Its name, value text and image are looked
    ''' up again on every read from the in-memory Centrales list. When the controller or device is
    ''' out of range, the lookup gives blank texts and the gray button image. ClsHorarios.Add
    ''' inserts a new entry after any entries with the same minute, so entries with equal times keep
    ''' the order they were added in.
    ''' </summary>
    <Serializable>
    Public Class Horario
        Public Enum Horarios_type As Byte
            Circuito = 0
            Escena = 1
            Condicionado = 2
            Especial = 3
            Cir = Circuito
            Esc = Escena
            Con = Condicionado
            Esp = Especial
        End Enum

        Public ReadOnly Property Central As Byte
        Public ReadOnly Property Hora As Byte
        Public ReadOnly Property Minuto As Byte
        Public ReadOnly Property Tipo As Horarios_type
        Public ReadOnly Property Device_Index As Byte
        Public ReadOnly Property Value As Byte

        ' Dispositivo: 0-29 circuit, 30-39 scene, 40-49 climate unit, 50-59 special function.
        Public Sub New(Central As Byte, Hora As Byte, Minuto As Byte, Dispositivo As Byte, Valor As Byte)
            Me.Central = Central
            Me.Hora = Hora
            Me.Minuto = Minuto
            Value = Valor
            If Dispositivo < 30 Then
                Tipo = Horarios_type.Circuito
                Device_Index = Dispositivo
            ElseIf Dispositivo < 40 Then
                Tipo = Horarios_type.Escena
                Device_Index = CByte(Dispositivo - 30)
            ElseIf Dispositivo < 50 Then
                Tipo = Horarios_type.Condicionado
                Device_Index = CByte(Dispositivo - 40)
            Else
                Tipo = Horarios_type.Especial
                Device_Index = CByte(Dispositivo - 50)
            End If
        End Sub

        ' Name, value text and image of the device this entry drives.
        Private Function Describir() As String()
            If Central < Centrales.Count Then
                Dim c As ClsCentral = Centrales(Central)
                Dim i As Byte = Device_Index
                Dim activar As String = If(Value = 0, "Desactivar", "Activar")
                Select Case Tipo
                    Case Horarios_type.Circuito
                        If i < c.Circuitos.Count Then
                            Dim d As ClsCircuito = c.Circuitos(i)
                            Return {d.Nombre, If(d.IsDigital, activar, d.ValueText(Value)), d.ImgEstado(Value)}
                        End If
                    Case Horarios_type.Condicionado
                        If i < c.Condicionados.Count Then Return {c.Condicionados(i).Nombre, activar, If(Value = 0, "~/Img/off.png", c.Condicionados(i).ImgOn)}
                    Case Horarios_type.Escena
                        If i < c.Escenas.Count Then Return {c.Escenas(i).Nombre, "Activar", c.Escenas(i).Image}
                    Case Else
                        If i < c.UserFuncions.Count Then Return {c.UserFuncions(i).Nombre, "Activar", c.UserFuncions(i).Image}
                End Select
            End If
            Return {"", "", "~/Img/button-gray.png"}
        End Function

        Public ReadOnly Property Device_Name As String
            Get
                Return Describir()(0)
            End Get
        End Property

        Public ReadOnly Property ValorText As String
            Get
                Return Describir()(1)
            End Get
        End Property

        Public ReadOnly Property ImgEstado As String
            Get
                Return Describir()(2)
            End Get
        End Property

        Public Function TimeToString() As String
            Return Hora.ToString("00") & ":" & Minuto.ToString("00")
        End Function
    End Class

    ' A timetable being edited (kept in the session); Add keeps time order.
    <Serializable>
    Public Class ClsHorarios
        Public ReadOnly Property Horarios As New List(Of Horario)

        Public Sub New()
        End Sub

        Public Sub New(Lista As IEnumerable(Of Horario))
            Horarios.AddRange(Lista)
        End Sub

        Public Sub Add(Item As Horario)
            Dim minutos As Integer = Item.Hora * 60 + Item.Minuto
            Dim p As Integer = Horarios.FindIndex(Function(h) h.Hora * 60 + h.Minuto > minutos)
            Horarios.Insert(If(p < 0, Horarios.Count, p), Item)
        End Sub
    End Class

End Namespace
