Imports System.Data.SqlClient

Module velmerex_testes

    ''' <summary>
    ''' Loads pending discount requests (cod_status=1) with their store name, ordered by date and
    ''' then store, and fills porcentagem row by row. DataAdapter.Fill opens and closes the
    ''' connection itself.
    ''' </summary>
    Public Function cabec_aprova_desconto(ByVal wn_registro As Int32) As DataTable
        Dim cn As New SqlConnection
        Dim retorno As New DataTable("retorno")
        Dim ln_cont_rec As Int32
        Dim ln_porcentagem As Single
        Dim da As SqlDataAdapter

        cn.ConnectionString = WebServiceLocal.string_conexao(wn_registro)

        Dim cmd As New SqlCommand
        cmd.Connection = cn

        ' porcentagem comes back as a zero placeholder column so the loop below can write into it.
        cmd.CommandText = "select desconto_aprovacao.codigo,data,loja.fantasia,vloriginal,vldesconto,vlliquido,solicitacao,cast(0 as decimal) as porcentagem,pedidointeiro,cod_produto,cod_tipo from desconto_aprovacao inner join loja on desconto_aprovacao.cod_loja=loja.codigo where cod_status=1 order by data,cod_loja"
        Try
            da = New SqlDataAdapter(cmd)
            da.Fill(retorno)

            For ln_cont_rec = 0 To retorno.Rows.Count - 1
                With retorno.Rows(ln_cont_rec)

                    ' Rows with a zero original value keep porcentagem at 0, which avoids dividing
                    ' by zero.
                    If .Item("vloriginal") = 0 Then
                        ln_porcentagem = 0
                    Else
                        ' The percentage off is (1 - vlliquido/vloriginal) * 100, rounded to two
                        ' decimals. For example, original 200 and liquid 150 give 1 - 0.75 = 0.25,
                        ' so 25.
                        ln_porcentagem = .Item("vlliquido") / .Item("vloriginal")
                        ln_porcentagem = 1 - ln_porcentagem
                        ln_porcentagem *= 100
                        ln_porcentagem = Math.Round(ln_porcentagem, 2)

                        ' When cod_tipo is 1, the stored vldesconto is moved into porcentagem and
                        ' vldesconto becomes the money difference. For example, vldesconto 10,
                        ' original 200 and liquid 180 give porcentagem 10 and vldesconto 20. Other
                        ' types get the computed percentage.
                        If .Item("cod_tipo") = 1 Then
                            .Item("porcentagem") = .Item("vldesconto")
                            .Item("vldesconto") = .Item("vloriginal") - .Item("vlliquido")
                        Else
                            .Item("porcentagem") = ln_porcentagem
                        End If
                    End If

                End With
            Next
        Catch ex As Exception
            ' Any failure, including one inside the loop, returns the table with no columns, so
            ' Columns.Count tells an error apart from an empty result.
            retorno.Columns.Clear()
        End Try

        Return retorno
    End Function

    ''' <summary>
    ''' Returns the item lines for a discount request. A whole order reads desconto_itens by header
    ''' code. Otherwise one product is described with vlliquido 0 and qtde 1, and wn_vloriginal is
    ''' then written into vlliquido.
    ''' </summary>
    Public Function itens_aprova_desconto(ByVal wn_registro As Int32, ByVal wn_codcabec As Int32, ByVal wl_pedidointeiro As Boolean, ByVal wn_codproduto As Int32, ByVal wn_vloriginal As Single) As DataTable
        Dim cn As New SqlConnection
        Dim retorno As New DataTable("retorno")
        Dim da As SqlDataAdapter

        cn.ConnectionString = WebServiceLocal.string_conexao(wn_registro)

        Dim cmd As New SqlCommand
        cmd.Connection = cn

        If wl_pedidointeiro Then
            cmd.CommandText = "select marca.descricao as descricao_marca,modelo.descricao as descricao_modelo,modelo_cor.cor_aux,tamanho.descricao as descricao_tamanho,desconto_itens.vlliquido,desconto_itens.qtde from desconto_itens inner join produto on desconto_itens.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo inner join marca on modelo.cod_marca=marca.codigo inner join tamanho on produto.cod_tamanho=tamanho.codigo where desconto_itens.cod_cabec = @pcod_cabec order by modelo.descricao"
            cmd.Parameters.Add("pcod_cabec", SqlDbType.Int)
            cmd.Parameters("pcod_cabec").Value = wn_codcabec
        Else
            cmd.CommandText = "select marca.descricao as descricao_marca,modelo.descricao as descricao_modelo,modelo_cor.cor_aux,tamanho.descricao as descricao_tamanho,cast(0 as decimal) as vlliquido,cast(1 as int) as qtde from produto inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo inner join marca on modelo.cod_marca=marca.codigo inner join tamanho on produto.cod_tamanho=tamanho.codigo where produto.codigo = @pcodigo order by modelo.descricao"
            cmd.Parameters.Add("pcodigo", SqlDbType.Int)
            cmd.Parameters("pcodigo").Value = wn_codproduto
        End If

        Try
            da = New SqlDataAdapter(cmd)
            da.Fill(retorno)

            If wl_pedidointeiro = False Then
                ' Relies on the product query returning a row; with no match, Rows(0) throws and
                ' the catch clears the columns.
                retorno.Rows(0).Item("vlliquido") = wn_vloriginal
            End If
        Catch ex As Exception
            retorno.Columns.Clear()
        End Try

        Return retorno
    End Function

    ''' <summary>
    ''' Sets the status and authorization text on one desconto_aprovacao row inside a transaction.
    ''' The outcome comes back in a one-row table: vf True with an empty mensagem on success, vf
    ''' False with a message otherwise.
    ''' </summary>
    Public Function Aprovar_Reprovar_Desconto(ByVal wn_registro As Int32, ByVal wn_codigo As Int32, ByVal wn_status As Int32, ByVal wc_autorizacao As String) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = WebServiceLocal.string_conexao(wn_registro)

        Dim zretorno As New dsRetornoWeb.retornoDataTable
        zretorno.Rows.Add()
        zretorno.Rows(0).Item("mensagem") = ""
        zretorno.Rows(0).Item("vf") = False

        Dim cmd As New SqlCommand
        cmd.Connection = cn

        cmd.CommandText = "update desconto_aprovacao set cod_status=@pcod_status,aprovacao=@paprovacao where codigo=@pcodigo"

        cmd.Parameters.Add("pcod_status", SqlDbType.Int)
        cmd.Parameters.Add("paprovacao", SqlDbType.VarChar)
        cmd.Parameters.Add("pcodigo", SqlDbType.Int)

        cmd.Parameters("pcod_status").Value = wn_status
        cmd.Parameters("paprovacao").Value = wc_autorizacao
        cmd.Parameters("pcodigo").Value = wn_codigo

        Dim wl_erro As Boolean = False
        Dim tran As SqlTransaction

        Try
            ' Opening and beginning the transaction are guarded on their own, so a connection
            ' failure returns its own message and never reaches the block that uses tran.
            Rotinas.abrir_cnSQL(cn)
            tran = cn.BeginTransaction()
            cmd.Transaction = tran
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            zretorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            zretorno.Rows(0).Item("vf") = False
            Return zretorno
        End Try

        Try
            cmd.ExecuteNonQuery()
            tran.Commit()

            Rotinas.fechar_cn(cn)
            zretorno.Rows(0).Item("mensagem") = ""
            zretorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            ' Rollback can fail too, for example if the connection dropped; the nested catch then
            ' returns a generic communication message.
            Try
                tran.Rollback()

                Rotinas.fechar_cn(cn)

                zretorno.Rows(0).Item("mensagem") = WebServiceLocal.mensagem_erro_comum(wn_registro, ex.Message, True)
                zretorno.Rows(0).Item("vf") = False
            Catch ex1 As Exception
                Rotinas.fechar_cn(cn)
                zretorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                zretorno.Rows(0).Item("vf") = False
            End Try
        End Try

        Return zretorno
    End Function

    ''' <summary>
    ''' Builds an authorization code from the request string. It makes three check digits with
    ''' gera_digito_modulo11, each over parts 2 and 3 plus the digits already produced, followed by
    ''' the number 10 + part 1 + part 6 - part 5.
    ''' </summary>
    Public Function gerar_autorizacao_desconto(ByVal wc_solicitacao As String) As String
        Dim solicitacao As String = ""

        Dim digito As String = ""
        Dim anterior As String = Rotinas.extrai_parte(wc_solicitacao, 2) & Rotinas.extrai_parte(wc_solicitacao, 3)

        digito = Rotinas.gera_digito_modulo11(anterior)
        ' Appending each digit to anterior makes every following digit depend on the earlier ones.
        anterior &= digito
        solicitacao &= digito

        digito = Rotinas.gera_digito_modulo11(anterior)
        anterior &= digito
        solicitacao &= digito

        digito = Rotinas.gera_digito_modulo11(anterior)
        anterior &= digito
        solicitacao &= digito

        Dim num As String = ""
        Dim ln_primeiro As Int32 = 0
        Dim ln_segundo As Int32 = 0
        Dim ln_terceiro As Int32 = 0

        ' Parts 1, 6 and 5 must parse as integers; CInt throws otherwise, and nothing here catches
        ' it.
        ln_primeiro = CInt(Rotinas.extrai_parte(wc_solicitacao, 1))
        ln_segundo = CInt(Rotinas.extrai_parte(wc_solicitacao, 6))
        ln_terceiro = CInt(Rotinas.extrai_parte(wc_solicitacao, 5))

        ' For example, parts 1, 6 and 5 of 3, 4 and 2 give 10+3+4-2 = 15, appended as "15". The
        ' number can also be negative or have several digits, so the code length varies.
        num = CStr(10 + ln_primeiro + ln_segundo - ln_terceiro)

        solicitacao &= num

        gerar_autorizacao_desconto = solicitacao
    End Function
End Module
