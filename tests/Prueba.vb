''' <summary>
''' Page load stores the request's usuario value in session, then abandons that session.
''' </summary>
Public Class Prueba
    Inherits Web.UI.Page

    Sub Page_Load()
        Session("UserLoggedIn") = Request("usuario")
        Session.Abandon()
    End Sub
End Class
