''' <summary>
''' After the base binding, binds inc_modelosTempario to the a_int_id_catalogo_tempario of an
''' equ_campana built from p_id and -1.
''' </summary>
Public Class forms_equ_inc_modelosCampana
    Inherits Componente

    Public Overrides Sub s_enlazar(ByVal p_id As Integer)
        MyBase.s_enlazar(p_id)
        inc_modelosTempario.s_enlazar(New capadatos.samm_datos.equ_campana(p_id, -1).a_int_id_catalogo_tempario)
    End Sub

End Class
