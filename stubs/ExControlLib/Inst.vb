' Stand-in for the controllers' library (ExControlLib): the controllers are devices; their state lives in memory, loaded by IniCom from the installation XML.
Namespace ExControlLib

    ''' <summary>
    ''' Keeps every controller's state in the shared Centrales list. IniCom rebuilds that list from
    ''' the installation XML and empties it again if loading fails partway. Users are loaded from
    ''' and saved to a fixed XML file, with each public field of ClsUser stored as the attribute of
    ''' the same name. Commands first check the controller and item indexes, then, under the Cerrojo
    ''' lock, change the stored value and append a line to the day's log. StopPersiana,
    ''' SelectUserFunction and SelectComando change nothing and only write that log line. Schedule
    ''' and scene reads return copies, and writes store copies.
    ''' </summary>
    Public Module Inst
        Private ReadOnly Cerrojo As New Object
        Private Const FicheroUsuarios As String = "C:\Users\Public\Documents\log\kst.dat"
        Private Const ClaveFija As String = "ExControlLib stand-in cookie key"

        Public ReadOnly Property Centrales As New List(Of ClsCentral)
        Public ReadOnly Property Usuarios As New List(Of ClsUser)

        ' The licence: the stand-in always refuses.
        Public ReadOnly Property EstadoCuenta As Integer
            Get
                Return -1
            End Get
        End Property

        Public ReadOnly Property PublicIp As String
            Get
                Return If(ConfigurationManager.AppSettings("PublicIp"), "127.0.0.1")
            End Get
        End Property

        Public ReadOnly Property Sensores_Disponibles As List(Of ClsSensor.Tipos)
            Get
                Return Centrales.SelectMany(Function(c) c.Sensores).Select(Function(s) s.Tipo).Distinct().OrderBy(Function(t) t).ToList()
            End Get
        End Property

#Region "Installation and log"
        ' Loads the installation named by appSetting "Instalacion" (relative to the site root); never throws.
        Sub IniCom()
            SyncLock Cerrojo
                Centrales.Clear()
                Try
                    Dim ruta As String = ConfigurationManager.AppSettings("Instalacion")
                    If String.IsNullOrEmpty(ruta) Then Exit Try
                    ruta = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, ruta)
                    If Not File.Exists(ruta) Then Exit Try
                    Dim raiz As XElement = XDocument.Load(ruta).Root
                    For Each x In raiz.Elements("Central")
                        Centrales.Add(New ClsCentral(x, CByte(Centrales.Count)))
                    Next
                    InstAirZone.Cargar(raiz.Element("AirZone"))
                Catch ex As Exception
                    Centrales.Clear()
                End Try
            End SyncLock
        End Sub

        ' Nothing is polled and no link is open, so there is nothing to stop.
        Sub Finalizar(Forzar As Boolean)
        End Sub

        Friend Function Atr(x As XElement, Nombre As String, Optional Defecto As String = "") As String
            Dim a As XAttribute = x.Attribute(Nombre)
            Return If(a Is Nothing, Defecto, a.Value)
        End Function

        Friend Function Num(x As XElement, Nombre As String, Defecto As Double) As Double
            Return Double.Parse(Atr(x, Nombre, Defecto.ToString(CultureInfo.InvariantCulture)), CultureInfo.InvariantCulture)
        End Function

        Private Sub CrearCarpeta(Fichero As String)
            Dim carpeta As String = Path.GetDirectoryName(Fichero)
            If Not String.IsNullOrEmpty(carpeta) Then Directory.CreateDirectory(carpeta)
        End Sub

        ' One line in the day's event log (called inside the lock).
        Private Sub Registrar(Texto As String)
            Try
                Dim fichero As String = "C:\Users\Public\Documents\log\log " & Now.ToShortDateString.Replace("/", "-") & ".txt"
                CrearCarpeta(fichero)
                File.AppendAllText(fichero, Now.ToString & " " & Texto & vbCrLf)
            Catch ex As Exception
            End Try
        End Sub
#End Region

#Region "Users"
        Sub CargarUsuarios()
            SyncLock Cerrojo
                Usuarios.Clear()
                Try
                    If Not File.Exists(FicheroUsuarios) Then Exit Try
                    For Each x In XDocument.Load(FicheroUsuarios).Root.Elements("Usuario")
                        Dim u As New ClsUser
                        For Each f In GetType(ClsUser).GetFields()
                            Dim a As XAttribute = x.Attribute(f.Name)
                            If a Is Nothing Then Continue For
                            If f.FieldType Is GetType(String) Then
                                f.SetValue(u, a.Value)
                            ElseIf f.FieldType Is GetType(Boolean) Then
                                f.SetValue(u, a.Value = "1")
                            Else
                                For i = 0 To Math.Min(a.Value.Length, u.Permisos.Length) - 1
                                    u.Permisos(i) = (a.Value(i) = "1"c)
                                Next
                            End If
                        Next
                        Usuarios.Add(u)
                    Next
                Catch ex As Exception
                End Try
            End SyncLock
        End Sub

        Function GuardarUsuarios() As Boolean
            SyncLock Cerrojo
                Try
                    Dim raiz As New XElement("Usuarios")
                    For Each u In Usuarios
                        Dim x As New XElement("Usuario")
                        For Each f In GetType(ClsUser).GetFields()
                            Dim v As Object = f.GetValue(u)
                            If TypeOf v Is Boolean() Then
                                v = String.Concat(DirectCast(v, Boolean()).Select(Function(p) If(p, "1", "0")))
                            ElseIf TypeOf v Is Boolean Then
                                v = If(CBool(v), "1", "0")
                            End If
                            If v IsNot Nothing Then x.SetAttributeValue(f.Name, v)
                        Next
                        raiz.Add(x)
                    Next
                    CrearCarpeta(FicheroUsuarios)
                    raiz.Save(FicheroUsuarios)
                    Return True
                Catch ex As Exception
                    Return False
                End Try
            End SyncLock
        End Function

        Function UserExist(Nombre As String, Key As String, ByRef Usuario As ClsUser) As Boolean
            SyncLock Cerrojo
                For Each u In Usuarios
                    If String.Equals(u.Nombre, Nombre, StringComparison.Ordinal) AndAlso String.Equals(u.key, Key, StringComparison.Ordinal) Then
                        Usuario = u
                        Return True
                    End If
                Next
            End SyncLock
            Return False
        End Function

        ' AES with a key from appSetting "ClaveCookie" (else a library constant); IV + text in base64url.
        Private Function Cifrador() As Aes
            Dim clave As String = ConfigurationManager.AppSettings("ClaveCookie")
            If String.IsNullOrEmpty(clave) Then clave = ClaveFija
            Dim a As Aes = Aes.Create()
            Using sha As SHA256 = SHA256.Create()
                a.Key = sha.ComputeHash(Encoding.UTF8.GetBytes(clave))
            End Using
            Return a
        End Function

        Function Enc(Texto As String) As String
            Using a As Aes = Cifrador()
                a.GenerateIV()
                Dim datos As Byte() = Encoding.UTF8.GetBytes(If(Texto, ""))
                Dim cifrado As Byte() = a.CreateEncryptor().TransformFinalBlock(datos, 0, datos.Length)
                Return Convert.ToBase64String(a.IV.Concat(cifrado).ToArray()).TrimEnd("="c).Replace("+"c, "-"c).Replace("/"c, "_"c)
            End Using
        End Function

        Function Des(Texto As String) As String
            Try
                Dim b64 As String = Texto.Replace("-"c, "+"c).Replace("_"c, "/"c)
                b64 = b64.PadRight(b64.Length + (4 - b64.Length Mod 4) Mod 4, "="c)
                Dim datos As Byte() = Convert.FromBase64String(b64)
                Using a As Aes = Cifrador()
                    a.IV = datos.Take(16).ToArray()
                    Return Encoding.UTF8.GetString(a.CreateDecryptor().TransformFinalBlock(datos, 16, datos.Length - 16))
                End Using
            Catch ex As Exception
                Return ""
            End Try
        End Function
#End Region

#Region "Items and commands"
        Function CircuitExit(Central As Byte, Index As Byte) As Boolean
            Return Central < Centrales.Count AndAlso Index < Centrales(Central).Circuitos.Count
        End Function

        Function ConsignaExist(Central As Byte, Index As Byte) As Boolean
            Return Central < Centrales.Count AndAlso Index < Centrales(Central).Consignas.Count
        End Function

        Function AlarmExist(Central As Byte, Index As Byte) As Boolean
            Return Central < Centrales.Count AndAlso Index < Centrales(Central).Alarmas.Count
        End Function

        Function EscenaExist(Central As Byte, Index As Byte) As Boolean
            Return Central < Centrales.Count AndAlso Index < Centrales(Central).Escenas.Count
        End Function

        Function SetCircuit(Valor As Byte, Central As Byte, Index As Byte) As Boolean
            If Not CircuitExit(Central, Index) Then Return False
            SyncLock Cerrojo
                Dim c As ClsCircuito = Centrales(Central).Circuitos(Index)
                c.V = Valor
                Registrar("Circuito " & c.Nombre & " = " & Valor)
            End SyncLock
            Return True
        End Function

        Function StopPersiana(Central As Byte, Index As Byte) As Boolean
            If Not CircuitExit(Central, Index) Then Return False
            SyncLock Cerrojo
                Registrar("Circuito " & Centrales(Central).Circuitos(Index).Nombre & " parado")
            End SyncLock
            Return True
        End Function

        Function SetConsigna(Valor As Short, Central As Byte, Index As Byte) As Boolean
            If Not ConsignaExist(Central, Index) Then Return False
            SyncLock Cerrojo
                Dim c As ClsConsigna = Centrales(Central).Consignas(Index)
                c.V = Valor
                Registrar("Consigna " & c.Nombre & " = " & Valor)
            End SyncLock
            Return True
        End Function

        Function EditCondicionado(Valor As Boolean, Central As Byte, Index As Byte) As Boolean
            If Central >= Centrales.Count OrElse Index >= Centrales(Central).Condicionados.Count Then Return False
            SyncLock Cerrojo
                Dim c As ClsCondicionado = Centrales(Central).Condicionados(Index)
                c.V = Valor
                Registrar("Condicionado " & c.Nombre & " = " & If(Valor, "1", "0"))
            End SyncLock
            Return True
        End Function

        Function EditAlarma(Valor As Byte, Central As Byte, Index As Byte) As Boolean
            If Not AlarmExist(Central, Index) Then Return False
            SyncLock Cerrojo
                Dim a As ClsAlarma = Centrales(Central).Alarmas(Index)
                a.V = Valor
                Registrar("Alarma " & a.Nombre & " = " & Valor)
            End SyncLock
            Return True
        End Function

        ' Applies the scene's stored values to circuits 0..29 of its controller; 250 = not in the scene.
        Function SelectScene(Central As Byte, Index As Byte) As Boolean
            If Not EscenaExist(Central, Index) Then Return False
            SyncLock Cerrojo
                Dim cen As ClsCentral = Centrales(Central)
                Dim e As ClsEscena = cen.Escenas(Index)
                For k = 0 To Math.Min(e.Valores.Length, cen.Circuitos.Count) - 1
                    If e.Valores(k) <> 250 Then cen.Circuitos(k).V = CByte(e.Valores(k))
                Next
                Registrar("Escena " & e.Nombre)
            End SyncLock
            Return True
        End Function

        Function SelectUserFunction(Central As Byte, Index As Byte) As Boolean
            If Central >= Centrales.Count OrElse Index >= Centrales(Central).UserFuncions.Count Then Return False
            SyncLock Cerrojo
                Registrar("Funcion " & Centrales(Central).UserFuncions(Index).Nombre)
            End SyncLock
            Return True
        End Function

        Function SelectComando(Central As Byte, Index As Byte) As Boolean
            If Central >= Centrales.Count OrElse Index >= Centrales(Central).Comandos.Count Then Return False
            SyncLock Cerrojo
                Registrar("Comando " & Centrales(Central).Comandos(Index).Nombre)
            End SyncLock
            Return True
        End Function

        ' 30 values, 250 = circuit not in the scene; empty when the scene does not exist.
        Function ReadScene(Central As Byte, Index As Byte) As Short()
            If Not EscenaExist(Central, Index) Then Return New Short() {}
            SyncLock Cerrojo
                Return CType(Centrales(Central).Escenas(Index).Valores.Clone(), Short())
            End SyncLock
        End Function

        ' Each byte is value + 1.
        Function WriteScene(Central As Byte, Index As Byte, Values As Byte()) As Boolean
            If Not EscenaExist(Central, Index) OrElse Values Is Nothing Then Return False
            SyncLock Cerrojo
                Dim e As ClsEscena = Centrales(Central).Escenas(Index)
                For k = 0 To Math.Min(Values.Length, e.Valores.Length) - 1
                    e.Valores(k) = If(Values(k) = 0, 250S, CShort(Values(k) - 1))
                Next
                Registrar("Escena " & e.Nombre & " guardada")
            End SyncLock
            Return True
        End Function
#End Region

#Region "Schedules and clock"
        Function ReadHorarios(Central As Byte, Dia As Byte) As List(Of Horario)
            If Central >= Centrales.Count OrElse Dia > 8 Then Return New List(Of Horario)
            SyncLock Cerrojo
                Return New List(Of Horario)(Centrales(Central).Dias(Dia))
            End SyncLock
        End Function

        Function WriteHorarios(Central As Byte, TimeTable As List(Of Horario), Dia As Byte) As Boolean
            If Central >= Centrales.Count OrElse Dia > 8 OrElse TimeTable Is Nothing Then Return False
            SyncLock Cerrojo
                Dim c As ClsCentral = Centrales(Central)
                c.Dias(Dia) = New List(Of Horario)(TimeTable)
                Registrar("Horarios " & c.Nombre & " dia " & Dia & " = " & TimeTable.Count)
            End SyncLock
            Return True
        End Function

        Function ReadEventosHorarios(Central As Byte) As List(Of Horario)
            If Central >= Centrales.Count Then Return New List(Of Horario)
            SyncLock Cerrojo
                Return New List(Of Horario)(Centrales(Central).Eventos)
            End SyncLock
        End Function

        Function WriteEventosHorarios(Central As Byte, Eventos As List(Of Horario)) As Boolean
            If Central >= Centrales.Count OrElse Eventos Is Nothing Then Return False
            SyncLock Cerrojo
                Dim c As ClsCentral = Centrales(Central)
                c.Eventos = New List(Of Horario)(Eventos)
                Registrar("Maniobras reloj " & c.Nombre & " = " & Eventos.Count)
            End SyncLock
            Return True
        End Function

        Function DeleteHorario(Central As Byte) As Boolean
            If Central >= Centrales.Count Then Return False
            SyncLock Cerrojo
                Dim c As ClsCentral = Centrales(Central)
                For d = 0 To 8
                    c.Dias(d) = New List(Of Horario)
                Next
                Registrar("Horarios " & c.Nombre & " borrados")
            End SyncLock
            Return True
        End Function

        Function ReadSpecialDay(Central As Byte, NumeroDia As Byte) As List(Of DateTime)
            If Central >= Centrales.Count OrElse NumeroDia < 1 OrElse NumeroDia > 2 Then Return New List(Of DateTime)
            SyncLock Cerrojo
                Return New List(Of DateTime)(Centrales(Central).Especiales(NumeroDia))
            End SyncLock
        End Function

        Function WriteSpecialDay(Central As Byte, Fechas As List(Of DateTime), NumeroDia As Byte) As Boolean
            If Central >= Centrales.Count OrElse NumeroDia < 1 OrElse NumeroDia > 2 OrElse Fechas Is Nothing Then Return False
            SyncLock Cerrojo
                Dim c As ClsCentral = Centrales(Central)
                c.Especiales(NumeroDia) = New List(Of DateTime)(Fechas)
                Registrar("Dias especiales " & NumeroDia & " " & c.Nombre & " = " & Fechas.Count)
            End SyncLock
            Return True
        End Function

        Function DeleteSpecialDay(Central As Byte) As Boolean
            If Central >= Centrales.Count Then Return False
            SyncLock Cerrojo
                Dim c As ClsCentral = Centrales(Central)
                c.Especiales(1) = New List(Of DateTime)
                c.Especiales(2) = New List(Of DateTime)
                Registrar("Dias especiales " & c.Nombre & " borrados")
            End SyncLock
            Return True
        End Function

        ' One "follows schedules" flag per device code (0-29 circuits, 30 scenes, 40 climate units, 50 functions).
        Function ReadEnableHor(Central As Byte) As Boolean()
            If Central >= Centrales.Count Then Return Enumerable.Repeat(True, 60).ToArray()
            SyncLock Cerrojo
                Return CType(Centrales(Central).Habilitados.Clone(), Boolean())
            End SyncLock
        End Function

        Function WriteEnableHor(Central As Byte, Valores As Boolean()) As Boolean
            If Central >= Centrales.Count OrElse Valores Is Nothing Then Return False
            SyncLock Cerrojo
                Dim c As ClsCentral = Centrales(Central)
                Array.Copy(Valores, c.Habilitados, Math.Min(Valores.Length, c.Habilitados.Length))
                Registrar("Habilitacion horarios " & c.Nombre & " guardada")
            End SyncLock
            Return True
        End Function

        Function ReadDate(Central As Byte) As String
            If Central >= Centrales.Count Then Return ""
            Return (Now + Centrales(Central).Reloj).ToString()
        End Function

        ' Sets the controller's clock to the server's time.
        Function SincDataTime(Central As Byte) As Boolean
            If Central >= Centrales.Count Then Return False
            SyncLock Cerrojo
                Dim c As ClsCentral = Centrales(Central)
                c.Reloj = TimeSpan.Zero
                Registrar("Reloj " & c.Nombre & " sincronizado")
            End SyncLock
            Return True
        End Function
#End Region

    End Module

End Namespace
