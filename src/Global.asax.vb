Imports System.Web.SessionState

Namespace ASP
Public Class global_asax
    Inherits System.Web.HttpApplication

    Sub Application_Start(ByVal sender As Object, ByVal e As EventArgs)
        ' Se desencadena al iniciar la aplicación
    End Sub

    Sub Application_End(ByVal sender As Object, ByVal e As EventArgs)
        ' Se desencadena cuando finaliza la aplicación
    End Sub

    Sub Application_Error(ByVal sender As Object, ByVal e As EventArgs)
        ' Se desencadena cuando se produce un error
    End Sub

    Sub Session_Start(ByVal sender As Object, ByVal e As EventArgs)
        Dim id_user As String = CStr(Session("UserLoggedIn"))

        ' Se desencadena cuando se inicia la sesión
    End Sub

    ''' <summary>
    ''' Runs only with InProc session state, on timeout or Session.Abandon, and session values can
    ''' still be read here.
    ''' </summary>
    Sub Session_End(ByVal sender As Object, ByVal e As EventArgs)
        ' Records the session-closing event for the user who was logged in.
        Dim ElementosBs As Data.DataSet = Class_Sesion.LlenarElementos(CStr(Session("UserLoggedIn")), "Evvato", "Gestion", "Inactividad Por 3 Minutos", "5", "", "", "Cierre De Sesion")
        ' Se desencadena cuando finaliza la sesión
    End Sub

End Class
End Namespace
