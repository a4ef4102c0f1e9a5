Namespace Global.samm_controles

    ''' <summary>
    ''' GridView that takes a DataTable and a paging choice in one call.
    ''' </summary>
    Public Class controles_grilla
        Inherits System.Web.UI.WebControls.GridView

        Public Sub s_enlazar(ByVal p_dtt As DataTable, ByVal p_bol_paginar As Boolean)
            ' Paging is set before DataBind so the bind renders with it.
            AllowPaging = p_bol_paginar
            DataSource = p_dtt
            DataBind()
        End Sub

    End Class

End Namespace
