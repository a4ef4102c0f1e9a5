''' <summary>
''' Stores the id, then adds a new grid to its controls and binds it, unpaged, to the cat_modelo
''' names whose id_catalogo_tempario equals that id.
''' </summary>
Public Class controles_cat_inc_modelosTempario
    Inherits Componente

    Public Overrides Sub s_enlazar(ByVal p_id As Integer)
        MyBase.s_enlazar(p_id)
        Dim griModelos As New Global.samm_controles.controles_grilla
        Controls.Add(griModelos)
        griModelos.s_enlazar(capadatos.samm_datos.datos.f_dtt("SELECT nombre FROM cat_modelo WHERE id_catalogo_tempario = @p0", p_id), False)
    End Sub

End Class
