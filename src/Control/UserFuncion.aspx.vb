Imports ExControlLib

Public Class UserFuncion
    Inherits System.Web.UI.Page

    Private Sub UserFunction_Clik(CentralNumber As Byte, Index As Byte)
        Dim Page = DirectCast(Master, SiteMaster)
        Page.FunEspe_Click(CentralNumber, Index)
    End Sub

    Private Sub UserFuncion_Init(sender As Object, e As EventArgs) Handles Me.Init
        Dim MuestroSensores As New List(Of ClsEscena)

        ' Functions are laid out in central order. The i-th Escena slot gets the i-th function,
        ' and functions beyond the number of slots get no button.
        For Each Central As ClsCentral In Inst.Centrales
            For Each UserFn As ClsEscena In Central.UserFuncions
                MuestroSensores.Add(UserFn)
            Next
        Next

        'Creamos una Lista Auxiliar para meter los controles Sensor
        Dim ListSensors As List(Of Escena) = New List(Of Escena)

        Dim i As Integer

        'Recorremos todos los controles dentro de el Panel de Sensores 
        For Each ctrl As Control In PanSensors.Controls
            'Si el control es de usuario y del tipo sensor
            If TypeOf ctrl Is Escena Then
                'le asignamos el control a una variable del tipo Sensor
                Dim Senso As Escena = CType(ctrl, Escena)
                ' The handler is attached in Init on every request, including postbacks, so that a
                ' click on a button still finds its handler.
                AddHandler Senso.Click, AddressOf UserFunction_Clik
                'comprobamos que dentro de MuestroSensores tenemos un objeto en la posición indicada por I

                If i < MuestroSensores.Count Then
                    'si existe pasamos los datos al Sensor mediante un método de Inicio, que le pasa la 
                    'dirección en memoria del objeto Sensor
                    Senso.Iniciar(MuestroSensores.Item(i))
                    i += 1

                Else
                    'si no, lo insertamos en la lista auxiliar
                    ListSensors.Add(Senso)

                End If
            End If
        Next

        'Recorremos la lista auxiliar eliminando del panel los controles que no tenemos libres 
        'Esto lo hacemos para que los controles en el código no estén si no van a ser visibles
        'Además así evitamos que a futuro se liguen eventos innecesarios 

        ' Eliminar el control del panel
        For Each Sensor As Escena In ListSensors
            ' Unused slots are removed in Init on every request, so the control tree at postback
            ' matches the one that was rendered.
            PanSensors.Controls.Remove(Sensor)
        Next
    End Sub

    Private Sub UserFuncion_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Not Page.IsPostBack = True Then
            Dim Page = DirectCast(Master, SiteMaster)
            Page.DeleteMemory()

            DrpCentrales.Items.Add("Todos")
            For i As Integer = 0 To Inst.Centrales.Count - 1
                DrpCentrales.Items.Add(Inst.Centrales.Item(i).Nombre)
            Next

            If DrpCentrales.Items.Count <= 2 Then
                DrpCentrales.Visible = False
            End If
        End If
    End Sub

    Private Sub UserFuncion_PreRender(sender As Object, e As EventArgs) Handles Me.PreRender
        'Si el control es de usuario y del tipo sensor
        For Each _Escena As Control In PanSensors.Controls
            If TypeOf _Escena Is Escena Then
                Dim Esc As Escena = DirectCast(_Escena, Escena)
                If DrpCentrales.SelectedIndex < 1 Then
                    Esc.Visible = True
                Else
                    If CByte(DrpCentrales.SelectedIndex - 1) = Esc.Central Then
                        Esc.Visible = True
                    Else
                        Esc.Visible = False
                    End If
                End If
            End If
        Next
    End Sub
End Class
