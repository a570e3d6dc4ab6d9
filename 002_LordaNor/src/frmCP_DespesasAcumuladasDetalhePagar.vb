' Shows, in a DevExpress grid, the payable titles (cp_titulo) that have cod_status 1, a due date
' inside the range and the subgroup held by the open frmCP_DespesasAcumuladas form. On load it
' restores the saved grid layout and runs carregar_detalhes. That method describes a SELECT in six
' helper tables and sends it either to the local service or to a SOAP client. If loading fails,
' the form disposes itself. The table it returns, tbTitulo, backs the grid, and the row-detail
' link reads it by the focused row's data index.
Imports DevExpress.XtraEditors

Public Class frmCP_DespesasAcumuladasDetalhePagar
    ''' <summary>
    ''' Result of the last query. It is replaced with the table the service returns, and row lookups
    ''' in navVerLancamento index into it.
    ''' </summary>
    Dim tbTitulo As New DataTable
    Private Sub frmCP_DespesasAcumuladasDetalhePagar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'ROTINA PARA ABRIR FORMATAÇÃO DO GRID
        Call Rotinas.carregar_layout_grid(GridView1, Me.Name)

        ' carregar_detalhes has already shown its error message, so the form is only disposed
        ' here.
        If carregar_detalhes() = False Then
            Me.Dispose()
        End If
    End Sub

    Public Function carregar_detalhes() As Boolean
        tbTitulo.Rows.Clear()

        ' Filters come from the default instance of the summary form, so that form must set these
        ' fields before this one opens.
        Dim dtinicio As Date = My.Forms.frmCP_DespesasAcumuladas.wd_dtinicio
        Dim dtfinal As Date = My.Forms.frmCP_DespesasAcumuladas.wd_dtfinal
        Dim nsubgrupo As Integer = My.Forms.frmCP_DespesasAcumuladas.wn_subgrupoconta

        'CRIAR TABELAS PARA FAZER O SELECT
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbWhere As New DataTable("where")
        Dim tbOrder As New DataTable("order")
        Dim tbGroup As New DataTable("group")
        ' The six description tables are prepared here before anything is inserted. They are
        ' passed together to select_tabelas_padrao_unica below.
        Rotinas.tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoin, tbWhere, tbOrder, tbGroup)

        Rotinas.tabelas_SELECT_inserirtabela(tbTabelas, "cp_titulo", "cp_titulo", 0)
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "cp_titulo", "cp_titulo.codigo")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "cp_titulo", "cp_titulo.cod_nota")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "cp_titulo", "cp_titulo.titulo")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "cp_titulo", "cp_titulo.cod_local")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "cp_titulo", "cp_titulo.extra")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "cp_titulo", "cp_titulo.dtvencimento")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "cp_titulo", "cp_titulo.vloriginal")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "cp_titulo", "cp_titulo.vldesconto")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "cp_titulo", "cp_titulo.documento")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "cp_titulo", "cp_titulo.nparcela")

        ' These cp_nota columns are registered under the cp_titulo key and only resolve because of
        ' the cp_nota join added below.
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "cp_titulo", "cp_nota.nota")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "cp_titulo", "cp_nota.cod_ccusto")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "cp_titulo", "cp_nota.cod_fornecedor")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "cp_titulo", "cp_nota.cod_grupo")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "cp_titulo", "cp_nota.cod_subgrupo")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "cp_titulo", "cp_nota.dtemissao")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "cp_titulo", "cp_nota.vlbruto")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "cp_titulo", "cp_nota.vldesconto")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "cp_titulo", "cp_nota.vlliquido")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "cp_titulo", "cp_nota.automatico")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "cp_titulo", "cp_nota.obs")

        'PARA FILTRAR
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "cp_titulo", "cp_localtitulo.descricao as localtitulo_descricao")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "cp_titulo", "cp_ccusto.descricao as ccusto_descricao")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "cp_titulo", "fornecedor.fantasia as fornecedor_descricao")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "cp_titulo", "cp_grupo.descricao as grupo_descricao")
        Rotinas.tabelas_SELECT_inserircampos(tbCampos, "cp_titulo", "cp_subgrupo.descricao as subgrupo_descricao")


        'JOIN
        Rotinas.tabelas_SELECT_inserirjoin(tbJoin, "cp_titulo", "inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(tbJoin, "cp_titulo", "inner join cp_localtitulo on cp_titulo.cod_local=cp_localtitulo.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(tbJoin, "cp_titulo", "inner join cp_ccusto on cp_nota.cod_ccusto=cp_ccusto.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(tbJoin, "cp_titulo", "inner join fornecedor on cp_nota.cod_fornecedor=fornecedor.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(tbJoin, "cp_titulo", "inner join cp_grupo on cp_nota.cod_grupo=cp_grupo.codigo")
        Rotinas.tabelas_SELECT_inserirjoin(tbJoin, "cp_titulo", "inner join cp_subgrupo on cp_nota.cod_subgrupo=cp_subgrupo.codigo")


        'WHERE
        Rotinas.tabelas_SELECT_inserirwhere(tbWhere, "cp_titulo", "cod_status", "Int", 1, Today, "", 0, False, "=")
        ' The two dtvencimento conditions use >= and <=, so titles due on either boundary day are
        ' included.
        Rotinas.tabelas_SELECT_inserirwhere(tbWhere, "cp_titulo", "dtvencimento", "Date", 0, dtinicio, "", 0, False, ">=")
        Rotinas.tabelas_SELECT_inserirwhere(tbWhere, "cp_titulo", "dtvencimento", "Date", 0, dtfinal, "", 0, False, "<=")
        Rotinas.tabelas_SELECT_inserirwhere(tbWhere, "cp_titulo", "cp_nota.cod_subgrupo", "Int", nsubgrupo, Today, "", 0, False, "=")


        'ORDER
        Rotinas.tabelas_SELECT_inserirorder(tbOrder, "cp_titulo", "dtvencimento")
        Rotinas.tabelas_SELECT_inserirorder(tbOrder, "cp_titulo", "fornecedor.fantasia")

        Try
            Rotinas.exibir_aguardando()
            ' Access type "D" queries through WebServiceLocal. Any other value goes through the
            ' web service client.
            If wc_tipoacesso = "D" Then
                tbTitulo = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client created by New is replaced at once by the one criar_obj_web returns.
                ws = CType(Rotinas.criar_obj_web(0), webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient)
                tbTitulo = ws.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            End If

            ' The wait indicator is closed before any message appears, on this path and in the
            ' Catch.
            Rotinas.fechar_aguardando()
            ' An empty result counts as a failure here, and the caller then disposes the form.
            If Rotinas.tb_Vazia(tbTitulo) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            TitulosabertoBindingSource.DataSource = tbTitulo
            GridView1.Focus()

            ' Collapsing runs after binding, so a restored grouped layout opens with its groups
            ' folded.
            GridView1.CollapseAllGroups()

            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navVerLancamento_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navVerLancamento.LinkClicked
        ' VALIDAR LINHA SELECIONADA
        If Not Rotinas.linha_valida(GridView1) Then
            Exit Sub
        End If

        ' wn_linhadev turns the focused grid row into an index into tbTitulo. This holds only
        ' while the grid is bound to this same table.
        Dim linha As DataRow = tbTitulo.Rows.Item(Rotinas.wn_linhadev(GridView1))

        ' The note code and flags are set in the shared stPagarNota before frmNotasLancar is shown
        ' modally.
        stPagarNota.codnota = CStr(linha("cod_nota"))
        stPagarNota.exibirsalvar = False
        stPagarNota.nomeform = Me.Name
        stPagarNota.leituraXML = False
        My.Forms.frmNotasLancar.ShowDialog()
        linha = Nothing
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The grid is printed with the title "Contas à Pagar".
        Call ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Contas à Pagar", True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub


    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' The layout is stored under the form's Name, the same key used to load it when the form
        ' opens.
        Call Rotinas.salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        ' This removes the layout stored under the form's Name.
        Call Rotinas.excluir_layout_grid(Me.Name, True)
    End Sub

End Class
