Namespace Global.capadatos.samm_datos

    ''' <summary>
    ''' Runs queries against the SQLite file samm.db in the application's data directory.
    ''' </summary>
    Public Class datos

        Public Shared Function f_dtt(ByVal p_str_sql As String, ByVal ParamArray p_obj() As Object) As DataTable
            Dim l_sda As New Mono.Data.Sqlite.SqliteDataAdapter(p_str_sql, "Data Source=|DataDirectory|samm.db")
            For i As Integer = 0 To p_obj.Length - 1
                l_sda.SelectCommand.Parameters.AddWithValue("@p" & i, p_obj(i))
            Next
            Dim l_dtt As New DataTable
            ' Fill opens and closes the connection itself, and a query with no rows gives an empty
            ' table.
            l_sda.Fill(l_dtt)
            Return l_dtt
        End Function

    End Class

    Public Class equ_campana

        Public a_int_id_catalogo_tempario As Integer

        Public Sub New(ByVal p_int_id As Integer, ByVal p_int_idEmpresa As Integer)
            ' With p_int_idEmpresa -1 any company matches, otherwise id_empresa must equal it.
            ' Rows(0) throws when no row matches, and CInt fails on a NULL value.
            a_int_id_catalogo_tempario = CInt(datos.f_dtt("SELECT id_catalogo_tempario FROM equ_campana WHERE id = @p0 AND @p1 IN (-1, id_empresa)", p_int_id, p_int_idEmpresa).Rows(0)(0))
        End Sub

    End Class

End Namespace
