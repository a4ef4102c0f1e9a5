Namespace Global.samm_web

    Public Class web

        Public Shared Function f_str_empresaActual(ByVal p_str_tabla As String) As String
            ' For session empresa 1 and table equ_campana this gives "equ_campana.id_empresa = 1",
            ' and a missing session value gives 0.
            Return p_str_tabla & ".id_empresa = " & CInt(System.Web.HttpContext.Current.Session("empresa"))
        End Function

    End Class

End Namespace
