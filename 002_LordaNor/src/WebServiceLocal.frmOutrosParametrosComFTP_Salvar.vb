' Saves one batch of settings posted by a client form in a single SQL Server transaction and
' reports the outcome as a one-row status table. The first row of tbParametros supplies every
' value. It goes to the loja table, the global parametros table, the defeito_texto text and the
' mp_parametros FTP fields. Each store listed in tbLojas also gets a change record and a bumped
' communication counter. All commands are built and filled before the connection opens, then run
' in a fixed order on one transaction. Any failure rolls back the whole batch, so the tables are
' updated together or not at all.
Partial Module WebServiceLocal

    Public Function frmOutrosParametrosComFTP_Salvar(wn_registro As Integer, tbParametros As DataTable, tbLojas As DataTable) As DataTable
        ' The connection string is chosen by wn_registro. The same number is passed on to
        ' mensagem_erro_comum when an error message is built.
        Dim cn As New SqlClient.SqlConnection()
        cn.ConnectionString = string_conexao(wn_registro)

        ' The return table always holds exactly one row: mensagem carries the text shown to the
        ' user and vf is the success flag. It starts as empty text and False, and only a
        ' successful commit turns vf to True.
        Dim tb_retorno As New dsRetornoWeb.retornoDataTable()
        tb_retorno.Rows.Add()
        tb_retorno.Rows(0)("mensagem") = ""
        tb_retorno.Rows(0)("vf") = False

        Dim cmParametros As New SqlClient.SqlCommand
        cmParametros.Connection = cn
        ' The statement has no WHERE clause, so every row in loja receives the same values. Many
        ' of these fields are written again to parametros, with the same source columns, further
        ' down.
        cmParametros.CommandText = "update loja set prefixo_parcelamento=@pprefixo_parcelamento,tamanhomotivo=@ptamanhomotivo,ClienteTroca=@pClienteTroca,DescontoValeAutomatico=@pDescontoValeAutomatico,OrdemImpressaoCupom=@pOrdemImpressaoCupom,AlteraPrecoTroca=@pAlteraPrecoTroca,ObsPedidoVenda=@pObsPedidoVenda,ObsSacolaCliente=@pObsSacolaCliente,UsarCodigoEAN=@pUsarCodigoEAN,tamanhomotivovendaex=@ptamanhomotivovendaex,DescontoValeAutomaticoPromo=@pDescontoValeAutomaticoPromo,ImpressaoGerencial=@pImpressaoGerencial,QtdDiasRelatorio=@pQtdDiasRelatorio,AlteracaoPrecoFechaCaixa=@pAlteracaoPrecoFechaCaixa,exibirfotopdv=@pexibirfotopdv,qtddiasmovimentocaixa=@pqtddiasmovimentocaixa"
        ' Parameter names here leave out the @ used in the SQL text. Values are later set by these
        ' same names, so a renamed placeholder must be renamed in three places: the SQL, the Add
        ' call and the assignment.
        cmParametros.Parameters.Add("pprefixo_parcelamento", SqlDbType.VarChar)
        cmParametros.Parameters.Add("ptamanhomotivo", SqlDbType.Int)

        cmParametros.Parameters.Add("pClienteTroca", SqlDbType.Int)
        cmParametros.Parameters.Add("pDescontoValeAutomatico", SqlDbType.Decimal)
        cmParametros.Parameters.Add("pOrdemImpressaoCupom", SqlDbType.Int)
        cmParametros.Parameters.Add("pAlteraPrecoTroca", SqlDbType.Int)
        cmParametros.Parameters.Add("pObsPedidoVenda", SqlDbType.VarChar)
        cmParametros.Parameters.Add("pObsSacolaCliente", SqlDbType.VarChar)
        cmParametros.Parameters.Add("pUsarCodigoEAN", SqlDbType.Int)

        cmParametros.Parameters.Add("ptamanhomotivovendaex", SqlDbType.Int)
        cmParametros.Parameters.Add("pDescontoValeAutomaticoPromo", SqlDbType.Int)
        cmParametros.Parameters.Add("pImpressaoGerencial", SqlDbType.Bit)
        cmParametros.Parameters.Add("pQtdDiasRelatorio", SqlDbType.Int)
        cmParametros.Parameters.Add("pAlteracaoPrecoFechaCaixa", SqlDbType.Int)
        cmParametros.Parameters.Add("pexibirfotopdv", SqlDbType.Bit)
        cmParametros.Parameters.Add("pqtddiasmovimentocaixa", SqlDbType.Int)

        ' Rows(0) is read here, before any Try. An empty tbParametros, or a missing column name,
        ' throws straight to the caller instead of being turned into a message in tb_retorno.
        With tbParametros.Rows(0)
            cmParametros.Parameters("pprefixo_parcelamento").Value = .Item("wc_prefixo")
            cmParametros.Parameters("ptamanhomotivo").Value = .Item("wn_tamanhomotivo")
            cmParametros.Parameters("pClienteTroca").Value = .Item("wn_ClienteTroca")
            cmParametros.Parameters("pDescontoValeAutomatico").Value = .Item("wn_DescontoValeAutomatico")
            cmParametros.Parameters("pOrdemImpressaoCupom").Value = .Item("wn_OrdemImpressaoCupom")
            cmParametros.Parameters("pAlteraPrecoTroca").Value = .Item("wn_AlteraPrecoTroca")
            cmParametros.Parameters("pObsPedidoVenda").Value = .Item("wc_ObsPedidoVenda")
            cmParametros.Parameters("pObsSacolaCliente").Value = .Item("wc_ObsSacolaCliente")
            cmParametros.Parameters("pUsarCodigoEAN").Value = .Item("wn_UsarCodigoEAN")

            cmParametros.Parameters("ptamanhomotivovendaex").Value = .Item("wn_tamanhomotivovendaex")
            cmParametros.Parameters("pDescontoValeAutomaticoPromo").Value = .Item("wn_DescontoValeAutomaticoPromo")
            cmParametros.Parameters("pImpressaoGerencial").Value = .Item("wl_ImpressaoGerencial")
            cmParametros.Parameters("pQtdDiasRelatorio").Value = .Item("wn_QtdDiasRelatorio")
            cmParametros.Parameters("pAlteracaoPrecoFechaCaixa").Value = .Item("wn_AlteracaoPrecoFechaCaixa")
            cmParametros.Parameters("pexibirfotopdv").Value = .Item("wl_exibirfotopdv")
            cmParametros.Parameters("pqtddiasmovimentocaixa").Value = .Item("wn_qtddiasmovimentocaixa")
        End With

        Dim cmParametros_atualiza_Loja As New SqlClient.SqlCommand
        cmParametros_atualiza_Loja.Connection = cn
        ' Queues an 'U' change record for one store. The store code fills both loja and cod_loja,
        ' and a new value is bound on each pass of the loop below.
        cmParametros_atualiza_Loja.CommandText = "insert into loja_atualiza (loja,cod_loja,operacao) values (@ploja,@pcod_loja,'U')"
        cmParametros_atualiza_Loja.Parameters.Add("ploja", SqlDbType.Int)
        cmParametros_atualiza_Loja.Parameters.Add("pcod_loja", SqlDbType.Int)

        Dim cmContadorAtualizaLoja As New SqlClient.SqlCommand
        cmContadorAtualizaLoja.Connection = cn
        ' Adds one to comunica for the store whose codigo matches. Run once per store in tbLojas,
        ' so a store listed twice is counted twice and gets two loja_atualiza rows.
        cmContadorAtualizaLoja.CommandText = "update loja set comunica=comunica+1 where codigo=@pcodigo"
        cmContadorAtualizaLoja.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmParametros_sys As New SqlClient.SqlCommand
        cmParametros_sys.Connection = cn
        ' Writes the system-wide settings. Like the loja update it has no WHERE clause, so it sets
        ' every row of parametros to these values.
        cmParametros_sys.CommandText = "update parametros set margem_recebimento=@pmargem_recebimento,controle_pontos=@pcontrole_pontos,estoque_geral=@pestoque_geral,restricao_consulta_loja=@prestricao_consulta_loja,margem_modelocor=@pmargem_modelocor,baixa_retroativa=@pbaixa_retroativa,tcompraminimo=@ptcompraminimo,tcompramaximo=@ptcompramaximo,AlteraPrecoAuto=@pAlteraPrecoAuto,diavale=@pdiavale,maxparcelasvale=@pmaxparcelasvale,extensaovale=@pextensaovale,tamanhomotivo=@ptamanhomotivo,ClienteTroca=@pClienteTroca,diascupomtroca=@pdiascupomtroca,DescontoValeAutomatico=@pDescontoValeAutomatico,OrdemImpressaoCupom=@pOrdemImpressaoCupom,AlteraPrecoTroca=@pAlteraPrecoTroca,ObsPedidoVenda=@pObsPedidoVenda,ObsSacolaCliente=@pObsSacolaCliente,UsarCodigoEAN=@pUsarCodigoEAN,tamanhomotivovendaex=@ptamanhomotivovendaex,DescontoValeAutomaticoPromo=@pDescontoValeAutomaticoPromo,descricaopadraoextrato=@pdescricaopadraoextrato,ImpComprovanteFunc=@pImpComprovanteFunc,ImpressaoGerencial=@pImpressaoGerencial,QtdDiasRelatorio=@pQtdDiasRelatorio,AlteracaoPrecoFechaCaixa=@pAlteracaoPrecoFechaCaixa,AlertaTransferenciaDias=@pAlertaTransferenciaDias,tiporecebimentocompra=@ptiporecebimentocompra,exibirfotopdv=@pexibirfotopdv,DescricaoItemNFE=@pDescricaoItemNFE,qtddiasmovimentocaixa=@pqtddiasmovimentocaixa,tipo_transferencia_auto=@ptipo_transferencia_auto,recebimentocompleto=@precebimentocompleto,LancaPagarConciliacao=@pLancaPagarConciliacao,BuscaClienteNome=@pBuscaClienteNome,StatusInicialPedCompra=@pStatusInicialPedCompra,TipoExportarGrid=@pTipoExportarGrid,customediaponderada=@pcustomediaponderada,pedcompra_usarultimocusto=@ppedcompra_usarultimocusto,TransfCaixaMesmoDia=@pTransfCaixaMesmoDia"
        cmParametros_sys.Parameters.Add("pmargem_recebimento", SqlDbType.Int)
        cmParametros_sys.Parameters.Add("pcontrole_pontos", SqlDbType.Bit)
        cmParametros_sys.Parameters.Add("pestoque_geral", SqlDbType.Bit)
        cmParametros_sys.Parameters.Add("prestricao_consulta_loja", SqlDbType.Bit)
        cmParametros_sys.Parameters.Add("pmargem_modelocor", SqlDbType.Int)
        cmParametros_sys.Parameters.Add("pbaixa_retroativa", SqlDbType.Bit)
        cmParametros_sys.Parameters.Add("ptcompraminimo", SqlDbType.Int)
        cmParametros_sys.Parameters.Add("ptcompramaximo", SqlDbType.Int)
        cmParametros_sys.Parameters.Add("pAlteraPrecoAuto", SqlDbType.VarChar)
        cmParametros_sys.Parameters.Add("pdiavale", SqlDbType.Int)
        cmParametros_sys.Parameters.Add("pmaxparcelasvale", SqlDbType.Int)
        cmParametros_sys.Parameters.Add("pextensaovale", SqlDbType.Int)
        cmParametros_sys.Parameters.Add("ptamanhomotivo", SqlDbType.Int)
        cmParametros_sys.Parameters.Add("pClienteTroca", SqlDbType.Int)
        cmParametros_sys.Parameters.Add("pdiascupomtroca", SqlDbType.Int)
        cmParametros_sys.Parameters.Add("pDescontoValeAutomatico", SqlDbType.Decimal)
        cmParametros_sys.Parameters.Add("pOrdemImpressaoCupom", SqlDbType.Int)
        cmParametros_sys.Parameters.Add("pAlteraPrecoTroca", SqlDbType.Int)
        cmParametros_sys.Parameters.Add("pObsPedidoVenda", SqlDbType.VarChar)
        cmParametros_sys.Parameters.Add("pObsSacolaCliente", SqlDbType.VarChar)
        cmParametros_sys.Parameters.Add("pUsarCodigoEAN", SqlDbType.Int)

        cmParametros_sys.Parameters.Add("ptamanhomotivovendaex", SqlDbType.Int)
        cmParametros_sys.Parameters.Add("pDescontoValeAutomaticoPromo", SqlDbType.Int)
        cmParametros_sys.Parameters.Add("pdescricaopadraoextrato", SqlDbType.Int)
        cmParametros_sys.Parameters.Add("pImpComprovanteFunc", SqlDbType.Int)
        cmParametros_sys.Parameters.Add("pImpressaoGerencial", SqlDbType.Bit)
        cmParametros_sys.Parameters.Add("pQtdDiasRelatorio", SqlDbType.Int)
        cmParametros_sys.Parameters.Add("pAlteracaoPrecoFechaCaixa", SqlDbType.Int)
        cmParametros_sys.Parameters.Add("pAlertaTransferenciaDias", SqlDbType.Int)
        cmParametros_sys.Parameters.Add("ptiporecebimentocompra", SqlDbType.Int)
        cmParametros_sys.Parameters.Add("pexibirfotopdv", SqlDbType.Bit)

        cmParametros_sys.Parameters.Add("pDescricaoItemNFE", SqlDbType.Int)
        cmParametros_sys.Parameters.Add("pqtddiasmovimentocaixa", SqlDbType.Int)
        cmParametros_sys.Parameters.Add("ptipo_transferencia_auto", SqlDbType.Int)
        cmParametros_sys.Parameters.Add("precebimentocompleto", SqlDbType.VarChar)
        cmParametros_sys.Parameters.Add("pLancaPagarConciliacao", SqlDbType.VarChar)
        cmParametros_sys.Parameters.Add("pBuscaClienteNome", SqlDbType.VarChar)
        cmParametros_sys.Parameters.Add("pStatusInicialPedCompra", SqlDbType.Int)

        cmParametros_sys.Parameters.Add("pTipoExportarGrid", SqlDbType.Int)
        cmParametros_sys.Parameters.Add("pcustomediaponderada", SqlDbType.Bit)
        cmParametros_sys.Parameters.Add("ppedcompra_usarultimocusto", SqlDbType.Bit)
        cmParametros_sys.Parameters.Add("pTransfCaixaMesmoDia", SqlDbType.VarChar)

        ' Fills the parametros command from the same first row used for loja. Columns shared by
        ' both statements, such as wn_tamanhomotivo and wn_ClienteTroca, therefore get identical
        ' values in both tables.
        With tbParametros.Rows(0)
            cmParametros_sys.Parameters("pmargem_recebimento").Value = .Item("wn_margemrecebimento")
            cmParametros_sys.Parameters("pcontrole_pontos").Value = .Item("wl_controlepontos")
            cmParametros_sys.Parameters("pestoque_geral").Value = .Item("wl_estoquegeral")
            cmParametros_sys.Parameters("prestricao_consulta_loja").Value = .Item("wl_restricao")
            cmParametros_sys.Parameters("pmargem_modelocor").Value = .Item("wn_margemmodelocor")
            cmParametros_sys.Parameters("pbaixa_retroativa").Value = .Item("wl_baixaretroativa")
            cmParametros_sys.Parameters("ptcompraminimo").Value = .Item("wn_tminimo")
            cmParametros_sys.Parameters("ptcompramaximo").Value = .Item("wn_tmaximo")
            cmParametros_sys.Parameters("pAlteraPrecoAuto").Value = .Item("wc_alteraprecoauto")
            cmParametros_sys.Parameters("pdiavale").Value = .Item("wn_diavale")
            cmParametros_sys.Parameters("pmaxparcelasvale").Value = .Item("wn_maxparcelasvale")
            cmParametros_sys.Parameters("pextensaovale").Value = .Item("wn_extensaovale")
            cmParametros_sys.Parameters("ptamanhomotivo").Value = .Item("wn_tamanhomotivo")
            cmParametros_sys.Parameters("pClienteTroca").Value = .Item("wn_ClienteTroca")
            ' This is the only column checked before being read. Callers that send no
            ' wn_diascupomtroca column still succeed, while any other missing column throws an
            ' ArgumentException.
            If tbParametros.Columns.Contains("wn_diascupomtroca") Then
                cmParametros_sys.Parameters("pdiascupomtroca").Value = .Item("wn_diascupomtroca")
            Else
                ' Default used when the column is absent, so diascupomtroca is never left without
                ' a value on the update.
                cmParametros_sys.Parameters("pdiascupomtroca").Value = 30
            End If
            cmParametros_sys.Parameters("pDescontoValeAutomatico").Value = .Item("wn_DescontoValeAutomatico")
            cmParametros_sys.Parameters("pOrdemImpressaoCupom").Value = .Item("wn_OrdemImpressaoCupom")
            cmParametros_sys.Parameters("pAlteraPrecoTroca").Value = .Item("wn_AlteraPrecoTroca")
            cmParametros_sys.Parameters("pObsPedidoVenda").Value = .Item("wc_ObsPedidoVenda")
            cmParametros_sys.Parameters("pObsSacolaCliente").Value = .Item("wc_ObsSacolaCliente")
            cmParametros_sys.Parameters("pUsarCodigoEAN").Value = .Item("wn_UsarCodigoEAN")

            cmParametros_sys.Parameters("ptamanhomotivovendaex").Value = .Item("wn_tamanhomotivovendaex")
            cmParametros_sys.Parameters("pDescontoValeAutomaticoPromo").Value = .Item("wn_DescontoValeAutomaticoPromo")
            cmParametros_sys.Parameters("pdescricaopadraoextrato").Value = .Item("wn_descricaopadraoextrato")
            cmParametros_sys.Parameters("pImpComprovanteFunc").Value = .Item("wn_ImpComprovanteFunc")
            cmParametros_sys.Parameters("pImpressaoGerencial").Value = .Item("wl_ImpressaoGerencial")
            cmParametros_sys.Parameters("pQtdDiasRelatorio").Value = .Item("wn_QtdDiasRelatorio")
            cmParametros_sys.Parameters("pAlteracaoPrecoFechaCaixa").Value = .Item("wn_AlteracaoPrecoFechaCaixa")
            cmParametros_sys.Parameters("pAlertaTransferenciaDias").Value = .Item("wn_AlertaTransferenciaDias")
            cmParametros_sys.Parameters("ptiporecebimentocompra").Value = .Item("wn_tiporecebimentocompra")
            cmParametros_sys.Parameters("pexibirfotopdv").Value = .Item("wl_exibirfotopdv")

            cmParametros_sys.Parameters("pDescricaoItemNFE").Value = .Item("wn_DescricaoItemNFE")
            cmParametros_sys.Parameters("pqtddiasmovimentocaixa").Value = .Item("wn_qtddiasmovimentocaixa")
            ' The source column carries a wl_ prefix but is bound to an Int parameter. The value
            ' is converted to an integer when the command runs.
            cmParametros_sys.Parameters("ptipo_transferencia_auto").Value = .Item("wl_tipo_transferencia_auto")
            cmParametros_sys.Parameters("precebimentocompleto").Value = .Item("wc_recebimentocompleto")
            cmParametros_sys.Parameters("pLancaPagarConciliacao").Value = .Item("wc_LancaPagarConciliacao")
            cmParametros_sys.Parameters("pBuscaClienteNome").Value = .Item("wc_BuscaClienteNome")
            cmParametros_sys.Parameters("pStatusInicialPedCompra").Value = .Item("wn_StatusInicialPedCompra")

            cmParametros_sys.Parameters("pTipoExportarGrid").Value = .Item("wn_TipoExportarGrid")
            cmParametros_sys.Parameters("pcustomediaponderada").Value = .Item("wl_customediaponderada")
            cmParametros_sys.Parameters("ppedcompra_usarultimocusto").Value = .Item("wl_pedcompra_usarultimocusto")
            cmParametros_sys.Parameters("pTransfCaixaMesmoDia").Value = .Item("wc_TransfCaixaMesmoDia")
        End With

        Dim cmTextoCupomDefeito As New SqlClient.SqlCommand
        cmTextoCupomDefeito.Connection = cn
        ' With no WHERE clause, every row of defeito_texto gets the text from wc_texto.
        cmTextoCupomDefeito.CommandText = "update defeito_texto set texto=@ptexto"
        cmTextoCupomDefeito.Parameters.Add("ptexto", SqlDbType.VarChar)
        cmTextoCupomDefeito.Parameters("ptexto").Value = tbParametros.Rows(0)("wc_texto")

        ' FTP settings (host, user, password, path, image folder and compress flag) are copied as
        ' they arrive, one column per field, into every row of mp_parametros.
        Dim cmParametros_ftp As New SqlClient.SqlCommand
        cmParametros_ftp.Connection = cn
        cmParametros_ftp.CommandText = "update mp_parametros set ftp_host=@pftp_host,ftp_usuario=@pftp_usuario,ftp_senha=@pftp_senha,ftp_caminho=@pftp_caminho,ftp_imagem=@pftp_imagem,ftp_compactar=@pftp_compactar"
        cmParametros_ftp.Parameters.Add("pftp_host", SqlDbType.VarChar)
        cmParametros_ftp.Parameters.Add("pftp_usuario", SqlDbType.VarChar)
        cmParametros_ftp.Parameters.Add("pftp_senha", SqlDbType.VarChar)
        cmParametros_ftp.Parameters.Add("pftp_caminho", SqlDbType.VarChar)
        cmParametros_ftp.Parameters.Add("pftp_imagem", SqlDbType.VarChar)
        cmParametros_ftp.Parameters.Add("pftp_compactar", SqlDbType.Bit)

        With tbParametros.Rows(0)
            cmParametros_ftp.Parameters("pftp_host").Value = .Item("ftp_host")
            cmParametros_ftp.Parameters("pftp_usuario").Value = .Item("ftp_usuario")
            cmParametros_ftp.Parameters("pftp_senha").Value = .Item("ftp_senha")
            cmParametros_ftp.Parameters("pftp_caminho").Value = .Item("ftp_caminho")
            cmParametros_ftp.Parameters("pftp_imagem").Value = .Item("ftp_imagem")
            cmParametros_ftp.Parameters("pftp_compactar").Value = .Item("ftp_compactar")
        End With

        ' The outer Try only catches failures in opening the connection and starting the
        ' transaction. Once the transaction exists, failing statements are handled by the inner
        ' Try, so the two catches return different messages.
        Try
            abrir_cnSQL(cn)
            ' The transaction must be started, and attached to every command below, before any
            ' ExecuteNonQuery. SqlClient rejects a command on a connection with a pending
            ' transaction unless that command is enlisted in it.
            Dim tran As SqlClient.SqlTransaction = cn.BeginTransaction

            cmParametros.Transaction = tran
            cmParametros_atualiza_Loja.Transaction = tran
            cmContadorAtualizaLoja.Transaction = tran

            cmParametros_sys.Transaction = tran
            cmTextoCupomDefeito.Transaction = tran
            cmParametros_ftp.Transaction = tran
            Try
                ' The statements run in this order: loja, then the per-store pair, then
                ' parametros, defeito_texto and mp_parametros. If one throws, none of the later
                ' ones run, and the rollback undoes the earlier ones.
                cmParametros.ExecuteNonQuery()

                Dim iLoja As Integer
                ' An empty tbLojas skips the loop, so no change records are written and no
                ' counters move, but the global updates still run. With two store rows coded 3 and
                ' 7, the loop writes two loja_atualiza rows (3,3,'U') and (7,7,'U') and raises
                ' comunica by one for stores 3 and 7.
                For iLoja = 0 To tbLojas.Rows.Count - 1
                    With tbLojas.Rows(iLoja)
                        ' Each row of tbLojas must have a codigo column. The same parameter
                        ' objects are reused on every pass, with only their values changed.
                        cmParametros_atualiza_Loja.Parameters("ploja").Value = .Item("codigo")
                        cmParametros_atualiza_Loja.Parameters("pcod_loja").Value = .Item("codigo")
                        cmParametros_atualiza_Loja.ExecuteNonQuery()

                        cmContadorAtualizaLoja.Parameters("pcodigo").Value = .Item("codigo")
                        cmContadorAtualizaLoja.ExecuteNonQuery()
                    End With
                Next
                ' Runs only after every per-store insert and counter update has succeeded inside
                ' the same transaction.
                cmParametros_sys.ExecuteNonQuery()
                cmTextoCupomDefeito.ExecuteNonQuery()
                cmParametros_ftp.ExecuteNonQuery()

                ' Commit comes before the connection is closed and before vf is set. If the commit
                ' itself throws, the catch reports failure and vf stays False.
                tran.Commit()
                fechar_cn(cn)
                ' The message is reset to empty text on success. vf True is the caller's only sign
                ' that all six kinds of statement were committed.
                tb_retorno.Rows(0)("mensagem") = ""
                tb_retorno.Rows(0)("vf") = True
            Catch ex As Exception
                ' This nested Try guards the cleanup. If closing the connection or building the
                ' error message fails, the fixed fallback text below is returned instead of an
                ' exception reaching the caller.
                Try
                    ' The server may already have ended the transaction, in which case the rollback
                    ' throws; the connection is still closed and the original error reported.
                    Try
                        tran.Rollback()
                    Catch exRollback As Exception
                    End Try
                    fechar_cn(cn)
                    ' The original statement error ex is turned into user text by
                    ' mensagem_erro_comum, using this database's registro number. Any rollback
                    ' error is dropped and does not replace it.
                    tb_retorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                    tb_retorno.Rows(0)("vf") = False
                Catch ex2 As Exception
                    ' Reached only when cleanup after a failed statement throws. The transaction
                    ' may or may not have been rolled back, and the connection may still be open.
                    tb_retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                    tb_retorno.Rows(0)("vf") = False
                End Try

            End Try
            ' Returned after both success and a handled statement failure. The caller must check
            ' vf rather than rely on an exception.
            Return tb_retorno
        Catch ex As Exception
            ' Reached when abrir_cnSQL or BeginTransaction throws. The connection is closed here
            ' because it may already have been opened before the failure.
            fechar_cn(cn)
            ' A fixed message is used for this path, without mensagem_erro_comum and without the
            ' exception text, so the caller cannot tell a failed open from a failed
            ' BeginTransaction.
            tb_retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb_retorno.Rows(0)("vf") = False
            Return tb_retorno
        End Try
    End Function

End Module
