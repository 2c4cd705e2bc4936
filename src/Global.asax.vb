' Startup registers bundles and OpenAuth, then calls IniCom, CargarUsuarios and
' zigbee2mqttBeta.Iniciar in that order on shared state. Application end calls Finalizar(True) on
' the same ExControlLib.Inst instance.
Imports ExControlLib
Imports System.Web
Imports System.Web.Optimization

Public Class Global_asax
    Inherits System.Web.HttpApplication

    Sub Application_Start(ByVal sender As Object, ByVal e As EventArgs)
        BundleConfig.RegisterBundles(BundleTable.Bundles)
        AuthConfig.RegisterOpenAuth()
        ExControlLib.Inst.IniCom()
        ExControlLib.Inst.CargarUsuarios()
        zigbee2mqttBeta.Iniciar()
    End Sub

    Sub Application_BeginRequest(ByVal sender As Object, ByVal e As EventArgs)

    End Sub


    Sub Application_AuthenticateRequest(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Sub Application_Error(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Sub Application_End(ByVal sender As Object, ByVal e As EventArgs)
        ExControlLib.Inst.Finalizar(True)
    End Sub

End Class
