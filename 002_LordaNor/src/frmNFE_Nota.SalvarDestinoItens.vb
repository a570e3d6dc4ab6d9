Imports System.Drawing.Printing
Imports System.ServiceModel
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraBars
Imports DevExpress.XtraPrinting
Imports System.Text.RegularExpressions

Partial Public Class frmNFE_Nota
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Dim n As Integer

        If tbChaveMemoria.Columns.Count = 0 Then
            mensagem("Atenção!", "Não existem chaves de acesso copias na memória.")
            Exit Sub
        End If

        If tbChaveMemoria.Rows.Count = 0 Then
            mensagem("Atenção!", "Não existem chaves de acesso copias na memória.")
            Exit Sub
        End If

        For n = 0 To tbChaveMemoria.Rows.Count - 1
            dsNota.Tables("nfe_ref").Rows.Add()
            With dsNota.Tables("nfe_ref").Rows(dsNota.Tables("nfe_ref").Rows.Count - 1)
                .Item("referencia") = tbChaveMemoria.Rows(n).Item("chaveacessonfe")
                .Item("refECF") = ""
                .Item("nECF") = ""
                .Item("nCOO") = ""
            End With
        Next
        dsNota.Tables("nfe_ref").AcceptChanges()
    End Sub

    Private Sub GridView1_RowDeleting(sender As Object, e As DevExpress.Data.RowDeletingEventArgs) Handles GridView1.RowDeleting
        If confirma("Excluir", "Pode excluir linha ?") Then e.Cancel = False Else e.Cancel = True
    End Sub

    Private Sub GridView2_RowDeleting(sender As Object, e As DevExpress.Data.RowDeletingEventArgs) Handles GridView2.RowDeleting
        If confirma("Excluir", "Pode excluir linha ?") Then e.Cancel = False Else e.Cancel = True
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Dim vl_sucesso As Boolean
        Dim tb As DataTable

        If consiste_campos() = False Then Exit Sub
        If consiste_lista_ncm() = False Then Exit Sub
        If acerta_valores() = False Then Exit Sub
        If transfere_itens() = False Then Exit Sub

        If confirma("Salvar", "Pode salvar Nota ?") = False Then Exit Sub

        vl_sucesso = True
        tb = New DataTable
        If wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                If stNFE.operacao = "X" Then
                    tb = WebServiceLocal.frmNFE_NotaSalvar_SemNumeracao(wn_wregcliente, dsNota)
                Else
                    tb = WebServiceLocal.frmNFE_NotaSalvar(wn_wregcliente, stNFE.codnota, stNFE.numeronota, dsNota)
                End If
            Catch ex As Exception
                vl_sucesso = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim clienteWS As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                clienteWS = criar_obj_web(0)
                If stNFE.operacao = "X" Then
                    tb = clienteWS.frmNFE_NotaSalvar_SemNumeracao(wn_wregcliente, dsNota)
                Else
                    tb = clienteWS.frmNFE_NotaSalvar(wn_wregcliente, stNFE.codnota, stNFE.numeronota, dsNota)
                End If
            Catch ex As Exception
                vl_sucesso = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If

        If vl_sucesso = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))
            Exit Sub
        End If

        If stNFE.codnota = 0 Then stNFE.codnota = tb.Rows(0)("codigo")

        'Salva Janela.
        stNFE.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdEditarTransferencia_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdEditarTransferencia.ItemClick
        Dim rw As System.Data.DataRow

        stNFE.selecionar = True
        stNFE.emissorloja = "L"

        stNFEDestino.confirma = False
        stNFE.mostratodosemissores = True

        frmNFE_emissorlista.ShowDialog()

        If stNFEDestino.confirma = False Then Exit Sub
        If stNFE.codemissor = stNFEDestino.codigo Then
            If confirma("Destinatário", "Emissor e destinatário são os mesmos. Confirma ?") = False Then Exit Sub
        End If

        rw = dsNota.Tables("nfe_cabec").Rows(0)
        rw("d_codpessoa") = stNFEDestino.codpessoa
        rw("d_razaonfe") = stNFEDestino.razao
        rw("d_cnpj") = stNFEDestino.cnpj
        rw("d_ie") = stNFEDestino.ie
        rw("d_cpf") = stNFEDestino.cpf
        rw("d_rg") = stNFEDestino.rg
        rw("d_cep") = stNFEDestino.cep
        rw("d_tipologradouro") = stNFEDestino.tipologradouro
        rw("d_logradouro") = stNFEDestino.logradouro
        rw("d_numero") = stNFEDestino.numero
        rw("d_complemento") = stNFEDestino.complemento
        rw("d_bairro") = stNFEDestino.bairro
        rw("d_cidade") = stNFEDestino.cidade
        rw("d_estado") = stNFEDestino.estado
        rw("d_cidadeibge") = stNFEDestino.cidadeibge
        rw("d_email") = stNFEDestino.email
        rw = Nothing
        dsNota.Tables("nfe_cabec").AcceptChanges()

        troca_estado(stNFEDestino.estado, False)
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Dim rw As System.Data.DataRow

        stNFEDestino.confirma = False
        frmNFE_BuscaFornecedor.ShowDialog()
        If stNFEDestino.confirma = False Then Exit Sub

        rw = dsNota.Tables("nfe_cabec").Rows(0)
        rw("d_codpessoa") = stNFEDestino.codpessoa
        rw("d_razaonfe") = stNFEDestino.razao
        rw("d_cnpj") = stNFEDestino.cnpj
        rw("d_ie") = stNFEDestino.ie
        rw("d_cpf") = stNFEDestino.cpf
        rw("d_rg") = stNFEDestino.rg
        rw("d_cep") = stNFEDestino.cep
        rw("d_tipologradouro") = stNFEDestino.tipologradouro
        rw("d_logradouro") = stNFEDestino.logradouro
        rw("d_numero") = stNFEDestino.numero
        rw("d_complemento") = stNFEDestino.complemento
        rw("d_bairro") = stNFEDestino.bairro
        rw("d_cidade") = stNFEDestino.cidade
        rw("d_estado") = stNFEDestino.estado
        rw("d_cidadeibge") = stNFEDestino.cidadeibge
        rw("d_email") = stNFEDestino.email
        If TelefoneValido(stNFEDestino.fone) Then
            rw("d_fone") = stNFEDestino.fone
        Else
            rw("d_fone") = ""
        End If
        rw = Nothing
        dsNota.Tables("nfe_cabec").AcceptChanges()

        troca_estado(stNFEDestino.estado, False)
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Dim rw As System.Data.DataRow

        stNFEDestino.confirma = False

        stNFE.selecionar = True
        frmNFE_destinolista.ShowDialog()

        If stNFEDestino.confirma = False Then Exit Sub
        rw = dsNota.Tables("nfe_cabec").Rows(0)
        rw("d_codpessoa") = stNFEDestino.codpessoa
        rw("d_razaonfe") = stNFEDestino.razao
        rw("d_cnpj") = stNFEDestino.cnpj
        rw("d_ie") = stNFEDestino.ie
        rw("d_cpf") = stNFEDestino.cpf
        rw("d_rg") = stNFEDestino.rg
        rw("d_cep") = stNFEDestino.cep
        rw("d_tipologradouro") = stNFEDestino.tipologradouro
        rw("d_logradouro") = stNFEDestino.logradouro
        rw("d_numero") = stNFEDestino.numero
        rw("d_complemento") = stNFEDestino.complemento
        rw("d_bairro") = stNFEDestino.bairro
        rw("d_cidade") = stNFEDestino.cidade
        rw("d_estado") = stNFEDestino.estado
        rw("d_cidadeibge") = stNFEDestino.cidadeibge
        rw("d_email") = stNFEDestino.email
        rw("d_fone") = ""
        rw = Nothing
        dsNota.Tables("nfe_cabec").AcceptChanges()

        troca_estado(stNFEDestino.estado, False)
    End Sub

    Private Sub BarButtonItem13_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem13.ItemClick
        Dim ct As Integer
        Dim vl_categoria As String
        Dim vf As Boolean
        Dim cpo_ref As String

        stNFE.codtransferencia = 0
        stNFE.transferenciadefeito = "T"
        stNFE.codigodestino = stNFE.codemissor
        frmTransferenciasNFE.ShowDialog()
        If tbListaTransferencia.Rows.Count = 0 Then Exit Sub

        Dim TB1 As New DataTable
        Dim tbmo As New DataTable

        Try
            Rotinas.exibir_aguardando()
            If wc_tipoacesso = "D" Then
                TB1 = WebServiceLocal.dsTransferencia_transferencia_incluir_varias(wn_wregcliente, tbListaTransferencia)
                tbmo = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "categoria", "codigo")
            Else
                Dim clienteWS As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                clienteWS = criar_obj_web(0)
                TB1 = clienteWS.dsTransferencia_transferencia_incluir_varias(wn_wregcliente, tbListaTransferencia)
                tbmo = clienteWS.carrega_cadastro_padrao(wn_wregcliente, "categoria", "codigo")
            End If
            Rotinas.fechar_aguardando()

            If tb_Vazia(TB1) Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            If TB1.Rows.Count = 0 Then
                mensagem("Atenção!", "Transferência não encontrada ou sem itens para transferir.")
                Exit Sub
            End If

            vf = False
            For ct = 0 To TB1.Rows.Count - 1
                If TB1.Rows(ct)("transferido") <> 0 Then vf = True
            Next

            If vf = False Then
                If confirma("Pendente", "Está Transferência não tem quantidade efetivamente transferida. Deseja utilizar quantidade solicitada ?") = False Then Exit Sub
            End If

            cpo_ref = "transferido"
            If vf = False Then cpo_ref = "transferir"
            For ct = 0 To TB1.Rows.Count - 1
                If TB1.Rows(ct)(cpo_ref) <> 0 Then
                    DsNFE.nfe_itens.Rows.Add()
                    With DsNFE.nfe_itens.Rows(DsNFE.nfe_itens.Rows.Count - 1)
                        .Item("codigoproduto") = TB1.Rows(ct)("codbarras")
                        vl_categoria = find_dataset(tbmo, "codigo", "descricao", TB1.Rows(ct)("cod_categoria"))
                        .Item("descricaoproduto") = montar_descricao_item_nfe(wn_DescricaoItemNFE, vl_categoria, TB1.Rows(ct)("descricao_modelo"), TB1.Rows(ct)("cor_aux"), TB1.Rows(ct)("descricao_tamanho"))
                        .Item("qtd") = TB1.Rows(ct)(cpo_ref)
                        .Item("ncm") = TB1.Rows(ct)("ncm")
                        .Item("unidadeproduto") = find_dataset(dsNota.Tables("unidade"), "codigo", "descricao", TB1.Rows(ct)("cod_unidade"))
                        .Item("precobruto") = TB1.Rows(ct)("precocusto")
                        .Item("desconto") = 0
                        .Item("codEANnota") = TB1.Rows(ct)("codEAN")
                    End With
                End If
            Next
            DsNFE.nfe_itens.AcceptChanges()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    Private Sub BarButtonItem14_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem14.ItemClick
        Dim ct As Integer
        Dim vl_categoria As String

        stNFE.codtransferencia = 0
        stNFE.transferenciadefeito = "D"
        stNFE.codigodestino = stNFE.codemissor
        frmDefeitosNFE.ShowDialog()
        If stNFE.codtransferencia = 0 Then Exit Sub

        Dim TBa As New System.Data.DataTable("tabelas")
        Dim TBc As New System.Data.DataTable("campos")
        Dim TBr As New System.Data.DataTable("join")
        Dim TBw As New System.Data.DataTable("where")
        Dim TBo As New System.Data.DataTable("order")
        Dim TBg As New System.Data.DataTable("group")

        tabelas_SELECT_criar(TBa, TBc, TBr, TBw, TBo, TBg)
        tabelas_SELECT_inserirtabela(TBa, "defeito_item", "defeito_item", 0)
        tabelas_SELECT_inserircampos(TBc, "defeito_item", "defeito_item.cod_status")
        tabelas_SELECT_inserircampos(TBc, "defeito_item", "defeito_item.codigo as codigoitemdefeito")
        tabelas_SELECT_inserircampos(TBc, "defeito_item", "produto.codbarras")
        tabelas_SELECT_inserircampos(TBc, "defeito_item", "produto.codEAN")
        tabelas_SELECT_inserircampos(TBc, "defeito_item", "modelo.descricao as descricao_modelo")
        tabelas_SELECT_inserircampos(TBc, "defeito_item", "modelo.codigo as codigo_modelo")
        tabelas_SELECT_inserircampos(TBc, "defeito_item", "modelo_cor.cor_aux")
        tabelas_SELECT_inserircampos(TBc, "defeito_item", "tamanho.descricao as descricao_tamanho")
        tabelas_SELECT_inserircampos(TBc, "defeito_item", "produto.codigo as cod_produto")
        tabelas_SELECT_inserircampos(TBc, "defeito_item", "qtde")
        tabelas_SELECT_inserircampos(TBc, "defeito_item", "marca.descricao as descricao_marca")
        tabelas_SELECT_inserircampos(TBc, "defeito_item", "modelo.ncm,modelo.cod_unidade,modelo.cod_categoria")
        tabelas_SELECT_inserircampos(TBc, "defeito_item", "modelo_cor.precocusto")

        tabelas_SELECT_inserirjoin(TBr, "defeito_item", "inner join produto on defeito_item.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(TBr, "defeito_item", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(TBr, "defeito_item", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(TBr, "defeito_item", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")
        tabelas_SELECT_inserirjoin(TBr, "defeito_item", "inner join marca on modelo.cod_marca=marca.codigo")

        tabelas_SELECT_inserirwhere(TBw, "defeito_item", "defeito_item.cod_defeito", "Int", stNFE.codtransferencia, Today, "", 0, False, "=")

        tabelas_SELECT_inserirorder(TBo, "defeito_item", "descricao_modelo")
        tabelas_SELECT_inserirorder(TBo, "defeito_item", "cor_aux")

        Dim TB As New DataTable
        Dim tbmo As New DataTable

        Try
            Rotinas.exibir_aguardando()
            If wc_tipoacesso = "D" Then
                TB = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, TBa, TBc, TBw, TBr, TBo, TBg)
                tbmo = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "categoria", "codigo")
            Else
                Dim clienteWS As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                clienteWS = criar_obj_web(0)
                TB = clienteWS.select_tabelas_padrao_unica(wn_wregcliente, TBa, TBc, TBw, TBr, TBo, TBg)
                tbmo = clienteWS.carrega_cadastro_padrao(wn_wregcliente, "categoria", "codigo")
            End If
            Rotinas.fechar_aguardando()

            If tb_Vazia(TB) Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            If TB.Rows.Count = 0 Then
                mensagem("Atenção!", "Autorização de Defeito não encontrada ou sem itens.")
                Exit Sub
            End If

            For ct = 0 To TB.Rows.Count - 1
                If TB.Rows(ct)("qtde") <> 0 Then
                    DsNFE.nfe_itens.Rows.Add()
                    With DsNFE.nfe_itens.Rows(DsNFE.nfe_itens.Rows.Count - 1)
                        .Item("codigoproduto") = TB.Rows(ct)("codbarras")
                        vl_categoria = find_dataset(tbmo, "codigo", "descricao", TB.Rows(ct)("cod_categoria"))
                        .Item("descricaoproduto") = montar_descricao_item_nfe(wn_DescricaoItemNFE, vl_categoria, TB.Rows(ct)("descricao_modelo"), TB.Rows(ct)("cor_aux"), TB.Rows(ct)("descricao_tamanho"))
                        .Item("qtd") = TB.Rows(ct)("qtde")
                        .Item("ncm") = TB.Rows(ct)("ncm")
                        .Item("unidadeproduto") = find_dataset(dsNota.Tables("unidade"), "codigo", "descricao", TB.Rows(ct)("cod_unidade"))
                        .Item("precobruto") = TB.Rows(ct)("precocusto")
                        .Item("desconto") = 0
                        .Item("codEANnota") = TB.Rows(ct)("codEAN")
                    End With
                End If
            Next
            DsNFE.nfe_itens.AcceptChanges()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

End Class
