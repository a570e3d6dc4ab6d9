Imports System.Data.SqlClient

Partial Module WebServiceLocal

#Region "clientes"
    ' Customers by profile; a code of 0 (or option 0) leaves that filter off. wn_categoria 1 filters by the categories in tbCategoria.
    Public Function frmClientesPerfil_Filtrar(ByVal wn_registro As Integer, ByVal wn_pessoa As Integer, ByVal wn_sexo As Integer, ByVal wn_ecivil As Integer, ByVal wn_mes As Integer, ByVal wc_messtring As String, ByVal wn_grupo1 As Integer, ByVal wn_grupo2 As Integer,
                                              ByVal wl_emailcadastrado As Boolean, ByVal wn_periodocompra As Integer, ByVal wn_marca As Integer, ByVal wn_genero As Integer, ByVal wn_categoria As Integer, ByVal wn_tamanho As Integer,
                                              ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_periodocadastro As Integer, ByVal wd_iniciocadastro As Date, ByVal wd_finalcadastro As Date, ByVal tbCategoria As DataTable) As DataTable
        ' wo is filled up front with the fixed parameters; pcategoria entries are added later by
        ' wsb_filtro_lista.
        Dim wo As New List(Of Object)({"ppessoa", wn_pessoa, "psexo", wn_sexo, "pecivil", wn_ecivil, "pmes", wn_mes, "pgrupo1", wn_grupo1, "pgrupo2", wn_grupo2,
                                       "pcad1", wd_iniciocadastro.Date, "pcad2", wd_finalcadastro.Date.AddDays(1), "pinicio", wd_inicio.Date, "pfinal", wd_final.Date,
                                       "pmarca", wn_marca, "pgenero", wn_genero, "ptamanho", wn_tamanho})
        ' where 1=1 lets each filter start with " and".
        Dim wc_sql As String = "select clientes.* from clientes where 1=1"
        If wn_pessoa <> 0 Then wc_sql &= " and clientes.codpessoa=@ppessoa"
        If wn_sexo <> 0 Then wc_sql &= " and clientes.codsexo=@psexo"
        If wn_ecivil <> 0 Then wc_sql &= " and clientes.codecivil=@pecivil"
        If wn_mes <> 0 Then wc_sql &= " and month(clientes.nascimento)=@pmes"
        If wn_grupo1 <> 0 Then wc_sql &= " and clientes.codgrupo1=@pgrupo1"
        If wn_grupo2 <> 0 Then wc_sql &= " and clientes.codgrupo2=@pgrupo2"
        ' The email must be neither null nor blank.
        If wl_emailcadastrado Then wc_sql &= " and isnull(clientes.email,'')<>''"
        ' The day after the final date with a strict comparison keeps registrations at any hour of
        ' the final day.
        If wn_periodocadastro = 1 Then wc_sql &= " and clientes.datacadastro>=@pcad1 and clientes.datacadastro<@pcad2"
        ' All product filters sit in one exists subquery, so they must hold on the same sale item.
        If wn_periodocompra = 1 Or wn_marca <> 0 Or wn_genero <> 0 Or wn_categoria <> 0 Or wn_tamanho <> 0 Then
            wc_sql &= " and exists (select 1 from venda_cabec inner join venda_item on venda_item.cod_venda=venda_cabec.codigo inner join produto on venda_item.cod_produto=produto.codigo" &
                " inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo where venda_cabec.codcliente=clientes.codigo"
            If wn_periodocompra = 1 Then wc_sql &= " and venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal"
            If wn_marca <> 0 Then wc_sql &= " and modelo.cod_marca=@pmarca"
            If wn_genero <> 0 Then wc_sql &= " and modelo.cod_genero=@pgenero"
            ' The categories come from tbCategoria, not from the value of wn_categoria, and
            ' wsb_filtro_lista adds to wo, which must happen before wo.ToArray at the return.
            If wn_categoria <> 0 Then wc_sql &= wsb_filtro_lista("modelo.cod_categoria", tbCategoria, "pcategoria", wo)
            If wn_tamanho <> 0 Then wc_sql &= " and produto.cod_tamanho=@ptamanho"
            wc_sql &= ")"
        End If
        Return wsb_consulta(wn_registro, "retorno", wc_sql & " order by clientes.nome", wo.ToArray)
    End Function
#End Region

#Region "conciliação"
    ' Deletes a card file with its transactions and instalments; the sale payments it reconciled go back to pending.
    Public Function frmConciliacao_ApagarArquivo(ByVal wn_registro As Integer, ByVal wn_codigoarquivo As Integer) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' The sale payments are released first and set back to
                                           ' status 1, then instalments by transaction, then the
                                           ' transactions, then the file, so child rows go before
                                           ' the rows they reference.
                                           wsb_exec(cm, "update venda_financeiro set cod_concilia=null,cod_statusconcilia=1,cod_arquivo=null where cod_arquivo=@pcod_arquivo", "pcod_arquivo", wn_codigoarquivo)
                                           wsb_exec(cm, "delete from co_parcelas where cod_transacao in (select codigo from co_transacao where cod_arquivo=@pcod_arquivo)", "pcod_arquivo", wn_codigoarquivo)
                                           wsb_exec(cm, "delete from co_transacao where cod_arquivo=@pcod_arquivo", "pcod_arquivo", wn_codigoarquivo)
                                           wsb_exec(cm, "delete from co_arquivo where codigo=@pcod_arquivo", "pcod_arquivo", wn_codigoarquivo)
                                       End Sub)
    End Function
