' Loads everything the note-entry form needs and lets the user change the note's supplier.
' carrega_dataset builds three query descriptions: the note with its supplier's name, the groups
' and subgroups, and the purchase orders linked to the note. It fetches these and the lookup
' tables through WebServiceLocal or a SOAP client, depending on wc_tipoacesso. It then copies the
' note's supplier code onto every order row and binds the tables only if none came back empty.
' SimpleButton1_Click runs after a load: it opens the supplier picker, reloads that supplier's
' addresses and copies the new code onto the same order rows.
Imports DevExpress.XtraScheduler.Drawing
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Filtering

Imports LordaNor.webLordaNorRetaguarda
Imports System.Net.Mail
Imports DevExpress.Utils.CodedUISupport
Imports DevExpress.XtraEditors
Imports MimeTypeMap

Partial Public Class frmNotasLancar
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True only when every table checked below has rows and all are bound. It returns
    ''' False after an empty table or any exception; in both cases it has already shown the error
    ''' message.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        ' Empties the tables the fields point to now, which may still be bound. The service calls
        ' below replace the field references with new tables, so these cleared objects stay bound
        ' if loading fails.
        tbCPNota.Rows.Clear()
        tbFormapagto.Rows.Clear()
        tbContaCorrente.Rows.Clear()
        tbLocalTitulo.Rows.Clear()
        tbTitulo.Rows.Clear()
        tbSelecionaGrupo.Rows.Clear()
        tbCentroCusto.Rows.Clear()
        tbListaPedido.Rows.Clear()
        tbCNPJFornecedor.Rows.Clear()

        ' Each group of six tables describes one SELECT: source tables, fields, joins, where,
        ' order and group. Note that select_tabelas_padrao_unica takes where before join, while
        ' tabelas_SELECT_criar takes join before where.
        Dim n As Integer
        Dim tbtabelas As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")
        Dim tbjoin As New DataTable("join")
        Dim tbwhere As New DataTable("where")
        Dim tborder As New DataTable("order")
        Dim tbgroup As New DataTable("group")
        tabelas_SELECT_criar(tbtabelas, tbcampos, tbjoin, tbwhere, tborder, tbgroup)
        tabelas_SELECT_inserirtabela(tbtabelas, "cp_nota", "cp_nota", 0)
        tabelas_SELECT_inserircampos(tbcampos, "cp_nota", "cp_nota.*")
        tabelas_SELECT_inserircampos(tbcampos, "cp_nota", "fornecedor.fantasia as fornecedor_descricao")
        tabelas_SELECT_inserirjoin(tbjoin, "cp_nota", "inner join fornecedor on cp_nota.cod_fornecedor=fornecedor.codigo")
        ' Filters on the note code, so a saved note gives at most one row. A new note, with
        ' codnota 0, matches no real note.
        tabelas_SELECT_inserirwhere(tbwhere, "cp_nota", "cp_nota.codigo", "Int", stPagarNota.codnota, Today(), "", 0, False, "=")

        Dim tbtabelasCF As New DataTable("tabelas")
        Dim tbcamposCF As New DataTable("campos")
        Dim tbjoinCF As New DataTable("join")
        Dim tbwhereCF As New DataTable("where")
        Dim tborderCF As New DataTable("order")
        Dim tbgroupCF As New DataTable("group")
        tabelas_SELECT_criar(tbtabelasCF, tbcamposCF, tbjoinCF, tbwhereCF, tborderCF, tbgroupCF)
        tabelas_SELECT_inserirtabela(tbtabelasCF, "cp_subgrupo", "cp_subgrupo", 0)
        tabelas_SELECT_inserircampos(tbcamposCF, "cp_subgrupo", "cp_subgrupo.codigo")
        tabelas_SELECT_inserircampos(tbcamposCF, "cp_subgrupo", "cp_subgrupo.cod_grupo")
        tabelas_SELECT_inserircampos(tbcamposCF, "cp_subgrupo", "cp_grupo.descricao + ' - ' +  cp_subgrupo.descricao as descricao_completa")
        tabelas_SELECT_inserircampos(tbcamposCF, "cp_subgrupo", "cp_grupo.descricao as descricao_grupo")
        tabelas_SELECT_inserircampos(tbcamposCF, "cp_subgrupo", "cp_subgrupo.descricao as descricao_subgrupo")
        tabelas_SELECT_inserircampos(tbcamposCF, "cp_subgrupo", "cp_subgrupo.incidencia")
        tabelas_SELECT_inserircampos(tbcamposCF, "cp_subgrupo", "cp_subgrupo.mercadoria")
        tabelas_SELECT_inserirjoin(tbjoinCF, "cp_subgrupo", "inner join cp_grupo on cp_subgrupo.cod_grupo=cp_grupo.codigo")
        ' The ativo and idDRE conditions are added only when codnota is 0. When an existing note
        ' is opened, every subgroup is returned whatever its flags.
        If stPagarNota.codnota = 0 Then
            tabelas_SELECT_inserirwhere(tbwhereCF, "cp_subgrupo", "cp_grupo.ativo", "Bit", 0, Today(), "", 0, True, "=")
            tabelas_SELECT_inserirwhere(tbwhereCF, "cp_subgrupo", "cp_subgrupo.ativo", "Bit", 0, Today(), "", 0, True, "=")
            tabelas_SELECT_inserirwhere(tbwhereCF, "cp_subgrupo", "cp_subgrupo.idDRE", "Int", 0, Today(), "", 0, False, "=")
        End If
        tabelas_SELECT_inserirorder(tborderCF, "cp_subgrupo", "cp_grupo.descricao")
        tabelas_SELECT_inserirorder(tborderCF, "cp_subgrupo", "cp_subgrupo.descricao")

        Dim tbtabelas2 As New DataTable("tabelas")
        Dim tbcampos2 As New DataTable("campos")
        Dim tbjoin2 As New DataTable("join")
        Dim tbwhere2 As New DataTable("where")
        Dim tborder2 As New DataTable("order")
        Dim tbgroup2 As New DataTable("group")
        tabelas_SELECT_criar(tbtabelas2, tbcampos2, tbjoin2, tbwhere2, tborder2, tbgroup2)
        tabelas_SELECT_inserirtabela(tbtabelas2, "cp_notapedido", "cp_notapedido", 0)
        tabelas_SELECT_inserircampos(tbcampos2, "cp_notapedido", "cp_notapedido.cod_pedido")
        tabelas_SELECT_inserircampos(tbcampos2, "cp_notapedido", "pedcompra.codigopedido")
        tabelas_SELECT_inserircampos(tbcampos2, "cp_notapedido", "pedcompra.dtemissao")
        tabelas_SELECT_inserircampos(tbcampos2, "cp_notapedido", "pedcompra.vltotal")
        tabelas_SELECT_inserircampos(tbcampos2, "cp_notapedido", "pedcompra.cod_fornecedor as cod_fornecedor_pedido")
        ' Placeholder column created as 0 by the query and filled after loading from the note's
        ' supplier. This lets each order row hold the order's supplier and the note's supplier
        ' side by side.
        tabelas_SELECT_inserircampos(tbcampos2, "cp_notapedido", "cast(0 as int) as cod_fornecedor_nota")
        tabelas_SELECT_inserirjoin(tbjoin2, "cp_notapedido", "inner join pedcompra on cp_notapedido.cod_pedido=pedcompra.codigo")
        ' Selects only the orders linked to this note through cp_notapedido.cod_nota.
        tabelas_SELECT_inserirwhere(tbwhere2, "cp_notapedido", "cod_nota", "Int", stPagarNota.codnota, Today(), "", 0, False, "=")

        Try

            exibir_aguardando()

            ' The two branches make the same calls in the same order; only the object that
            ' receives them differs.
            If wc_tipoacesso = "D" Then
                ' Same rule as the subgroups: a new note gets only rows with ativo=1, while an
                ' existing note gets every cost centre and account.
                If stPagarNota.codnota = 0 Then
                    tbCentroCusto = WebServiceLocal.carrega_cadastro_padrao_2order(wn_wregcliente, "cp_ccusto", "*", "descricao", "", "ativo=1")
                    tbContaCorrente = WebServiceLocal.carrega_cadastro_padrao_2order(wn_wregcliente, "cp_contacorrente", "*", "descricao", "", "ativo=1")
                Else
                    tbCentroCusto = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cp_ccusto", "descricao")
                    tbContaCorrente = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cp_contacorrente", "descricao")
                End If

                tbSelecionaGrupo = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbtabelasCF, tbcamposCF, tbwhereCF, tbjoinCF, tborderCF, tbgroupCF)
                tbCPNota = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
                tbFormapagto = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cp_formapagto", "descricao")
                tbLocalTitulo = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cp_localtitulo", "descricao")
                ' Installment rows are those whose cod_nota equals the note code.
                tbTitulo = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "cp_titulo", "*", "extra", "dtvencimento", "cod_nota", stPagarNota.codnota)

                tbListaPedido = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas2, tbcampos2, tbwhere2, tbjoin2, tborder2, tbgroup2)
                ' Addresses are loaded for the supplier set before this call. Choosing another
                ' supplier later reloads them in SimpleButton1_Click.
                tbCNPJFornecedor = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "fornecedor_endereco", "chave", "cod_fornecedor", stPagarNota.codigofornecedor)

            Else
                ' The instance created here is replaced at once by the client returned from
                ' criar_obj_web(0).
                Dim wsr As New ServiceNVRetaguardaSoapClient
                wsr = criar_obj_web(0)
                If stPagarNota.codnota = 0 Then
                    tbCentroCusto = wsr.carrega_cadastro_padrao_2order(wn_wregcliente, "cp_ccusto", "*", "descricao", "", "ativo=1")
                    tbContaCorrente = wsr.carrega_cadastro_padrao_2order(wn_wregcliente, "cp_contacorrente", "*", "descricao", "", "ativo=1")
                Else
                    tbCentroCusto = wsr.carrega_cadastro_padrao(wn_wregcliente, "cp_ccusto", "descricao")
                    tbContaCorrente = wsr.carrega_cadastro_padrao(wn_wregcliente, "cp_contacorrente", "descricao")
                End If

                tbSelecionaGrupo = wsr.select_tabelas_padrao_unica(wn_wregcliente, tbtabelasCF, tbcamposCF, tbwhereCF, tbjoinCF, tborderCF, tbgroupCF)
                tbCPNota = wsr.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
                tbFormapagto = wsr.carrega_cadastro_padrao(wn_wregcliente, "cp_formapagto", "descricao")
                tbLocalTitulo = wsr.carrega_cadastro_padrao(wn_wregcliente, "cp_localtitulo", "descricao")
                tbTitulo = wsr.carrega_cadastro_padrao_int_2order(wn_wregcliente, "cp_titulo", "*", "extra", "dtvencimento", "cod_nota", stPagarNota.codnota)

                tbListaPedido = wsr.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas2, tbcampos2, tbwhere2, tbjoin2, tborder2, tbgroup2)
                tbCNPJFornecedor = wsr.carrega_cadastro_padrao_int(wn_wregcliente, "fornecedor_endereco", "chave", "cod_fornecedor", stPagarNota.codigofornecedor)
            End If

            ' Every order row gets the first note row's cod_fornecedor. If tbCPNota is empty while
            ' orders exist, indexing Rows(0) throws and the Catch returns False.
            For n = 0 To tbListaPedido.Rows.Count - 1
                tbListaPedido.Rows(n)("cod_fornecedor_nota") = tbCPNota.Rows(0)("cod_fornecedor")
            Next
            ' Marks the copied values as unchanged, so they do not show up as pending edits in the
            ' order rows.
            tbListaPedido.AcceptChanges()

            ' Closed before the emptiness check, so the error message below appears after the wait
            ' indicator is gone. The Catch closes it as well.
            fechar_aguardando()

            ' Or evaluates every check, and one empty table is enough to fail the whole load.
            ' tbCPNota is not in this list.
            If tb_Vazia(tbFormapagto) Or tb_Vazia(tbContaCorrente) Or tb_Vazia(tbLocalTitulo) Or tb_Vazia(tbTitulo) Or tb_Vazia(tbSelecionaGrupo) Or tb_Vazia(tbCentroCusto) Or tb_Vazia(tbListaPedido) Or tb_Vazia(tbCNPJFornecedor) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Binding happens only after every check passes. On failure, the binding sources keep
            ' the tables that were emptied at the start.
            CpformapagtoBindingSource.DataSource = tbFormapagto
            CpcontacorrenteBindingSource.DataSource = tbContaCorrente
            CplocaltituloBindingSource.DataSource = tbLocalTitulo
            CptituloBindingSource.DataSource = tbTitulo
            SelecionagrupoBindingSource.DataSource = tbSelecionaGrupo
            CpccustoBindingSource.DataSource = tbCentroCusto

            ListapedidoBindingSource.DataSource = tbListaPedido
            FornecedorenderecoBindingSource.DataSource = tbCNPJFornecedor

            Return True

        Catch ex As Exception

            fechar_aguardando()
            erro_comum(ex.Message)
            Return False

        End Try


    End Function

    ''' <summary>
    ''' Sets the picker options in stFornecedor before opening the dialog modally. After it closes,
    ''' the method continues only when stFornecedor.confirma is True.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Dim n As Integer
        stFornecedor.confirma = False
        stFornecedor.mostrarelecionar = True
        stFornecedor.pedidocompra = False
        stFornecedor.mostrartodos = False
        stFornecedor.somenteselecionar = True
        stFornecedor.permitirindefinido = True
        stFornecedor.leituraXML = False
        stFornecedor.nomeform = Name
        frmFornecedor.ShowDialog()

        If stFornecedor.confirma = False Then
            Exit Sub
        End If

        ' Stores the chosen code in stPagarNota.codigofornecedor, the same field carrega_dataset
        ' uses to load addresses.
        stPagarNota.codigofornecedor = stFornecedor.codigo
        LabelControl3.Text = stFornecedor.fantasia

        ' Reloads only the address table for the new supplier. If the call throws, the message is
        ' shown and the old addresses stay bound, but the loop below still runs.
        Try
            If wc_tipoacesso = "D" Then
                tbCNPJFornecedor = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "fornecedor_endereco", "chave", "cod_fornecedor", stPagarNota.codigofornecedor)
            Else
                Dim wsr As New ServiceNVRetaguardaSoapClient
                wsr = criar_obj_web(0)
                tbCNPJFornecedor = wsr.carrega_cadastro_padrao_int(wn_wregcliente, "fornecedor_endereco", "chave", "cod_fornecedor", stPagarNota.codigofornecedor)
            End If
            FornecedorenderecoBindingSource.DataSource = tbCNPJFornecedor
        Catch ex As Exception
            erro_comum(ex.Message)
        End Try

        ' Copies the newly chosen supplier onto every linked order row, replacing the code stamped
        ' during loading. AcceptChanges then leaves those rows unchanged again.
        For n = 0 To tbListaPedido.Rows.Count - 1
            tbListaPedido.Rows(n)("cod_fornecedor_nota") = stPagarNota.codigofornecedor
        Next
        tbListaPedido.AcceptChanges()

    End Sub
End Class
