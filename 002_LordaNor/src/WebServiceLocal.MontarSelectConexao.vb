' Builds the SQL text used to send table contents from a server database to one store, and clears
' that store's processed change queues afterwards. Each montar_* function returns one of two
' queries. The full-load form returns every row tagged with operation 'I'. The incremental form
' joins the table to its <table>_atualiza queue for the store in @ploja and orders rows by
' chave_atualiza. Every returned statement expects the caller to bind an integer @ploja. Queue
' rows are first flagged with deletar=1 by montar_cm_basicas_marcar, and deletar_tabelas_servidor
' later deletes only flagged rows, so marking must come first.
Imports System.Data.SqlClient
Imports System.ServiceModel.Channels

Partial Module WebServiceLocal
    ''' <summary>
    ''' Returns True only when the store stamp, the loja_atualiza insert and every queue delete
    ''' commit together. It returns False if the connection or transaction cannot be started, or if
    ''' any statement fails, in which case the work is rolled back.
    ''' </summary>
    Public Function deletar_tabelas_servidor(wn_registro As Integer, wn_codigoloja As Integer) As Boolean
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        ' Holds the local clock only until the server time read inside the transaction replaces
        ' it.
        Dim wdt_dtcomunica As Date = Now
        Dim cm As New SqlCommand
        cm.Connection = cn
        ' This single @ploja parameter is shared by every delete statement that is later assigned
        ' to cm.CommandText.
        cm.Parameters.Add("ploja", SqlDbType.Int)
        cm.Parameters("ploja").Value = wn_codigoloja

        Dim cmdata As New SqlCommand
        cmdata.Connection = cn
        ' The communication stamp is taken from the database server's clock, not the caller's, so
        ' all stores are stamped on one time base.
        cmdata.CommandText = ("select getdate()")

        Dim cmloja As New SqlCommand
        cmloja.Connection = cn
        ' Records when the store last communicated and sets comunica=1 for that store's loja row.
        cmloja.CommandText = "update loja set dtcomunica=@pdtcomunica,comunica=1 where codigo=@pcodigo"
        cmloja.Parameters.Add("pdtcomunica", SqlDbType.Date)
        cmloja.Parameters.Add("pcodigo", SqlDbType.Int)
        cmloja.Parameters("pcodigo").Value = wn_codigoloja

        Dim cminsert_loja As New SqlCommand
        cminsert_loja.Connection = cn
        ' Queues a 'U' operation for the store's own loja row, and the store is used both as queue
        ' owner (loja) and as the record (cod_loja).
        cminsert_loja.CommandText = "insert into loja_atualiza (loja,cod_loja,operacao) values (@ploja,@pcod_loja,'U')"
        cminsert_loja.Parameters.Add("ploja", SqlDbType.Int)
        cminsert_loja.Parameters.Add("pcod_loja", SqlDbType.Int)
        cminsert_loja.Parameters("ploja").Value = wn_codigoloja
        cminsert_loja.Parameters("pcod_loja").Value = wn_codigoloja

        ' No statement runs until the connection is open and all four commands are enlisted in the
        ' same transaction. A failure here returns False before anything is changed.
        Dim tran As SqlTransaction
        Try
            Call abrir_cnSQL(cn)
            tran = cn.BeginTransaction
            cm.Transaction = tran
            cmdata.Transaction = tran
            cmloja.Transaction = tran
            cminsert_loja.Transaction = tran
        Catch ex As Exception
            ' tran was never assigned on this path, so there is nothing to roll back, only the
            ' connection to close.
            Call fechar_cn(cn)
            Return False
        End Try

        Try
            ' CDate converts the scalar returned by getdate() into the value bound to
            ' @pdtcomunica.
            wdt_dtcomunica = CDate(cmdata.ExecuteScalar)
            cmloja.Parameters("pdtcomunica").Value = wdt_dtcomunica
            cmloja.ExecuteNonQuery()
            cminsert_loja.ExecuteNonQuery()
            ' Each call clears only the queue rows already flagged deletar=1 for this store. Rows
            ' queued after the flag was set keep deletar unset and survive until the next cycle.
            cm.CommandText = montar_cm_basicas_delete("marca")
            cm.ExecuteNonQuery()
            cm.CommandText = montar_cm_basicas_delete("grupo")
            cm.ExecuteNonQuery()
            cm.CommandText = montar_cm_basicas_delete("genero")
            cm.ExecuteNonQuery()
            cm.CommandText = montar_cm_basicas_delete("categoria")
            cm.ExecuteNonQuery()
            cm.CommandText = montar_cm_basicas_delete("subCategoria")
            cm.ExecuteNonQuery()
            cm.CommandText = montar_cm_basicas_delete("colecao")
            cm.ExecuteNonQuery()
            cm.CommandText = montar_cm_basicas_delete("cor")
            cm.ExecuteNonQuery()
            cm.CommandText = montar_cm_basicas_delete("tamanho")
            cm.ExecuteNonQuery()
            cm.CommandText = montar_cm_basicas_delete("unidade")
            cm.ExecuteNonQuery()
            cm.CommandText = montar_cm_basicas_delete("modelo")
            cm.ExecuteNonQuery()
            cm.CommandText = montar_cm_basicas_delete("modelo_cor")
            cm.ExecuteNonQuery()
            cm.CommandText = montar_cm_basicas_delete("produto")
            cm.ExecuteNonQuery()
            ' Also clears loja_atualiza, but it only removes the row inserted above if that row's
            ' deletar value is 1.
            cm.CommandText = montar_cm_basicas_delete("loja")
            cm.ExecuteNonQuery()
            cm.CommandText = montar_cm_basicas_delete("usuario")
            cm.ExecuteNonQuery()
            cm.CommandText = montar_cm_basicas_delete("vendedor")
            cm.ExecuteNonQuery()
            cm.CommandText = montar_cm_basicas_delete("venda_pagto")
            cm.ExecuteNonQuery()
            cm.CommandText = montar_cm_basicas_delete("venda_movimento")
            cm.ExecuteNonQuery()
            cm.CommandText = montar_cm_basicas_delete("acesso_opcoes")
            cm.ExecuteNonQuery()
            cm.CommandText = montar_cm_basicas_delete("acesso_botao")
            cm.ExecuteNonQuery()
            cm.CommandText = montar_cm_basicas_delete("pr_cabec")
            cm.ExecuteNonQuery()
            cm.CommandText = montar_cm_basicas_delete("pr_itens")
            cm.ExecuteNonQuery()
            cm.CommandText = montar_cm_basicas_delete("pr_modelos")
            cm.ExecuteNonQuery()
            cm.CommandText = montar_cm_basicas_delete("pr_cabecbrinde")
            cm.ExecuteNonQuery()
            cm.CommandText = montar_cm_basicas_delete("pr_modelosbrinde")
            cm.ExecuteNonQuery()
            cm.CommandText = montar_cm_basicas_delete("modelo_cor_fotos")
            cm.ExecuteNonQuery()

            ' Commit happens only after all queue deletes succeed, so a failure part-way leaves
            ' every queue table as it was.
            tran.Commit()
            Call fechar_cn(cn)
            Return True
        Catch exS As Exception
            ' Rollback errors are swallowed so the function still closes the connection and
            ' reports False.
            Try
                tran.Rollback()
            Catch exROLL As Exception
            End Try
            Call fechar_cn(cn)
            Return False
        End Try
    End Function

#Region "carga total"
    ''' <summary>
    ''' Full load returns promotion headers linked to the store through pr_lojas that have
    ''' cod_status=2 and a dtfinal not earlier than one day before the server's current time.
    ''' Example: if GETDATE() is noon today, a promotion ending at 13:00 yesterday is still sent.
    ''' </summary>
    Public Function montar_select_pr_cabec(wl_cargatotal As Boolean) As String
        Dim wc_cm As String = ""

        If wl_cargatotal = True Then
            ' GETDATE()-1 subtracts one day from the datetime, not one unit of some other period.
            wc_cm = "select * from pr_cabec where codigo in (select cod_cabec from pr_lojas where cod_loja=@ploja) and cod_status=2 And dtfinal>= GETDATE()-1"
        Else
            ' The incremental form returns queued headers in the order they were queued, with no
            ' status or date filter.
            wc_cm = "Select pr_cabec.* from pr_cabec inner join pr_cabec_atualiza On pr_cabec.codigo=pr_cabec_atualiza.cod_pr_cabec where loja=@ploja order by chave_atualiza"
        End If

        Return wc_cm
    End Function
    ''' <summary>
    ''' Items are chosen through their header, so in full load they follow exactly the same store,
    ''' status and end-date rules as montar_select_pr_cabec.
    ''' </summary>
    Public Function montar_select_pr_itens(wl_cargatotal As Boolean) As String
        Dim wc_cm As String = ""

        If wl_cargatotal = True Then
            wc_cm = "Select * from pr_itens where cod_cabec In (Select cod_cabec from pr_lojas inner join pr_cabec On pr_cabec.codigo=pr_lojas.cod_cabec where cod_loja=@ploja And cod_status=2 And dtfinal>= GETDATE()-1)"
        Else
            wc_cm = "Select pr_itens.* from pr_itens inner join pr_itens_atualiza On pr_itens.codigo=pr_itens_atualiza.cod_pr_itens where loja=@ploja order by chave_atualiza"
        End If

        Return wc_cm
    End Function
    ''' <summary>
    ''' Follows the same header-based rules as montar_select_pr_itens, applied to pr_modelos.
    ''' </summary>
    Public Function montar_select_pr_modelos(wl_cargatotal As Boolean) As String
        Dim wc_cm As String = ""

        If wl_cargatotal = True Then
            wc_cm = "Select * from pr_modelos where cod_cabec In (Select cod_cabec from pr_lojas inner join pr_cabec On pr_cabec.codigo=pr_lojas.cod_cabec where cod_loja=@ploja And cod_status=2 And dtfinal>= GETDATE()-1)"
        Else
            wc_cm = "Select pr_modelos.* from pr_modelos inner join pr_modelos_atualiza On pr_modelos.codigo=pr_modelos_atualiza.cod_pr_modelos where loja=@ploja order by chave_atualiza"
        End If

        Return wc_cm
    End Function
    ''' <summary>
    ''' This is the gift-promotion counterpart of montar_select_pr_cabec. It uses pr_lojasbrinde for
    ''' the store link and pr_cabecbrinde_atualiza for the queue.
    ''' </summary>
    Public Function montar_select_pr_cabecbrinde(wl_cargatotal As Boolean) As String
        Dim wc_cm As String = ""

        If wl_cargatotal = True Then
            wc_cm = "Select * from pr_cabecbrinde where codigo In (Select cod_cabec from pr_lojasbrinde where cod_loja=@ploja) And cod_status=2 And dtfinal>= GETDATE()-1"
        Else
            wc_cm = "Select pr_cabecbrinde.* from pr_cabecbrinde inner join pr_cabecbrinde_atualiza On pr_cabecbrinde.codigo=pr_cabecbrinde_atualiza.cod_pr_cabecbrinde where loja=@ploja order by chave_atualiza"
        End If

        Return wc_cm
    End Function
    ''' <summary>
    ''' Gift-promotion models are selected through their pr_cabecbrinde header, using the same
    ''' status and end-date rules.
    ''' </summary>
    Public Function montar_select_pr_modelosbrinde(wl_cargatotal As Boolean) As String
        Dim wc_cm As String = ""

        If wl_cargatotal = True Then
            wc_cm = "Select * from pr_modelosbrinde where cod_cabec In (Select cod_cabec from pr_lojasbrinde inner join pr_cabecbrinde On pr_cabecbrinde.codigo=pr_lojasbrinde.cod_cabec where cod_loja=@ploja And cod_status=2 And dtfinal>= GETDATE()-1)"
        Else
            wc_cm = "Select pr_modelosbrinde.* from pr_modelosbrinde inner join pr_modelosbrinde_atualiza On pr_modelosbrinde.codigo=pr_modelosbrinde_atualiza.cod_pr_modelosbrinde where loja=@ploja order by chave_atualiza"
        End If

        Return wc_cm
    End Function

    ''' <summary>
    ''' wc_tb is concatenated directly into the SQL. The incremental form relies on the naming
    ''' pattern in which &lt;tb&gt;_atualiza holds a cod_&lt;tb&gt; column. Example: "cor" joins
    ''' cor_atualiza on cor.codigo=cor_atualiza.cod_cor.
    ''' </summary>
    Public Function montar_cm_basicas_select(wc_tb As String, wl_cargatotal As Boolean) As String
        Dim wc_cm As String = ""

        If wl_cargatotal = True Then
            ' The literal 'I' gives full-load rows the same column shape as incremental rows, so a
            ' consumer can treat every row as an insert.
            wc_cm = "Select codigo,descricao,'I' as operacao from " & wc_tb
        Else
            wc_cm = "select codigo,descricao,operacao from " & wc_tb & " inner join " & wc_tb & "_atualiza on " & wc_tb & ".codigo=" & wc_tb & "_atualiza.cod_" & wc_tb & " where loja=@ploja order by chave_atualiza"
        End If

        Return wc_cm
    End Function

    ''' <summary>
    ''' Flags every queue row currently held for the store. It is paired with
    ''' montar_cm_basicas_delete so that only rows flagged at this point are later removed.
    ''' </summary>
    Public Function montar_cm_basicas_marcar(wc_tb As String) As String
        Dim wc_cm As String = ""

        wc_cm = "update " & wc_tb & "_atualiza set deletar=1 where loja=@ploja"

        Return wc_cm
    End Function
    Public Function montar_cm_basicas_delete(wc_tb As String) As String
        Dim wc_cm As String = ""

        wc_cm = "delete from " & wc_tb & "_atualiza where loja=@ploja and deletar=1"

        Return wc_cm
    End Function

    ''' <summary>
    ''' Works like montar_cm_basicas_select but adds the cnpj column.
    ''' </summary>
    Public Function montar_cm_marca_select(wc_tb As String, wl_cargatotal As Boolean) As String
        Dim wc_cm As String = ""

        If wl_cargatotal = True Then
            wc_cm = "select codigo,descricao,cnpj,'I' as operacao from " & wc_tb
        Else
            wc_cm = "select codigo,descricao,cnpj,operacao from " & wc_tb & " inner join " & wc_tb & "_atualiza on " & wc_tb & ".codigo=" & wc_tb & "_atualiza.cod_" & wc_tb & " where loja=@ploja order by chave_atualiza"
        End If

        Return wc_cm
    End Function

    ''' <summary>
    ''' The full-load form also returns ordem, which the incremental form does not, so the column
    ''' set differs between the two modes.
    ''' </summary>
    Public Function montar_cm_categoria_select(wc_tb As String, wl_cargatotal As Boolean) As String
        Dim wc_cm As String = ""

        If wl_cargatotal = True Then
            wc_cm = "select codigo,descricao,ncmpadrao,'I' as operacao,ordem  from " & wc_tb
        Else
            wc_cm = "select codigo,descricao,ncmpadrao,operacao from " & wc_tb & " inner join " & wc_tb & "_atualiza on " & wc_tb & ".codigo=" & wc_tb & "_atualiza.cod_" & wc_tb & " where loja=@ploja order by chave_atualiza"
        End If

        Return wc_cm
    End Function

    ''' <summary>
    ''' Returns ordem in both modes, next to the basic code and description columns.
    ''' </summary>
    Public Function montar_cm_tamanho_select(wc_tb As String, wl_cargatotal As Boolean) As String
        Dim wc_cm As String = ""

        If wl_cargatotal = True Then
            wc_cm = "select codigo,descricao,'I' as operacao,ordem  from " & wc_tb
        Else
            wc_cm = "select codigo,descricao,operacao,ordem from " & wc_tb & " inner join " & wc_tb & "_atualiza on " & wc_tb & ".codigo=" & wc_tb & "_atualiza.cod_" & wc_tb & " where loja=@ploja order by chave_atualiza"
        End If

        Return wc_cm
    End Function

    ''' <summary>
    ''' The incremental form skips queue entries with operacao 'D', so deletions of models are never
    ''' sent through this query.
    ''' </summary>
    Public Function montar_cm_modelo_select(wc_tb As String, wl_cargatotal As Boolean) As String
        Dim wc_cm As String = ""

        If wl_cargatotal = True Then
            wc_cm = "select codigo,ativo,descricao,cod_marca,cod_grupo,cod_genero,cod_categoria,cod_subcategoria,cod_colecao,cod_unidade,tributos_aproximados,ncm,cod_regimeentrada,grade_vitrine,ifederal,iestadual,'I' as operacao from " & wc_tb
        Else
            wc_cm = "select codigo,ativo,descricao,cod_marca,cod_grupo,cod_genero,cod_categoria,cod_subcategoria,cod_colecao,cod_unidade,tributos_aproximados,ncm,cod_regimeentrada,grade_vitrine,ifederal,iestadual,operacao from " & wc_tb & " inner join " & wc_tb & "_atualiza on " & wc_tb & ".codigo=" & wc_tb & "_atualiza.cod_" & wc_tb & " where loja=@ploja and operacao<>'D' order by chave_atualiza"
        End If

        Return wc_cm
    End Function

    ''' <summary>
    ''' The table name is fixed to modelo_cor. The left join to preco_loja is limited to the current
    ''' store, so other stores' prices never match. If the store price is null or 0, the row falls
    ''' back to precovenda. Example: precoloja NULL or 0 with precovenda 50 gives 50, while
    ''' precoloja 45 gives 45.
    ''' </summary>
    Public Function montar_cm_modelo_cor_select(wc_tb As String, wl_cargatotal As Boolean) As String
        Dim wc_cm As String = ""

        If wl_cargatotal = True Then
            wc_cm = "select modelo_cor.codigo,modelo_cor.cod_modelo,cod_cor,cor_aux,iif(isnull(preco_loja.precoloja,0)=0,precovenda,isnull(preco_loja.precoloja,0)) as precovenda,precovendainicial,precoparcelado,precoatacado,'I' as operacao from modelo_cor left join preco_loja on (modelo_cor.codigo=preco_loja.cod_modelocor and preco_loja.cod_loja=@ploja)"
        Else
            ' The @ploja parameter appears twice here, once in the price join and once in the
            ' queue filter, and both take the same bound value. Queue entries with operacao 'D'
            ' are excluded.
            wc_cm = "select modelo_cor.codigo,modelo_cor.cod_modelo,cod_cor,cor_aux,iif(isnull(preco_loja.precoloja,0)=0,precovenda,isnull(preco_loja.precoloja,0)) as precovenda,precovendainicial,precoparcelado,precoatacado,operacao from modelo_cor inner join modelo_cor_atualiza on modelo_cor.codigo=modelo_cor_atualiza.cod_modelo_cor left join preco_loja on (modelo_cor.codigo=preco_loja.cod_modelocor and preco_loja.cod_loja=@ploja) where loja=@ploja and operacao<>'D' order by chave_atualiza"
        End If

        Return wc_cm
    End Function

    ''' <summary>
    ''' Like the model query, the incremental form leaves out queued deletions ('D').
    ''' </summary>
    Public Function montar_cm_produto_select(wc_tb As String, wl_cargatotal As Boolean) As String
        Dim wc_cm As String = ""

        If wl_cargatotal = True Then
            wc_cm = "select codigo,cod_modelocor,cod_tamanho,codbarras,codproprio,codEAN,'I' as operacao from " & wc_tb
        Else
            wc_cm = "select codigo,cod_modelocor,cod_tamanho,codbarras,codproprio,codEAN,operacao from " & wc_tb & " inner join " & wc_tb & "_atualiza on " & wc_tb & ".codigo=" & wc_tb & "_atualiza.cod_" & wc_tb & " where loja=@ploja and operacao<>'D' order by chave_atualiza"
        End If

        Return wc_cm
    End Function
    ''' <summary>
    ''' The full-load form reads only the loja row whose codigo is the store itself. The incremental
    ''' form reads the store's queued loja entries. Both return the same configuration columns plus
    ''' operacao.
    ''' </summary>
    Public Function montar_cm_loja_select(wc_tb As String, wl_cargatotal As Boolean) As String
        Dim wc_cm As String = ""

        If wl_cargatotal = True Then
            wc_cm = "select fantasia,razao,siglaloja,nomeetiqueta,desconto,titulo_pedido,subtitulo_pedido,vias_pedido,banca_autorizacao,regime_tributario," &
                "icms_cst,icms_aliquota,pis_cst,pis_aliquota,cofins_cst,cofins_aliquota,cfop,bloqueiavenda,icms_cstST,icms_aliquotaST,pis_cstST,pis_aliquotaST,cofins_cstST,cofins_aliquotaST,cfopST,obsSAT," &
                "descontovm,prefixo_parcelamento,descontosupervisor,logo,tamanhomotivo,ClienteTroca,DescontoValeAutomatico,OrdemImpressaoCupom,AlteraPrecoTroca,ObsPedidoVenda,ObsSacolaCliente,UsarCodigoEAN,tamanhomotivovendaex,DescontoValeAutomaticoPromo," &
                "deposito,ImpressaoGerencial,QtdDiasRelatorio,AlteracaoPrecoFechaCaixa,atacado_usar,atacado_vlminimo,atacado_qtdminimo,atacado_desconto,diretorio_raiz,letra_raiz,exibirfotopdv,qtddiasmovimentocaixa,'I' as operacao from loja where codigo=@ploja"
        Else
            wc_cm = "select fantasia,razao,siglaloja,nomeetiqueta,desconto,titulo_pedido,subtitulo_pedido,vias_pedido,banca_autorizacao,regime_tributario," &
                "icms_cst,icms_aliquota,pis_cst,pis_aliquota,cofins_cst,cofins_aliquota,cfop,bloqueiavenda,icms_cstST,icms_aliquotaST,pis_cstST,pis_aliquotaST,cofins_cstST,cofins_aliquotaST,cfopST,obsSAT," &
                "descontovm,prefixo_parcelamento,descontosupervisor,logo,tamanhomotivo,ClienteTroca,DescontoValeAutomatico,OrdemImpressaoCupom,AlteraPrecoTroca,ObsPedidoVenda,ObsSacolaCliente,UsarCodigoEAN,tamanhomotivovendaex,DescontoValeAutomaticoPromo," &
                "deposito,ImpressaoGerencial,QtdDiasRelatorio,AlteracaoPrecoFechaCaixa,atacado_usar,atacado_vlminimo,atacado_qtdminimo,atacado_desconto,diretorio_raiz,letra_raiz,exibirfotopdv,qtddiasmovimentocaixa,operacao from " & wc_tb & " inner join " & wc_tb & "_atualiza on " & wc_tb & ".codigo=" & wc_tb & "_atualiza.cod_" & wc_tb & " where loja=@ploja order by chave_atualiza"
        End If

        Return wc_cm
    End Function


    ''' <summary>
    ''' Returns the user columns in both full-load and incremental modes.
    ''' </summary>
    Public Function montar_cm_usuario_select(wc_tb As String, wl_cargatotal As Boolean) As String
        Dim wc_cm As String = ""

        If wl_cargatotal = True Then
            wc_cm = "select codigo,cod_tipo,descricao,senha,cod_loja,ativo,ativoloja,'I' as operacao from " & wc_tb
        Else
            wc_cm = "select codigo,cod_tipo,descricao,senha,cod_loja,ativo,ativoloja,operacao from " & wc_tb & " inner join " & wc_tb & "_atualiza on " & wc_tb & ".codigo=" & wc_tb & "_atualiza.cod_" & wc_tb & " where loja=@ploja order by chave_atualiza"
        End If

        Return wc_cm
    End Function
    ''' <summary>
    ''' Returns the salesperson columns in both full-load and incremental modes.
    ''' </summary>
    Public Function montar_cm_vendedor_select(wc_tb As String, wl_cargatotal As Boolean) As String
        Dim wc_cm As String = ""

        If wl_cargatotal = True Then
            wc_cm = "select codigo,descricao,cod_loja,ativo,'I' as operacao from " & wc_tb
        Else
            wc_cm = "select codigo,descricao,cod_loja,ativo,operacao from " & wc_tb & " inner join " & wc_tb & "_atualiza on " & wc_tb & ".codigo=" & wc_tb & "_atualiza.cod_" & wc_tb & " where loja=@ploja order by chave_atualiza"
        End If

        Return wc_cm
    End Function

    ''' <summary>
    ''' Returns the payment-method columns in both full-load and incremental modes.
    ''' </summary>
    Public Function montar_cm_vendapagto_select(wc_tb As String, wl_cargatotal As Boolean) As String
        Dim wc_cm As String = ""

        If wl_cargatotal = True Then
            wc_cm = "select codigo,descricao,descricao_cupom,cod_grupo,ativo,pagacomissao,IDpagto,descontoforma,descontoacumulado,cod_tef,solicitaNSU,cod_adm,cod_sistematef,'I' as operacao from " & wc_tb
        Else
            wc_cm = "select codigo,descricao,descricao_cupom,cod_grupo,ativo,pagacomissao,IDpagto,descontoforma,descontoacumulado,cod_tef,solicitaNSU,cod_adm,cod_sistematef,operacao from " & wc_tb & " inner join " & wc_tb & "_atualiza on " & wc_tb & ".codigo=" & wc_tb & "_atualiza.cod_" & wc_tb & " where loja=@ploja order by chave_atualiza"
        End If

        Return wc_cm
    End Function
    ''' <summary>
    ''' Returns the movement-type columns in both full-load and incremental modes.
    ''' </summary>
    Public Function montar_cm_vendamovimento_select(wc_tb As String, wl_cargatotal As Boolean) As String
        Dim wc_cm As String = ""

        If wl_cargatotal = True Then
            wc_cm = "select codigo,descricao,cod_tipo,ativo,IDmovimento,'I' as operacao from " & wc_tb
        Else
            wc_cm = "select codigo,descricao,cod_tipo,ativo,IDmovimento,operacao from " & wc_tb & " inner join " & wc_tb & "_atualiza on " & wc_tb & ".codigo=" & wc_tb & "_atualiza.cod_" & wc_tb & " where loja=@ploja order by chave_atualiza"
        End If

        Return wc_cm
    End Function

    ''' <summary>
    ''' Returns the access-option columns in both full-load and incremental modes.
    ''' </summary>
    Public Function montar_cm_acesso_opcoes_select(wc_tb As String, wl_cargatotal As Boolean) As String
        Dim wc_cm As String = ""

        If wl_cargatotal = True Then
            wc_cm = "select codigo,guia,opcao,tipomaquina,tipoacesso,'I' as operacao from " & wc_tb
        Else
            wc_cm = "select codigo,guia,opcao,tipomaquina,tipoacesso,operacao from " & wc_tb & " inner join " & wc_tb & "_atualiza on " & wc_tb & ".codigo=" & wc_tb & "_atualiza.cod_" & wc_tb & " where loja=@ploja order by chave_atualiza"
        End If

        Return wc_cm
    End Function
    ''' <summary>
    ''' Works the same way as montar_cm_acesso_opcoes_select, but returns botao in place of
    ''' tipomaquina.
    ''' </summary>
    Public Function montar_cm_acesso_botao_select(wc_tb As String, wl_cargatotal As Boolean) As String
        Dim wc_cm As String = ""

        If wl_cargatotal = True Then
            wc_cm = "select codigo,guia,opcao,botao,tipoacesso,'I' as operacao from " & wc_tb
        Else
            wc_cm = "select codigo,guia,opcao,botao,tipoacesso,operacao from " & wc_tb & " inner join " & wc_tb & "_atualiza on " & wc_tb & ".codigo=" & wc_tb & "_atualiza.cod_" & wc_tb & " where loja=@ploja order by chave_atualiza"
        End If

        Return wc_cm
    End Function
#End Region

#Region "funções auxiliares"
    ''' <summary>
    ''' The choice depends on the module-level wc_tipoacesso. "D" returns wc_cnDireta and ignores
    ''' wn_registro, while any other value builds a string per registration number.
    ''' </summary>
    Public Function string_conexao(wn_registro As Integer) As String
        Dim wc_cn As String = ""

        If wc_tipoacesso = "D" Then
            wc_cn = wc_cnDireta
        Else
            wc_cn = retorna_string_conexao(wn_registro)
        End If

        Return wc_cn
    End Function

    Public Function retorna_string_conexao(wn_registo As Integer) As String
        ' The catalog suffix is the registration number minus this constant. Example: 1357930
        ' gives catalog DB6.
        wn_registo -= 1357924
        Try
            Dim wc_cn As String = ""

            wc_cn = "User ID=sa;PWD=<DB_PASSWORD>;Initial Catalog=DB" & wn_registo & ";Connect Timeout=10000;Data Source=localhost\LORDANOR"

            Return wc_cn
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Replaces an error body with a stored message only when wl_restricao is True and the body
    ''' contains "NVRI_". The lookup key is the text conteudo_linha_entretexto returns for the
    ''' "NVRI_"/"_NVRF" markers. In every other case the original body is returned.
    ''' </summary>
    Public Function mensagem_erro_comum(wn_registro As Integer, wc_corpo As String, wl_restricao As Boolean) As String
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim wc_msg As String = ""

        If wl_restricao = True Then
            If verificar_texto_existe_string(wc_corpo, "NVRI_") = True Then
                Dim wc_restricao = conteudo_linha_entretexto(wc_corpo, "NVRI_", "_NVRF")

                Dim cm As New SqlCommand
                cm.Connection = cn
                cm.CommandText = "select mensagem from mensagem_erro where restricao=@prestricao"
                cm.Parameters.Add("prestricao", SqlDbType.VarChar)
                cm.Parameters("prestricao").Value = wc_restricao

                Try
                    Call abrir_cnSQL(cn)
                    ' With no matching row, ExecuteScalar returns Nothing. That case is handled by
                    ' the fallback below.
                    wc_msg = CType(cm.ExecuteScalar, String)
                    Call fechar_cn(cn)
                Catch ex As Exception
                    Call fechar_cn(cn)
                    ' If the query fails, the caller still gets the original body instead of an
                    ' exception.
                    wc_msg = wc_corpo
                End Try

            Else
                wc_msg = wc_corpo
            End If
        Else
            wc_msg = wc_corpo
        End If

        ' VB string comparison treats Nothing and "" as equal, so both a missing message and an
        ' empty stored message fall back to wc_corpo.
        If wc_msg = Nothing Then wc_msg = wc_corpo

        Return wc_msg
    End Function
#End Region

    ''' <summary>
    ''' Extracts the numeric part of an order code by keeping, one character at a time, each
    ''' character that IsNumeric accepts. Example: " PC-00123 " gives "00123" and then 123. No
    ''' digits gives "", which IsNumeric rejects, so the result is 0.
    ''' </summary>
    Public Function retorno_ordem_codigo_pedcompra(wc_codigopedido As String) As Integer
        Dim wn_codigo As Integer = 0
        Dim wc_codigo As String = ""
        wc_codigopedido = Trim(wc_codigopedido)
        Dim wn_tamanho As Integer = Len(wc_codigopedido)
        Dim k As Integer
        For k = 1 To wn_tamanho
            If IsNumeric(Mid(wc_codigopedido, k, 1)) = True Then
                wc_codigo = wc_codigo & Mid(wc_codigopedido, k, 1)
            End If
        Next
        ' A result of exactly ten digits is mapped to 0 and never reaches CInt. Other digit
        ' strings are converted, and CInt raises OverflowException for values above Integer range.
        If Len(wc_codigo) = 10 Then
            wn_codigo = 0
        Else
            If IsNumeric(wc_codigo) Then wn_codigo = CInt(wc_codigo)
        End If

        Return wn_codigo
    End Function

End Module
