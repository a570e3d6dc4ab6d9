''' <summary>
''' Lists sale items with operation code 2 whose sale date falls between two chosen dates,
''' optionally limited to one store, in a printable grid. On load it fills the store lookup from the
''' server and closes the form if that fails. The search button builds a query description as
''' separate tables of source tables, fields, joins, conditions, order and grouping. That
''' description goes to either a local service or a SOAP client, depending on wc_tipoacesso. Each
''' returned quantity then has its sign flipped. The fields tbLoja_resumo and tbTrocas are shared by
''' these steps and are replaced on every load.
''' </summary>
Public Class frmNFE_EntradasTrocaGeral
    Private Sub frmNFE_EntradasTrocaGeral_Load(sender As Object, e As EventArgs) Handles Me.Load
        dtEmissao1.DateTime = primeiro_dia(Today)
        dtEmissao2.DateTime = ultimo_dia(Today)
        optLoja.EditValue = 1
        LookUpEdit2.Enabled = True

        ' If the store list cannot be loaded, the form disposes itself while still loading, so it
        ' never stays open with an empty lookup.
        If carregar_dataset() = False Then
            Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Returns True only when at least one store row arrived. Every failure, whether an empty
    ''' result or an exception, shows a message and returns False.
    ''' </summary>
    Public Function carregar_dataset() As Boolean
        tbLoja_resumo.Rows.Clear()
        DsNFEConsultas.entradas_troca.Rows.Clear()
        tbTrocas.Rows.Clear()

        Try
            exibir_aguardando()
            ' Access type "D" calls WebServiceLocal directly. Any other value goes through the
            ' SOAP client returned by criar_obj_web(0). Both paths call the same method with the
            ' same client code.
            If (wc_tipoacesso = "D") Then
                tbLoja_resumo = WebServiceLocal.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbLoja_resumo = ws.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)

            End If
            fechar_aguardando()

            If tb_Vazia(tbLoja_resumo) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If


            LojaBindingSource.DataSource = tbLoja_resumo
            ' This line is reached only when the table has at least one row, so Rows(0) exists.
            ' The first store's codigo becomes the default selection.
            LookUpEdit2.EditValue = tbLoja_resumo.Rows(0).Item("codigo")


            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Quantities are negated only after a successful search, so an empty or failed result never
    ''' reaches corrigir_qtd.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        If filtrar_trocas() = True Then
            corrigir_qtd()
        End If
    End Sub

    Dim tbLoja_resumo As New DataTable
    Dim tbTrocas As New DataTable
    ''' <summary>
    ''' Clears the previous results, builds the query and replaces tbTrocas with the server's table.
    ''' It returns False on an empty result or an exception.
    ''' </summary>
    Public Function filtrar_trocas()

        tbTrocas.Rows.Clear()

        Dim codloja As Integer = 0
        ' codloja stays 0 unless option 1 is chosen, and 0 means no store condition is added
        ' below. A store code that is itself 0 would also leave the query unfiltered.
        If optLoja.EditValue = 1 Then
            codloja = LookUpEdit2.EditValue
        End If


        Dim tbtabelas As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")
        Dim tbjoin As New DataTable("join")
        Dim tbwhere As New DataTable("where")
        Dim tborder As New DataTable("order")
        Dim tbgroup As New DataTable("group")

        tabelas_SELECT_criar(tbtabelas, tbcampos, tbjoin, tbwhere, tborder, tbgroup)

        tabelas_SELECT_inserirtabela(tbtabelas, "venda_cabec", "venda_cabec", 0)

        tabelas_SELECT_inserircampos(tbcampos, "venda_cabec", "venda_cabec.dtvenda")
        tabelas_SELECT_inserircampos(tbcampos, "venda_cabec", "venda_cabec.cod_loja")
        tabelas_SELECT_inserircampos(tbcampos, "venda_cabec", "venda_cabec.cod_respositorisattroca")
        tabelas_SELECT_inserircampos(tbcampos, "venda_cabec", "codbarras")
        tabelas_SELECT_inserircampos(tbcampos, "venda_cabec", "modelo.descricao as descricao_modelo")
        tabelas_SELECT_inserircampos(tbcampos, "venda_cabec", "marca.descricao as descricao_marca")
        tabelas_SELECT_inserircampos(tbcampos, "venda_cabec", "categoria.descricao as descricao_categoria")
        tabelas_SELECT_inserircampos(tbcampos, "venda_cabec", "unidade.descricao as descricao_unidade")
        tabelas_SELECT_inserircampos(tbcampos, "venda_cabec", "venda_item.qtde")
        tabelas_SELECT_inserircampos(tbcampos, "venda_cabec", "modelo.ncm")
        tabelas_SELECT_inserircampos(tbcampos, "venda_cabec", "venda_item.precoliquido")
        tabelas_SELECT_inserircampos(tbcampos, "venda_cabec", "repositoriosat.sat_chaveacesso")


        tabelas_SELECT_inserirjoin(tbjoin, "venda_cabec", "inner join venda_item on venda_cabec.codigo=venda_item.cod_venda")
        tabelas_SELECT_inserirjoin(tbjoin, "venda_cabec", "inner join produto on venda_item.cod_produto=produto.codigo ")
        tabelas_SELECT_inserirjoin(tbjoin, "venda_cabec", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")

        tabelas_SELECT_inserirjoin(tbjoin, "venda_cabec", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(tbjoin, "venda_cabec", "inner join marca on modelo.cod_marca=marca.codigo")
        tabelas_SELECT_inserirjoin(tbjoin, "venda_cabec", "inner join categoria on modelo.cod_categoria=categoria.codigo ")
        tabelas_SELECT_inserirjoin(tbjoin, "venda_cabec", "inner join unidade on modelo.cod_unidade=unidade.codigo ")
        ' This join is left, so items whose sale has no repositoriosat row are still returned,
        ' with an empty sat_chaveacesso.
        tabelas_SELECT_inserirjoin(tbjoin, "venda_cabec", "left join repositoriosat on repositoriosat.cod_venda=venda_cabec.codigo")


        ' The two date conditions use >= and <=, so both chosen days are inclusive bounds on
        ' venda_cabec.dtvenda.
        tabelas_SELECT_inserirwhere(tbwhere, "venda_cabec", "venda_cabec.dtvenda", "Date", 0, dtEmissao1.DateTime, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(tbwhere, "venda_cabec", "venda_cabec.dtvenda", "Date", 0, dtEmissao2.DateTime, "", 0, False, "<=")
        tabelas_SELECT_inserirwhere(tbwhere, "venda_cabec", "venda_item.cod_operacao", "Int", 2, Today, "", 0, False, "=")

        If codloja <> 0 Then
            tabelas_SELECT_inserirwhere(tbwhere, "venda_cabec", "venda_cabec.cod_loja", "Int", codloja, Today, "", 0, False, "=")
        End If

        tabelas_SELECT_inserirorder(tborder, "venda_cabec", "venda_cabec.codigo")


        Try
            If (wc_tipoacesso = "D") Then
                tbTrocas = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbTrocas = ws.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
            End If
            fechar_aguardando()

            ' An empty result is reported with the same server-failure message as a load error,
            ' and the grid keeps its previous data source.
            If tb_Vazia(tbTrocas) = True Then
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
    ''' Flips the sign of every qtde: 3 becomes -3 and -3 becomes 3. Running it twice restores the
    ''' values. That cannot happen here, because each search first replaces tbTrocas.
    ''' </summary>
    Function corrigir_qtd()
        Dim i As Integer

        For i = 0 To tbTrocas.Rows.Count - 1


            With tbTrocas.Rows(i)

                .Item("qtde") *= -1

            End With
        Next i

        ' Marks the negated rows as unchanged, so the flip does not show as a pending edit in the
        ' table.
        tbTrocas.AcceptChanges()

        Return True


    End Function
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked

        botao_imprimir(GridControl1, GridView1, "Entradas de Troca Geral", True)

    End Sub

    ''' <summary>
    ''' The lookup is enabled only for option 1, which matches filtrar_trocas reading it only in
    ''' that case.
    ''' </summary>
    Private Sub optLoja_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged
        If optLoja.EditValue = 1 Then
            LookUpEdit2.Enabled = True
        Else
            LookUpEdit2.Enabled = False

        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()

    End Sub
End Class
