Partial Module WebServiceLocal

    ''' <summary>
    ''' Marca filtroextra nos clientes cujos códigos vêm em tbClientes (coluna "codigo") e desmarca
    ''' os demais. Devolve em "codigo" quantos clientes ficaram marcados.
    ''' </summary>
    Public Function frmCDESC_MassaZenmetec_salvar(wn_registro As Integer, tbClientes As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           wsb_exec(cm, "update clientes set filtroextra=0 where filtroextra=1")
                                           Dim wn_marcados As Integer = 0
                                           For Each xrow As DataRow In tbClientes.Rows
                                               wn_marcados += wsb_exec(cm, "update clientes set filtroextra=1 where codigo=@pcodigo", "pcodigo", xrow("codigo"))
                                           Next
                                           rr("codigo") = wn_marcados
                                       End Sub)
    End Function

End Module
