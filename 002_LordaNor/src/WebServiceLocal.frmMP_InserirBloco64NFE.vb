Imports System.Data.SqlClient

Partial Module WebServiceLocal

    ' Keeps the public link in nfe_cabec.linkxml and the XML (wc_bloco64) as the note's emission
    ' XML (tipo 1), for the note whose codigo and chave match.
    Function frmMP_InserirBloco64NFE(wn_registro As Integer, wn_codnota As Integer, wc_linkxml As String, wc_chaveacesso As String, wc_bloco64 As String) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' The result row starts as a failure with an empty message. vf becomes True only after
        ' both statements run and the transaction commits.
        Dim ln As New dsRetornoWeb.retornoDataTable
        ln.Rows.Add()
        ln.Rows(0)("mensagem") = ""
        ln.Rows(0)("vf") = False

        Dim c1a As New SqlCommand
        c1a.Connection = cn
        ' The update matches on both codigo and chaveacesso, so a right code with a different key
        ' updates nothing and is reported as not found.
        c1a.CommandText = "update nfe_cabec set linkxml=@plinkxml where codigo=@pcodigo and chaveacesso=@pchaveacesso"
        c1a.Parameters.Add("plinkxml", SqlDbType.VarChar).Value = wc_linkxml
        c1a.Parameters.Add("pcodigo", SqlDbType.Int).Value = wn_codnota
        c1a.Parameters.Add("pchaveacesso", SqlDbType.VarChar).Value = wc_chaveacesso

        Dim c1b As New SqlCommand
        c1b.Connection = cn
        ' cod_tipo is fixed at 1. The size -1 binds the XML as varchar(max).
        c1b.CommandText = "insert into nfe_cabecxml (cod_cabec,cod_tipo,xmlsat) values (@pcod_cabec,1,@pxmlsat)"
        c1b.Parameters.Add("pcod_cabec", SqlDbType.Int).Value = wn_codnota
        c1b.Parameters.Add("pxmlsat", SqlDbType.VarChar, -1).Value = wc_bloco64

        Dim trans As SqlTransaction
        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction
            ' Both commands need the transaction, because SqlClient rejects commands on a
            ' connection with a pending transaction unless Transaction is set.
            c1a.Transaction = trans
            c1b.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            ln.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            Return ln
        End Try

        Try
            ' The XML row is inserted only when the update touched a row. With a wrong key, 0 rows
            ' are affected and the transaction rolls back.
            If c1a.ExecuteNonQuery() = 0 Then
                trans.Rollback()
                ln.Rows(0)("mensagem") = "Nota Fiscal não encontrada."
            Else
                c1b.ExecuteNonQuery()
                trans.Commit()
                ln.Rows(0)("vf") = True
            End If
        Catch ex As Exception
            ' A failing rollback is swallowed so the original error's message is still returned.
            Try
                trans.Rollback()
            Catch exROLL As Exception
            End Try
            ln.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
        End Try
        fechar_cn(cn)

        Return ln
    End Function

End Module
