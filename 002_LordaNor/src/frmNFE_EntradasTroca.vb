''' <summary>
''' Lets the user pick a store and a sale-date range, queries the server for trade items sold in
''' that window, and shows them in a grid that can be printed. Loading fills the store lookup and
''' sets its default; the filter button then runs the query and flips the sign of each quantity.
''' When an issuer is set in stNFE, a selection link copies each row with a non-zero quantity into
''' the item table of frmNFE_Nota and closes the form. tbTrocas is shared by the filter, the sign
''' flip and the copy step, so the filter must run before a selection adds anything.
''' </summary>
Public Class frmNFE_EntradasTroca

    Dim tbLoja_resumo As New DataTable
    Dim tbTrocas As New DataTable

    ''' <summary>
    ''' Defaults the emission range from today's date. The selection link is shown only when an
    ''' issuer code is set, because only then is there a note to receive items. If the stores cannot
    ''' be loaded, the form disposes itself before it is used.
    ''' </summary>
    Private Sub frmNFE_EntradasTroca_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dtEmissao1.DateTime = primeiro_dia(Today)
        dtEmissao2.DateTime = ultimo_dia(Today)

        If stNFE.codemissor = 0 Then
            navSelecionar.Visible = False
        Else
            navSelecionar.Visible = True
        End If

        If carregar_dataset() = False Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when the store list arrived with rows. On an empty table or any exception
    ''' it shows an error and returns False, which makes the Load handler dispose the form.
    ''' </summary>
    Function carregar_dataset() As Boolean
        tbLoja_resumo.Rows.Clear()
        DsNFEConsultas.entradas_troca.Rows.Clear()
        tbTrocas.Rows.Clear()

        Try

            exibir_aguardando()

            ' Access type "D" calls WebServiceLocal directly. Any other value goes through the
            ' SOAP client built by criar_obj_web(0). Both calls take the same client registration
            ' argument.
            If wc_tipoacesso = "D" Then
                tbLoja_resumo = WebServiceLocal.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbLoja_resumo = ws.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            End If

            fechar_aguardando()

            If tb_Vazia(tbLoja_resumo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            LojaBindingSource.DataSource = tbLoja_resumo
            LookUpEdit2.Enabled = True
            ' The default store is the first returned row when no issuer is set, otherwise the
            ' issuer's code. A user bound to a store (cod_loja other than 0) overrides either
            ' choice and the lookup is locked, so that user can only query their own store.
            If stNFE.codemissor = 0 Then
                LookUpEdit2.EditValue = tbLoja_resumo.Rows(0).Item("codigo")
            Else
                LookUpEdit2.EditValue = stNFE.codemissor
            End If

            If stUsuario.cod_loja <> 0 Then
                LookUpEdit2.EditValue = stUsuario.cod_loja
                LookUpEdit2.Enabled = False
            End If

            carregar_dataset = True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            carregar_dataset = False
        End Try
    End Function

    ''' <summary>
    ''' The sign flip runs only after a successful query. Each query replaces tbTrocas with new
    ''' server rows, so clicking again never flips the same values twice.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        If filtrar_trocas() Then
            corrigir_qtd()
        End If
    End Sub

    ''' <summary>
    ''' Builds a SELECT as descriptor tables (tables, fields, joins, filters, order, grouping) and
    ''' sends them to the server. It does not build a SQL string here. On success the result is
    ''' bound to the grid and True is returned.
    ''' </summary>
    Function filtrar_trocas()
        Dim tbtabelas As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbwhere As New DataTable("where")
        Dim tborder As New DataTable("order")
        Dim tbgroup As New DataTable("group")

        tabelas_SELECT_criar(tbtabelas, tbcampos, tbJoin, tbwhere, tborder, tbgroup)

        tabelas_SELECT_inserirtabela(tbtabelas, "venda_cabec", "venda_cabec", 0)

        tabelas_SELECT_inserircampos(tbcampos, "venda_cabec", "venda_cabec.dtvenda")
        tabelas_SELECT_inserircampos(tbcampos, "venda_cabec", "codbarras")
        tabelas_SELECT_inserircampos(tbcampos, "venda_cabec", "produto.codEAN")
        tabelas_SELECT_inserircampos(tbcampos, "venda_cabec", "modelo.descricao as descricao_modelo")
        tabelas_SELECT_inserircampos(tbcampos, "venda_cabec", "marca.descricao as descricao_marca")
        tabelas_SELECT_inserircampos(tbcampos, "venda_cabec", "categoria.descricao as descricao_categoria")
        tabelas_SELECT_inserircampos(tbcampos, "venda_cabec", "unidade.descricao as descricao_unidade")
        tabelas_SELECT_inserircampos(tbcampos, "venda_cabec", "venda_item.qtde")
        tabelas_SELECT_inserircampos(tbcampos, "venda_cabec", "modelo.ncm")
        tabelas_SELECT_inserircampos(tbcampos, "venda_cabec", "venda_item.precoliquido")
        tabelas_SELECT_inserircampos(tbcampos, "venda_cabec", "repositoriosat.sat_chaveacesso")
        tabelas_SELECT_inserircampos(tbcampos, "venda_cabec", "modelo_cor.cor_aux")
        tabelas_SELECT_inserircampos(tbcampos, "venda_cabec", "tamanho.descricao as descricao_tamanho")

        ' The inner joins drop any sale item whose product lacks a model, brand, category, unit or
        ' size row. The last join is a left join, so items with no SAT record still appear, with a
        ' null access key.
        tabelas_SELECT_inserirjoin(tbJoin, "venda_cabec", "inner join venda_item on venda_cabec.codigo=venda_item.cod_venda")
        tabelas_SELECT_inserirjoin(tbJoin, "venda_cabec", "inner join produto on venda_item.cod_produto=produto.codigo ")
        tabelas_SELECT_inserirjoin(tbJoin, "venda_cabec", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "venda_cabec", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "venda_cabec", "inner join marca on modelo.cod_marca=marca.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "venda_cabec", "inner join categoria on modelo.cod_categoria=categoria.codigo ")
        tabelas_SELECT_inserirjoin(tbJoin, "venda_cabec", "inner join unidade on modelo.cod_unidade=unidade.codigo ")
        tabelas_SELECT_inserirjoin(tbJoin, "venda_cabec", "inner join tamanho on produto.cod_tamanho=tamanho.codigo ")
        tabelas_SELECT_inserirjoin(tbJoin, "venda_cabec", "left join repositoriosat on repositoriosat.cod_venda=venda_cabec.codigo")

        ' Both date bounds are inclusive. The other filters keep only operation code 2, the store
        ' chosen in the lookup, and a tiposn bit of 0.
        tabelas_SELECT_inserirwhere(tbwhere, "venda_cabec", "venda_cabec.dtvenda", "Date", 0, dtEmissao1.DateTime, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(tbwhere, "venda_cabec", "venda_cabec.dtvenda", "Date", 0, dtEmissao2.DateTime, "", 0, False, "<=")
        tabelas_SELECT_inserirwhere(tbwhere, "venda_cabec", "venda_item.cod_operacao", "Int", 2, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(tbwhere, "venda_cabec", "venda_cabec.cod_loja", "Int", LookUpEdit2.EditValue, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(tbwhere, "venda_cabec", "venda_cabec.tiposn", "Bit", 0, Today, "", 0, False, "=")

        tabelas_SELECT_inserirorder(tborder, "venda_cabec", "venda_cabec.codigo")

        Try

            If wc_tipoacesso = "D" Then
                tbTrocas = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbJoin, tborder, tbgroup)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbTrocas = ws.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbJoin, tborder, tbgroup)
            End If

            fechar_aguardando()
            ' An empty result is reported with the same server-load error as a failed call, and
            ' the grid keeps its previous data source.
            If tb_Vazia(tbTrocas) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            EntradastrocaBindingSource.DataSource = tbTrocas
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Negates qtde in every row; for example, -2 becomes 2 and 3 becomes -3. AcceptChanges then
    ''' marks the rows unchanged, so the flip is not seen as a pending edit.
    ''' </summary>
    Function corrigir_qtd()
        Dim i As Integer

        For i = 0 To tbTrocas.Rows.Count - 1
            With tbTrocas.Rows(i)
                .Item("qtde") = .Item("qtde") * (-1)
            End With
        Next
        tbTrocas.AcceptChanges()

        Return True
    End Function

    ''' <summary>
    ''' With no rows loaded it exits without closing the form.
    ''' </summary>
    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If tbTrocas.Rows.Count = 0 Then
            Exit Sub
        End If
        Dim i As Integer
        Dim DescricaoProduto As String
        For i = 0 To tbTrocas.Rows.Count - 1
            ' Rows with a zero quantity are skipped. Every other row adds one note item.
            If tbTrocas.Rows(i).Item("qtde") <> 0 Then
                With tbTrocas.Rows(i)
                    ' The item description is put together from category, model, colour and size,
                    ' in the format set by the note form's wn_DescricaoItemNFE.
                    DescricaoProduto = montar_descricao_item_nfe(frmNFE_Nota.wn_DescricaoItemNFE, .Item("descricao_categoria"), .Item("descricao_modelo"), .Item("cor_aux"), .Item("descricao_tamanho"))
                End With
                ' Rows.Add() with no arguments appends a blank row. The block below then fills
                ' that row by taking the last index.
                frmNFE_Nota.DsNFE.nfe_itens.Rows.Add()
                With frmNFE_Nota.DsNFE.nfe_itens.Rows(frmNFE_Nota.DsNFE.nfe_itens.Rows.Count - 1)
                    .Item("codigoproduto") = tbTrocas.Rows(i).Item("codbarras")
                    .Item("descricaoproduto") = DescricaoProduto
                    .Item("qtd") = tbTrocas.Rows(i).Item("qtde")
                    .Item("ncm") = tbTrocas.Rows(i).Item("ncm")
                    .Item("unidadeproduto") = tbTrocas.Rows(i).Item("descricao_unidade")
                    ' The sale's net price becomes the item's gross price, and the discount is set
                    ' to zero.
                    .Item("precobruto") = tbTrocas.Rows(i).Item("precoliquido")
                    .Item("desconto") = 0
                    .Item("codEANnota") = tbTrocas.Rows(i).Item("codEAN")
                End With
            End If
        Next
        ' AcceptChanges marks the copied items as unchanged in the note's dataset before this form
        ' is disposed.
        frmNFE_Nota.DsNFE.nfe_itens.AcceptChanges()
        Me.Dispose()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        botao_imprimir(GridControl1, GridView1, "Entradas de Troca Registrada", True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