#End Region

#Region "crediário"
    ' Takes the fee (TAC) out of a contract: the new total, and the new value of each instalment that is not the down payment.
    Public Function frmCredRetirarTAC(ByVal wn_registro As Integer, ByVal wn_codigocontrato As Integer, ByVal wn_valortotal As Single, ByVal wn_valorparcela As Single) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                             ' The new total is worked out by the caller; here
                                             ' vltac is only set to zero.
                                             wsb_exec(cm, "update cred_contrato set vltac=0,vltotal=@pvltotal where codigo=@pcodigo", "pvltotal", wn_valortotal, "pcodigo", wn_codigocontrato)
                                             ' A null tipoentrada counts as 0, so down-payment
                                             ' rows keep their value and each other instalment
                                             ' gets the same new value.
                                             wsb_exec(cm, "update cred_parcela set valor=@pvalor where codcontrato=@pcodigo and isnull(tipoentrada,0)=0", "pvalor", wn_valorparcela, "pcodigo", wn_codigocontrato)
                                             rr("codigo") = wn_codigocontrato
                                         End Sub)
    End Function
#End Region

#Region "contas a pagar"
    Private Const c1_cnota_campos As String = "select cp_nota.*,cp_ccusto.descricao as ccusto_descricao,fornecedor.fantasia as fornecedor_descricao,fornecedor.razao,cp_grupo.descricao as grupo_descricao,cp_subgrupo.descricao as subgrupo_descricao" &
        ",usuario.descricao as usuario_descricao,fornecedor_endereco.cnpj,(select string_agg(pedcompra.codigopedido,@psepara) from cp_notapedido inner join pedcompra on cp_notapedido.cod_pedido=pedcompra.codigo" &
        " where cp_notapedido.cod_nota=cp_nota.codigo) as relacao_pedidos from cp_nota left join cp_ccusto on cp_nota.cod_ccusto=cp_ccusto.codigo left join fornecedor on cp_nota.cod_fornecedor=fornecedor.codigo" &
        " left join cp_grupo on cp_nota.cod_grupo=cp_grupo.codigo left join cp_subgrupo on cp_nota.cod_subgrupo=cp_subgrupo.codigo left join usuario on cp_nota.cod_usuario=usuario.codigo" &
        " left join fornecedor_endereco on cp_nota.chavecnpj=fornecedor_endereco.chave"

    ' Bills by number (blank: any), supplier range, group range and issue period.
    Public Function dsPagar_consulta_cnota_filtros(ByVal wn_registro As Integer, ByVal wc_nota As String, ByVal wn_codfor1 As Integer, ByVal wn_codfor2 As Integer, ByVal wn_codgrupo1 As Integer, ByVal wn_codgrupo2 As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date) As DataTable
        ' isnull maps a missing supplier or group to 0, so such bills appear only when the range
        ' starts at 0.
        Dim wc_sql As String = c1_cnota_campos & " where isnull(cp_nota.cod_fornecedor,0)>=@pfor1 and isnull(cp_nota.cod_fornecedor,0)<=@pfor2 and isnull(cp_nota.cod_grupo,0)>=@pgrupo1 and isnull(cp_nota.cod_grupo,0)<=@pgrupo2" &
            " and cp_nota.dtemissao>=@pinicio and cp_nota.dtemissao<=@pfinal"
        ' The trimmed number must match exactly.
        If Trim(wc_nota) <> "" Then wc_sql &= " and cp_nota.nota=@pnota"
        ' vbCrLf as separator puts each linked order number on its own line.
        Return wsb_consulta(wn_registro, "retorno", wc_sql & " order by cp_nota.dtemissao,cp_nota.codigo", "pfor1", wn_codfor1, "pfor2", wn_codfor2, "pgrupo1", wn_codgrupo1, "pgrupo2", wn_codgrupo2,
                           "pinicio", wd_dtinicio.Date, "pfinal", wd_dtfinal.Date, "pnota", Trim(wc_nota), "psepara", vbCrLf)
    End Function

    ' Bills linked to the purchase order with this number.
    Public Function dsPagar_consulta_cnota_pedcompra(ByVal wn_registro As Integer, ByVal wc_codigopedido As String) As DataTable
        ' The order number is trimmed; with IN, a bill appears once even when it is linked to that
        ' order more than once.
        Return wsb_consulta(wn_registro, "retorno", c1_cnota_campos & " where cp_nota.codigo in (select cp_notapedido.cod_nota from cp_notapedido inner join pedcompra on cp_notapedido.cod_pedido=pedcompra.codigo where pedcompra.codigopedido=@ppedido)" &
                           " order by cp_nota.dtemissao,cp_nota.codigo", "ppedido", Trim(wc_codigopedido), "psepara", vbCrLf)
    End Function
#End Region

End Module
