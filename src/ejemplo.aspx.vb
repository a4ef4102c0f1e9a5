''' <summary>
''' On load, puts the empresa value into the session, then binds both controls to the campana value.
''' </summary>
Public Class ejemplo
    Inherits System.Web.UI.Page

    Protected modelos, pendientes As Componente

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Session("empresa") = Request("empresa") ' the sign-in's part
        modelos.s_enlazar(CInt(Request("campana")))
        pendientes.s_enlazar(CInt(Request("campana")))
    End Sub

End Class
