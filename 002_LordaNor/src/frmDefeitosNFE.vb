' Loads records from the defeito table through the server, shows them in GridView1, and lets the
' user return one record's code or open it for printing. On load, the grid layout is restored, the
' filter defaults are set, carrega_dataset fills the lookup tables, and filtrar_defeitos runs the
' first query. The form is disposed if either step fails. Every fetch goes through WebServiceLocal
' when wc_tipoacesso is "D" and through a SOAP client from criar_obj_web(0) otherwise. tbDefeito
' is shared: both filter functions replace it, and the navigation actions read it by grid row.
Imports DevExpress.XtraPrinting
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Runtime
Imports DevExpress.Utils
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraGrid.Views.Base
Imports Google.Apis.Drive.v3.Data

Public Class frmDefeitosNFE

    ''' <summary>
    ''' Lookup tables that carrega_dataset replaces on each call; they feed the binding sources
    ''' behind the filter lookups and grid columns.
    ''' </summary>
    Dim tbloja As New DataTable
    Dim tbDefeito_status As New DataTable
    Dim tbUsuario As New DataTable
    Dim tbdefeito_origem As New DataTable

    ''' <summary>
    ''' Status tables loaded along with the others and required to be non-empty, but nothing in this
    ''' form reads them beyond binding.
    ''' </summary>
    Public tbStatusAnalise As New DataTable
    Public tbStatusPagamento As New DataTable
    Public tbStatusContato As New DataTable

    ''' <summary>
    ''' Rows behind GridView1 through DefeitoBindingSource; navSelecionar and navImprimir index into
    ''' it, so it must match what the grid shows.
    ''' </summary>
    Public tbDefeito As New DataTable


    Private Sub frmDefeitosNFE_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Layout is keyed by the form name, the same key that cmdSalvarLayout and cmdExcluirLayout
        ' use.
        carregar_layout_grid(GridView1, Me.Name)

        'deixa os filtros liberados para primeira exibição
        optOrigem.EditValue = 1
        ' Mirrors optOrigem_SelectedIndexChanged so the enabled state is right even if setting
        ' EditValue raises no change event.
        LookUpEdit1.Enabled = True
        optEmissao.EditValue = 1
        dtEmissao1.Enabled = True
        dtEmissao2.Enabled = True
        ' Default window is the last month, e.g. opened on 15 March it queries 15 February through
        ' 15 March.
        dtEmissao1.DateTime = Today.AddMonths(-1)
        dtEmissao2.DateTime = Today

        ' Option 2 turns the status filter off, so filtrar_defeitos sends wn_status 0 and
        ' LookUpEdit3 stays disabled.
        optStatus.EditValue = 2
        LookUpEdit3.Enabled = False
        ' Placeholder only; carrega_dataset overwrites it with the first status code.
        LookUpEdit3.EditValue = 1

        ' Option 1 makes filtrar_defeitos send wl_tipo False.
        optTipo.EditValue = 1
        ' Lookups must load first because carrega_dataset sets LookUpEdit1 to stNFE.codigodestino,
        ' which the initial filter reads as the origin.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        'executa o filtro inicial
        If Not filtrar_defeitos() Then
            ' An empty result also closes the form, so opening with no matching records in the
            ' last month shows the error and disposes.
            Me.Dispose()
            Exit Sub
        End If

        liberar_bloquear_botoes(NavBarControl1)
    End Sub
    ''' <summary>
    ''' Fetches seven lookup tables, rejects the load if any is empty, then binds them and presets
    ''' the origin and status lookups; returns False on any failure after showing erro_comum.
    ''' </summary>
    Function carrega_dataset() As Boolean
        ' Clearing empties the table objects currently bound, before the assignments below replace
        ' the references.
        tbloja.Rows.Clear()
        tbDefeito_status.Rows.Clear()
        tbUsuario.Rows.Clear()
        tbdefeito_origem.Rows.Clear()

        Try
            ' The wait indicator is closed on both the success and the exception path, so no exit
            ' leaves it open.
            exibir_aguardando()

            If (wc_tipoacesso = "D") Then
                tbloja = WebServiceLocal.dsCadastros_loja_resumo_todas(wn_wregcliente)
                tbDefeito_status = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "defeito_status", "codigo")
                tbUsuario = WebServiceLocal.carrega_cadastro_padrao_2order(wn_wregcliente, "usuario", "codigo,descricao", "cod_loja", "descricao", "")
                tbdefeito_origem = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "defeito_origem", "codigo")

                tbStatusAnalise = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "defeito_statusanalise", "codigo")
                tbStatusPagamento = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "defeito_statuspagamento", "codigo")
                tbStatusContato = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "defeito_statuscontato", "codigo")

            Else

                ' The instance created by New is discarded; criar_obj_web(0) supplies the client
                ' actually used.
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbloja = ws.dsCadastros_loja_resumo_todas(wn_wregcliente)
                tbDefeito_status = ws.carrega_cadastro_padrao(wn_wregcliente, "defeito_status", "codigo")
                tbUsuario = ws.carrega_cadastro_padrao_2order(wn_wregcliente, "usuario", "codigo,descricao", "cod_loja", "descricao", "")
                tbdefeito_origem = ws.carrega_cadastro_padrao(wn_wregcliente, "defeito_origem", "codigo")


                tbStatusAnalise = ws.carrega_cadastro_padrao(wn_wregcliente, "defeito_statusanalise", "codigo")
                tbStatusPagamento = ws.carrega_cadastro_padrao(wn_wregcliente, "defeito_statuspagamento", "codigo")
                tbStatusContato = ws.carrega_cadastro_padrao(wn_wregcliente, "defeito_statuscontato", "codigo")
            End If
            fechar_aguardando()
            ' Any empty table fails the whole load, and Load then disposes the form.
            If (tb_Vazia(tbloja) = True) Or (tb_Vazia(tbDefeito_status) = True) Or (tb_Vazia(tbUsuario) = True) Or (tb_Vazia(tbdefeito_origem) = True) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            If (tb_Vazia(tbStatusAnalise) = True) Or (tb_Vazia(tbStatusPagamento) = True) Or (tb_Vazia(tbStatusContato) = True) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Binding happens only after every table passed the emptiness checks.
            LojaBindingSource.DataSource = tbloja
            DefeitostatusBindingSource.DataSource = tbDefeito_status
            UsuarioBindingSource.DataSource = tbUsuario
            DefeitoorigemBindingSource.DataSource = tbdefeito_origem

            DefeitostatusanaliseBindingSource.DataSource = tbStatusAnalise
            DefeitostatuspagamentoBindingSource.DataSource = tbStatusPagamento
            DefeitostatuscontatoBindingSource.DataSource = tbStatusContato

            LookUpEdit1.EditValue = stNFE.codigodestino
            ' Safe to read row 0 because the emptiness check above guarantees at least one row;
            ' the code comes from a table requested with "codigo" as its order column.
            LookUpEdit3.EditValue = tbDefeito_status.Rows(0)("codigo")
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub optOrigem_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optOrigem.SelectedIndexChanged
        ' IIf returns Object, which is converted to Boolean for Enabled.
        LookUpEdit1.Enabled = IIf(optOrigem.EditValue = 1, True, False)
    End Sub
    Private Sub optEmissao_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optEmissao.SelectedIndexChanged
        dtEmissao1.Enabled = IIf(optEmissao.EditValue = 1, True, False)
        dtEmissao2.Enabled = IIf(optEmissao.EditValue = 1, True, False)
    End Sub
    Private Sub optStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optStatus.SelectedIndexChanged
        LookUpEdit3.Enabled = IIf(optStatus.EditValue = 1, True, False)
    End Sub
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' The result is ignored. On failure the grid shows no rows, because the rows of the bound
        ' table were already cleared.
        filtrar_defeitos()
    End Sub
    ''' <summary>
    ''' Turns the four option groups into query arguments, with neutral values when an option is
    ''' off, and rebinds the grid to the returned table; returns True only for a non-empty result.
    ''' </summary>
    Function filtrar_defeitos()
        Dim wn_origem As Integer = 0
        ' 0 is sent when the origin option is not 1.
        If optOrigem.EditValue = 1 Then wn_origem = LookUpEdit1.EditValue
        Dim wl_emissao As Boolean = False
        ' With the date option off, these wide bounds are sent together with wl_emissao False.
        Dim wd_dt1 As Date = "01/01/1980"
        Dim wd_dt2 As Date = "01/01/2075"
        If optEmissao.EditValue = 1 Then
            wl_emissao = True
            wd_dt1 = dtEmissao1.DateTime
            wd_dt2 = dtEmissao2.DateTime
        End If
        Dim wn_status As Integer = 0
        If optStatus.EditValue = 1 Then wn_status = LookUpEdit3.EditValue
        Dim wl_tipo As Boolean = False
        If optTipo.EditValue = 2 Then wl_tipo = True


        ' Rows are cleared before the fetch. If the fetch fails or comes back empty, the
        ' still-bound old table remains empty, because the binding source is only repointed on
        ' success.
        tbDefeito.Rows.Clear()

        Try
            If (wc_tipoacesso = "D") Then
                tbDefeito = WebServiceLocal.dsDefeito_defeito_filtros(wn_wregcliente, wn_origem, wl_emissao, wd_dt1, wd_dt2, wn_status, wl_tipo)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbDefeito = ws.dsDefeito_defeito_filtros(wn_wregcliente, wn_origem, wl_emissao, wd_dt1, wd_dt2, wn_status, wl_tipo)
            End If
            fechar_aguardando()
            ' An empty result is reported with the same message as a load failure.
            If tb_Vazia(tbDefeito) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            DefeitoBindingSource.DataSource = tbDefeito
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Builds a SELECT description in six tables for select_tabelas_padrao_unica, returning one
    ''' aggregated row for the defeito whose codigo equals wn_codigo, and binds it to the grid as
    ''' filtrar_defeitos does.
    ''' </summary>
    Function filtrar_defeitos_codigo(ByVal wn_codigo As Integer)

        Dim tbtabelas As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")
        Dim tbjoin As New DataTable("join")
        Dim tbwhere As New DataTable("where")
        Dim tborder As New DataTable("order")
        Dim tbgroup As New DataTable("group")


        tabelas_SELECT_criar(tbtabelas, tbcampos, tbjoin, tbwhere, tborder, tbgroup)

        ' The trailing 0 marks this as the main table.
        tabelas_SELECT_inserirtabela(tbtabelas, "defeito", "defeito", 0)    'tabela principal - 0

        ' Per defeito, qtdetotal sums item quantities and custototal sums quantity times
        ' precocusto. For example, items of 2 at 10.00 and 3 at 4.00 give 5 and 32.00.
        tabelas_SELECT_inserircampos(tbcampos, "defeito", "sum(defeito_item.qtde) as qtdetotal")
        tabelas_SELECT_inserircampos(tbcampos, "defeito", "sum(defeito_item.qtde * modelo_cor.precocusto) as custototal")

        tabelas_SELECT_inserircampos(tbcampos, "defeito", "defeito.codigo")
        tabelas_SELECT_inserircampos(tbcampos, "defeito", "defeito.dtemissao")
        tabelas_SELECT_inserircampos(tbcampos, "defeito", "defeito.dtsaida")
        tabelas_SELECT_inserircampos(tbcampos, "defeito", "defeito.usuario_emissao")
        tabelas_SELECT_inserircampos(tbcampos, "defeito", "defeito.usuario_saida")
        tabelas_SELECT_inserircampos(tbcampos, "defeito", "defeito.cod_lojasaida")
        tabelas_SELECT_inserircampos(tbcampos, "defeito", "defeito.cod_status")
        tabelas_SELECT_inserircampos(tbcampos, "defeito", "defeito.cod_origem")
        tabelas_SELECT_inserircampos(tbcampos, "defeito", "defeito.analisecliente")
        tabelas_SELECT_inserircampos(tbcampos, "defeito", "defeito.codcliente")
        tabelas_SELECT_inserircampos(tbcampos, "defeito", "defeito.cod_statusanalise")
        tabelas_SELECT_inserircampos(tbcampos, "defeito", "defeito.cod_statuspagamento")
        tabelas_SELECT_inserircampos(tbcampos, "defeito", "defeito.cod_statuscontato")
        tabelas_SELECT_inserircampos(tbcampos, "defeito", "defeito.motivo")
        tabelas_SELECT_inserircampos(tbcampos, "defeito", "defeito.valorcredito")
        tabelas_SELECT_inserircampos(tbcampos, "defeito", "defeito.cod_lojauso")
        tabelas_SELECT_inserircampos(tbcampos, "defeito", "clientes.nome as nomecliente")


        ' Inner joins drop a defeito with no items, or whose product or modelo_cor is missing;
        ' that yields an empty result and the error message. The left join keeps rows without a
        ' client, with nomecliente null.
        tabelas_SELECT_inserirjoin(tbjoin, "defeito", "inner join defeito_item on defeito.codigo=defeito_item.cod_defeito")
        tabelas_SELECT_inserirjoin(tbjoin, "defeito", "inner join produto on defeito_item.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(tbjoin, "defeito", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(tbjoin, "defeito", "left join clientes on defeito.codcliente=clientes.codigo")

        ' An equality test on defeito.codigo as an Int; the Today, "", 0 and False arguments fill
        ' the slots for other value types.
        tabelas_SELECT_inserirwhere(tbwhere, "defeito", "defeito.codigo", "Int", wn_codigo, Today, "", 0, False, "=")

        tabelas_SELECT_inserirorder(tborder, "defeito", "defeito.codigo")

        ' Every non-aggregated field is grouped so the sums are per defeito; a field added to
        ' tbcampos needs a matching group entry.
        tabelas_SELECT_inserirgroup(tbgroup, "defeito", "defeito.codigo")
        tabelas_SELECT_inserirgroup(tbgroup, "defeito", "defeito.dtemissao")
        tabelas_SELECT_inserirgroup(tbgroup, "defeito", "defeito.dtsaida")
        tabelas_SELECT_inserirgroup(tbgroup, "defeito", "defeito.usuario_emissao")
        tabelas_SELECT_inserirgroup(tbgroup, "defeito", "defeito.usuario_saida")
        tabelas_SELECT_inserirgroup(tbgroup, "defeito", "defeito.cod_lojasaida")
        tabelas_SELECT_inserirgroup(tbgroup, "defeito", "defeito.cod_status")
        tabelas_SELECT_inserirgroup(tbgroup, "defeito", "defeito.cod_origem")
        tabelas_SELECT_inserirgroup(tbgroup, "defeito", "defeito.analisecliente")
        tabelas_SELECT_inserirgroup(tbgroup, "defeito", "defeito.codcliente")
        tabelas_SELECT_inserirgroup(tbgroup, "defeito", "defeito.cod_statusanalise")
        tabelas_SELECT_inserirgroup(tbgroup, "defeito", "defeito.cod_statuspagamento")
        tabelas_SELECT_inserirgroup(tbgroup, "defeito", "defeito.cod_statuscontato")
        tabelas_SELECT_inserirgroup(tbgroup, "defeito", "defeito.motivo")
        tabelas_SELECT_inserirgroup(tbgroup, "defeito", "defeito.valorcredito")
        tabelas_SELECT_inserirgroup(tbgroup, "defeito", "defeito.cod_lojauso")
        tabelas_SELECT_inserirgroup(tbgroup, "defeito", "clientes.nome")


        ' Same refresh pattern as filtrar_defeitos: clear, fetch, and rebind only on a non-empty
        ' result.
        tbDefeito.Rows.Clear()

        Try
            If (wc_tipoacesso = "D") Then
                tbDefeito = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbDefeito = ws.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
            End If
            fechar_aguardando()

            If tb_Vazia(tbDefeito) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            DefeitoBindingSource.DataSource = tbDefeito
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Returns the selected record's codigo to the caller through stNFE.codtransferencia and closes
    ''' the form.
    ''' </summary>
    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked

        If linha_valida(GridView1) = False Then Exit Sub
        ' The row index comes from wn_linhadev on GridView1 and is used directly on tbDefeito,
        ' which relies on the grid being bound to this table.
        Dim dr As DataRow = tbDefeito.Rows(wn_linhadev(GridView1))

        stNFE.codtransferencia = dr("codigo")

        dr = Nothing

        ' The caller reads stNFE.codtransferencia after the form is gone.
        Me.Dispose()
    End Sub
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked

        If linha_valida(GridView1) = False Then Exit Sub
        Dim dr As DataRow = tbDefeito.Rows(wn_linhadev(GridView1))

        ' stDefeito must be filled before the dialog opens; confirma is reset so a stale True from
        ' an earlier use is not carried over.
        stDefeito.confirma = False
        stDefeito.codigo = dr("codigo")
        stDefeito.operacao = "P"
        dr = Nothing
        ' ShowDialog blocks until frmDefeitoIncluir closes.
        frmDefeitoIncluir.ShowDialog()

    End Sub
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        ' Convert.ToInt32 on the spin value rounds to the nearest even integer on halves, e.g. 2.5
        ' becomes 2.
        filtrar_defeitos_codigo(Convert.ToInt32(spinTransferencia.Value))

    End Sub
    Private Sub spinTransferencia_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles spinTransferencia.KeyPress

        ' Character 13 is Enter, giving the same lookup as SimpleButton2.
        If e.KeyChar = Convert.ToChar(13) Then

            filtrar_defeitos_codigo(Convert.ToInt32(spinTransferencia.Value))

        End If

    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closing here leaves stNFE.codtransferencia unchanged from its previous value.
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Saves under the same form-name key that Load restores from.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
