Imports System.Data.SqlClient

Partial Module WebServiceLocal

    ''' <summary>
    ''' Marca filtroextra nos clientes cujos códigos vêm em tbClientes (coluna "codigo") e desmarca
    ''' os demais. Devolve em "codigo" quantos clientes ficaram marcados.
    ''' </summary>
    Public Function frmCDESC_MassaZenmetec_salvar(wn_registro As Integer, tbClientes As DataTable) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tbretorno As New dsRetornoWeb.retornoDataTable
        tbretorno.Rows.Add()
        tbretorno.Rows(0)("mensagem") = ""
        tbretorno.Rows(0)("vf") = False
        tbretorno.Rows(0)("codigo") = 0

        Dim cmLimpar As New SqlCommand
        cmLimpar.Connection = cn
        cmLimpar.CommandText = "update clientes set filtroextra=0 where filtroextra=1"

        Dim cmMarcar As New SqlCommand
        cmMarcar.Connection = cn
        cmMarcar.CommandText = "update clientes set filtroextra=1 where codigo=@pcodigo"
        cmMarcar.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim tr As SqlTransaction
        Dim wn_marcados As Integer = 0

        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmLimpar.Transaction = tr
            cmMarcar.Transaction = tr
        Catch exp As Exception
            fechar_cn(cn)
            tbretorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbretorno.Rows(0)("vf") = False
            Return tbretorno
        End Try

        Try
            cmLimpar.ExecuteNonQuery()

            For Each xrow As DataRow In tbClientes.Rows
                cmMarcar.Parameters("pcodigo").Value = xrow("codigo")
                wn_marcados += cmMarcar.ExecuteNonQuery()
            Next

            tr.Commit()
            fechar_cn(cn)

            tbretorno.Rows(0)("vf") = True
            tbretorno.Rows(0)("codigo") = wn_marcados

        Catch exp As Exception
            Try
                tr.Rollback()
                fechar_cn(cn)
                tbretorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, exp.Message, True)
                tbretorno.Rows(0)("vf") = False
            Catch expx As Exception
                tbretorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbretorno.Rows(0)("vf") = False
            End Try
        End Try

        Return tbretorno

    End Function

End Module
