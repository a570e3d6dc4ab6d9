' Lists the paid payable titles for one account subgroup and payment period in a DevExpress grid,
' taking the filter values from shared fields on frmCP_DespesasAcumuladas. On load the saved grid
' layout is applied, then carregar_detalhes describes a SELECT as a set of DataTables and sends it
' to a local or remote web service, depending on the access type. The returned table, tbTitulo,
' feeds the grid's binding source and is also read by the link that opens a title's note.
' Printing, closing and layout saving or deleting are passed to shared helpers.
Imports DevExpress.Utils

Public Class frmCP_DespesasAcumuladasDetalhePago

    ''' <summary>
    ''' Holds the rows of the last query; the grid binding and navVerLancamento both read this same
    ''' instance.
    ''' </summary>
    Dim tbTitulo As New DataTable

    Private Sub frmCP_DespesasAcumuladasDetalhePago_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        carregar_layout_grid(GridView1, Me.Name)
        ' When loading fails (exception or no rows), the form disposes itself instead of staying
        ' open with an empty grid.
        If Not carregar_detalhes() Then
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Returns True once rows are bound; returns False after showing an error message when the
    ''' query throws or returns no rows.
    ''' </summary>
    Public Function carregar_detalhes() As Boolean

        ' These values come from frmCP_DespesasAcumuladas, so that form must set them before this
        ' one loads.
        Dim wd_dtinicio As Date = frmCP_DespesasAcumuladas.wd_dtinicio
        Dim wd_dtfinal As Date = frmCP_DespesasAcumuladas.wd_dtfinal
        Dim wn_subgrupo As Integer = frmCP_DespesasAcumuladas.wn_subgrupoconta

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim grupo As New DataTable("group")
        ' The six DataTables together describe one SELECT and are passed as a set to the service
        ' call below.
        tabelas_SELECT_criar(tabelas, campos, join, where, order, grupo)

        tabelas_SELECT_inserirtabela(tabelas, "cp_titulo", "cp_titulo", 0)

        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.codigo")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.cod_nota")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.titulo")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.cod_local")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.extra")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.dtvencimento")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.vloriginal")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.vldesconto")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.documento")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.nparcela")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.dtpagamento")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.vlpago")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_titulo.vljuros")

        ' Columns from joined tables are still registered under the "cp_titulo" key, as are all
        ' rows built here.
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_nota.nota")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_nota.cod_ccusto")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_nota.cod_fornecedor")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_nota.cod_grupo")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_nota.cod_subgrupo")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_nota.dtemissao")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_nota.vlbruto")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_nota.vldesconto")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_nota.vlliquido")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_nota.automatico")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_nota.obs")

        ' Aliases keep the many "descricao" columns apart in the result table.
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_localtitulo.descricao as localtitulo_descricao")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_ccusto.descricao as ccusto_descricao")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "fornecedor.fantasia as fornecedor_descricao")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_grupo.descricao as grupo_descricao")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_subgrupo.descricao as subgrupo_descricao")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_contacorrente.descricao as contacorrente_descricao")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_formapagto.descricao as formapagamento_descricao")
        tabelas_SELECT_inserircampos(campos, "cp_titulo", "cp_statustitulo.descricao as statustitulo_descricao")

        tabelas_SELECT_inserirjoin(join, "cp_titulo", "inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo")
        tabelas_SELECT_inserirjoin(join, "cp_titulo", "inner join cp_localtitulo on cp_titulo.cod_local=cp_localtitulo.codigo")
        tabelas_SELECT_inserirjoin(join, "cp_titulo", "inner join cp_ccusto on cp_nota.cod_ccusto=cp_ccusto.codigo")
        tabelas_SELECT_inserirjoin(join, "cp_titulo", "inner join fornecedor on cp_nota.cod_fornecedor=fornecedor.codigo")
        tabelas_SELECT_inserirjoin(join, "cp_titulo", "inner join cp_grupo on cp_nota.cod_grupo=cp_grupo.codigo")
        tabelas_SELECT_inserirjoin(join, "cp_titulo", "inner join cp_subgrupo on cp_nota.cod_subgrupo=cp_subgrupo.codigo")
        ' Account and payment method use left joins, so titles without cod_cc or cod_formapagto
        ' are still listed; the inner joins drop titles missing any of those related rows.
        tabelas_SELECT_inserirjoin(join, "cp_titulo", "left join cp_contacorrente on cp_titulo.cod_cc=cp_contacorrente.codigo")
        tabelas_SELECT_inserirjoin(join, "cp_titulo", "left join cp_formapagto on cp_titulo.cod_formapagto=cp_formapagto.codigo")
        tabelas_SELECT_inserirjoin(join, "cp_titulo", "inner join cp_statustitulo on cp_titulo.cod_status=cp_statustitulo.codigo")

        ' Keeps titles whose status code is not 0.
        tabelas_SELECT_inserirwhere(where, "cp_titulo", "cod_status", "Int", 0, Date.Today, "", 0, False, "<>")

        ' Both period bounds use inclusive comparisons, so titles paid on the start or end day are
        ' included.
        tabelas_SELECT_inserirwhere(where, "cp_titulo", "dtpagamento", "Date", 0, wd_dtinicio, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(where, "cp_titulo", "dtpagamento", "Date", 0, wd_dtfinal, "", 0, False, "<=")

        tabelas_SELECT_inserirwhere(where, "cp_titulo", "cp_nota.cod_subgrupo", "Int", wn_subgrupo, Date.Today, "", 0, False, "=")

        ' Rows are sorted by payment date, then by supplier name.
        tabelas_SELECT_inserirorder(order, "cp_titulo", "dtpagamento")
        tabelas_SELECT_inserirorder(order, "cp_titulo", "fornecedor.fantasia")

        ' Empties the previous result; the assignment below then replaces the table object.
        tbTitulo.Rows.Clear()
        Try

            exibir_aguardando()

            ' Access type "D" queries WebServiceLocal; any other value goes through the SOAP
            ' client.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbTitulo = WebServiceLocal.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tabelas, campos, where, join, order, grupo)
            Else
                Dim wsretaguardav As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client created on the line above is replaced by the one criar_obj_web
                ' returns.
                wsretaguardav = criar_obj_web(0)
                tbTitulo = wsretaguardav.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tabelas, campos, where, join, order, grupo)
            End If

            ' The waiting indicator is closed before the result is checked; the Catch block closes
            ' it too, so it does not stay open after a failed call.
            fechar_aguardando()

            ' An empty result counts as failure, so a period with no paid titles also shows this
            ' message and closes the form.
            If tb_Vazia(tbTitulo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            TitulospagosBindingSource.DataSource = tbTitulo

            GridView1.Focus()
            ' Groups start collapsed, so a grouped layout opens showing only the group rows.
            GridView1.CollapseAllGroups()

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

        Return True

    End Function

    Private Sub navVerLancamento_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navVerLancamento.LinkClicked

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        ' After linha_valida accepts the selection, the row is read from tbTitulo at the index
        ' wn_linhadev returns for GridView1.
        Dim tblinha As DataRow = tbTitulo.Rows(wn_linhadev(GridView1))

        ' frmNotasLancar takes its parameters from stPagarNota: the note is opened without the
        ' save option and without XML reading, and nomeform tells it which form called it.
        VariaveisPublicas.stPagarNota.codnota = CStr(tblinha("cod_nota"))
        VariaveisPublicas.stPagarNota.exibirsalvar = False
        VariaveisPublicas.stPagarNota.nomeform = Me.Name
        VariaveisPublicas.stPagarNota.leituraXML = False
        frmNotasLancar.ShowDialog()

        tblinha = Nothing

    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked

        ' Prints the grid with the title "Contas Pagas".
        botao_imprimir(GridControl1, GridView1, "Contas Pagas", True)

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked

        Me.Dispose()

    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click

        ' Layouts are keyed by Me.Name, the same key carregar_layout_grid uses on load.
        Call salvar_layout_grid(GridView1, Me.Name, True)

    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click

        Call excluir_layout_grid(Me.Name, True)

    End Sub

End Class
