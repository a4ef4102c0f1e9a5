''' <summary>
''' Requests ejemplo.aspx from a server on local port 8080 with campana 1 and a chosen empresa, then
''' checks the returned text. For empresa 1 it expects Modelo A but not Modelo C, and S-001 but not
''' S-002. With empresa 2, S-001 must be absent.
''' </summary>
<TestClass>
Public Class ejemploTest

    Private Function f_str_pagina(ByVal p_str_empresa As String) As String
        Using l_http As New Net.Http.HttpClient
            Return l_http.GetStringAsync("http://127.0.0.1:8080/ejemplo.aspx?campana=1&empresa=" & p_str_empresa).Result
        End Using
    End Function

    <TestMethod>
    Public Sub modelosCampana()
        Dim l_str_pagina As String = f_str_pagina("1")
        Assert.IsTrue(l_str_pagina.Contains("Modelo A"))
        Assert.IsFalse(l_str_pagina.Contains("Modelo C"))
    End Sub

    <TestMethod>
    Public Sub pendientesCampana()
        Dim l_str_pagina As String = f_str_pagina("1")
        Assert.IsTrue(l_str_pagina.Contains("S-001"))
        Assert.IsFalse(l_str_pagina.Contains("S-002"))
        Assert.IsFalse(f_str_pagina("2").Contains("S-001"))
    End Sub

End Class
