''' <summary>
''' Stores the id given to s_enlazar, and overriding controls call this first.
''' </summary>
Public Class Componente
    Inherits System.Web.UI.UserControl

    Protected a_int_idRegistro As Integer

    Public Overridable Sub s_enlazar(ByVal p_id As Integer)
        a_int_idRegistro = p_id
    End Sub

End Class
