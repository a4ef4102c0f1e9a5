' Returns a table of equipment serials for one campaign, optionally only those not yet done.
Namespace Global.samm_logica

    Public Class Equipo

        Public Shared Function f_dtt_equiposCampana(ByVal p_int_idCampana As Integer, ByVal p_bol_pendientes As Boolean, ByVal p_str_empresa As String, ByVal p_str_filtro As String) As DataTable
            ' When p_bol_pendientes is true, rows with realizado are dropped; the company and
            ' filter strings are appended unchanged, so together they must form valid SQL
            ' condition text.
            Return capadatos.samm_datos.datos.f_dtt("SELECT serie FROM equ_equipo JOIN equ_campana ON id = id_campana WHERE id = @p0 AND NOT (@p1 AND realizado) AND " & p_str_empresa & p_str_filtro, p_int_idCampana, p_bol_pendientes)
        End Function

    End Class

End Namespace
