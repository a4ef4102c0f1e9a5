''' <summary>
''' Each s_enlazar call runs the base binding, then reloads griEquipos from
''' samm_logica.Equipo.f_dtt_equiposCampana for a_int_idRegistro and the empresa that
''' samm_web.web.f_str_empresaActual returns for "equ_campana".
''' </summary>
Public Class controles_equ_inc_pendientesCampana
    Inherits Componente


#Region " Override Methods "

    Public Overrides Sub s_enlazar(ByVal p_id As Integer)
        MyBase.s_enlazar(p_id)
        s_bindEquipos()
    End Sub


#End Region
#Region " TAB EQUIPOS "

    Public Sub s_bindEquipos()
        With griEquipos
            .s_enlazar(samm_logica.Equipo.f_dtt_equiposCampana(a_int_idRegistro, True, samm_web.web.f_str_empresaActual("equ_campana"), ""), False)
        End With
    End Sub

#End Region

End Class
