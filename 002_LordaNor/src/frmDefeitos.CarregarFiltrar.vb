' Loads and filters defect records shown in a grid on this form. On load, the filter controls get
' their defaults. carrega_dataset then fills the lookup tables and an initial defect list, and the
' ribbon is set up only if that load succeeds. Every fetch branches on wc_tipoacesso: with "D" it
' calls the module functions directly, otherwise it calls the same operations on the web service
' client from criar_obj_web(0). The filter methods replace tbDefeito and rebind
' DefeitoBindingSource only when the new table has rows.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports Newtonsoft.Json
Imports RestSharp


Partial Public Class frmDefeitos
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Restores the saved grid layout, sets filter defaults, loads the data and only then enables
    ''' the ribbon buttons; on a failed load the form is disposed before the ribbon is touched.
    ''' </summary>
    Private Sub frmDefeitos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        carregar_layout_grid(GridView1, Me.Name)
        ' Option 2 leaves the store lookup disabled, so filtrar_defeitos sends store code 0
        ' instead of a selected store until the user picks option 1.
        optOrigem.EditValue = 2
        LookUpEdit1.Enabled = False
        optEmissao.EditValue = 1
        dtEmissao1.Enabled = True
        dtEmissao2.Enabled = True
        ' These dates must be set before carrega_dataset runs, because the initial defect query
        ' reads dtEmissao1 and dtEmissao2 directly. With today as the 15th, the first list covers
        ' the 15th of last month through today.
        dtEmissao1.DateTime = Today.AddMonths(-1)
        dtEmissao2.DateTime = Today
        optStatus.EditValue = 2
        LookUpEdit3.Enabled = False
        ' Temporary value only: carrega_dataset overwrites it with the first status code it loads.
        LookUpEdit3.EditValue = 1
        optTipo.EditValue = 1

        ' A False result means an error message was already shown, so the form only needs to be
        ' disposed.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        liberar_bloquear_botoes_ribbon(RibbonControl1)
    End Sub
    ''' <summary>
    ''' Returns True only when all eight tables come back with rows. On success they are bound to
    ''' their binding sources; any exception or empty table shows an error and returns False.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        ' Empties the tables the binding sources currently show, so the grid and lookups are blank
        ' while the reload runs.
        tbloja.Rows.Clear()
        tbDefeito_status.Rows.Clear()
        tbUsuario.Rows.Clear()
        tbdefeito_origem.Rows.Clear()
        tbDefeito.Rows.Clear()

        Try
            exibir_aguardando()

            ' The two branches must request the same tables with the same arguments; only the
            ' caller differs, a direct module call versus the web service client.
            If wc_tipoacesso = "D" Then
                tbloja = dsCadastros_loja_resumo_todas(wn_wregcliente)
                tbDefeito_status = carrega_cadastro_padrao(wn_wregcliente, "defeito_status", "codigo")
                tbUsuario = carrega_cadastro_padrao_2order(wn_wregcliente, "usuario", "codigo,descricao", "cod_loja", "descricao", "")
                tbdefeito_origem = carrega_cadastro_padrao(wn_wregcliente, "defeito_origem", "codigo")
                tbStatusAnalise = carrega_cadastro_padrao(wn_wregcliente, "defeito_statusanalise", "codigo")
                tbStatusPagamento = carrega_cadastro_padrao(wn_wregcliente, "defeito_statuspagamento", "codigo")
                tbStatusContato = carrega_cadastro_padrao(wn_wregcliente, "defeito_statuscontato", "codigo")
                ' Initial defect query: store code 0, date filter on with the range set in Load,
                ' status code 0 and the client-contact flag off, the same values filtrar_defeitos
                ' builds from the defaults.
                tbDefeito = dsDefeito_defeito_filtros(wn_wregcliente, 0, True, dtEmissao1.DateTime, dtEmissao2.DateTime, 0, False)

            Else
                Dim WSP As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WSP = criar_obj_web(0)
                tbloja = WSP.dsCadastros_loja_resumo_todas(wn_wregcliente)
                tbDefeito_status = WSP.carrega_cadastro_padrao(wn_wregcliente, "defeito_status", "codigo")
                tbUsuario = WSP.carrega_cadastro_padrao_2order(wn_wregcliente, "usuario", "codigo,descricao", "cod_loja", "descricao", "")
                tbdefeito_origem = WSP.carrega_cadastro_padrao(wn_wregcliente, "defeito_origem", "codigo")
                tbStatusAnalise = WSP.carrega_cadastro_padrao(wn_wregcliente, "defeito_statusanalise", "codigo")
                tbStatusPagamento = WSP.carrega_cadastro_padrao(wn_wregcliente, "defeito_statuspagamento", "codigo")
                tbStatusContato = WSP.carrega_cadastro_padrao(wn_wregcliente, "defeito_statuscontato", "codigo")
                tbDefeito = WSP.dsDefeito_defeito_filtros(wn_wregcliente, 0, True, dtEmissao1.DateTime, dtEmissao2.DateTime, 0, False)
            End If
            ' Closed before the emptiness checks so the wait indicator is not left open behind the
            ' error message.
            fechar_aguardando()

            ' Any one empty table fails the whole load. The emptiness checks also protect the
            ' Rows(0) reads further down from an empty table.
            If tb_Vazia(tbloja) Or
           tb_Vazia(tbDefeito_status) Or
           tb_Vazia(tbUsuario) Or
           tb_Vazia(tbdefeito_origem) Or
            tb_Vazia(tbDefeito) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            If tb_Vazia(tbStatusAnalise) Or
            tb_Vazia(tbStatusPagamento) Or
            tb_Vazia(tbStatusContato) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' Binding happens only after every check has passed, so the controls never point at a
            ' partly loaded set.
            LojaBindingSource.DataSource = tbloja
            DefeitostatusBindingSource.DataSource = tbDefeito_status
            UsuarioBindingSource.DataSource = tbUsuario
            DefeitoorigemBindingSource.DataSource = tbdefeito_origem
            DefeitoBindingSource.DataSource = tbDefeito
            DefeitostatusanaliseBindingSource.DataSource = tbStatusAnalise
            DefeitostatuspagamentoBindingSource.DataSource = tbStatusPagamento
            DefeitostatuscontatoBindingSource.DataSource = tbStatusContato

            ' Preselects the first store and the first status so that switching either option to 1
            ' immediately gives a valid code.
            LookUpEdit1.EditValue = tbloja.Rows(0)("codigo")
            LookUpEdit3.EditValue = tbDefeito_status.Rows(0)("codigo")
            Return True
        Catch ex As Exception
            ' The wait indicator may still be open if the exception came from a fetch, so it is
            ' closed here as well.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub optOrigem_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optOrigem.SelectedIndexChanged
        ' Only option 1 (a specific store) lets the user pick from the lookup.
        LookUpEdit1.Enabled = IIf(optOrigem.EditValue = 1, True, False)
    End Sub
    Private Sub optEmissao_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optEmissao.SelectedIndexChanged
        ' Both date pickers follow the same option, so the range is either fully editable or fully
        ' ignored.
        dtEmissao1.Enabled = IIf(optEmissao.EditValue = 1, True, False)
        dtEmissao2.Enabled = IIf(optEmissao.EditValue = 1, True, False)
    End Sub
    Private Sub optStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optStatus.SelectedIndexChanged
        ' Only option 1 (a specific status) enables the status lookup.
        LookUpEdit3.Enabled = IIf(optStatus.EditValue = 1, True, False)
    End Sub
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        filtrar_defeitos()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        filtrar_defeitos_clientecontato()
    End Sub

    ''' <summary>
    ''' Turns each option group into a query argument and reloads tbDefeito. For example, with store
    ''' option 2, the date option on, status option 2 and type 1, it sends store 0, True, the two
    ''' picked dates, status 0 and False.
    ''' </summary>
    Public Function filtrar_defeitos()
        Dim wn_codloja As Integer = 0
        If optOrigem.EditValue = 1 Then
            wn_codloja = LookUpEdit1.EditValue
        End If
        Dim wb_filtrodata As Boolean = False
        ' When the date option is off, this fixed wide range is sent together with wb_filtrodata =
        ' False.
        Dim wd_emissao1 As DateTime = "01/01/1980"
        Dim wd_emissao2 As DateTime = "01/01/2075"
        If optEmissao.EditValue = 1 Then
            wb_filtrodata = True
            wd_emissao1 = dtEmissao1.DateTime
            wd_emissao2 = dtEmissao2.DateTime
        End If
        Dim wn_codstatus As Integer = 0
        If optStatus.EditValue = 1 Then
            wn_codstatus = LookUpEdit3.EditValue
        End If
        Dim wb_clientecontato As Boolean = False
        ' Only type option 2 sets the client-contact flag; any other value sends False.
        If optTipo.EditValue = 2 Then
            wb_clientecontato = True
        End If

        ' Clears the table the grid is bound to, so the old rows disappear even when the new fetch
        ' fails.
        tbDefeito.Rows.Clear()

        Try
            If wc_tipoacesso = "D" Then
                tbDefeito = dsDefeito_defeito_filtros(wn_wregcliente, wn_codloja, wb_filtrodata, wd_emissao1, wd_emissao2, wn_codstatus, wb_clientecontato)

            Else
                Dim WSP As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WSP = criar_obj_web(0)
                tbDefeito = WSP.dsDefeito_defeito_filtros(wn_wregcliente, wn_codloja, wb_filtrodata, wd_emissao1, wd_emissao2, wn_codstatus, wb_clientecontato)
            End If
            fechar_aguardando()

            ' An empty result is reported as a load failure, and the grid keeps showing the
            ' cleared table.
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
    ''' Fetches a single defect by code, with per-defect totals computed over its items. The six
    ''' DataTables describe the SELECT: source table, columns, joins, filter, order and grouping.
    ''' The helper select_tabelas_padrao_unica runs that description.
    ''' </summary>
    Public Function filtrar_defeitos_codigo(wn_codigo As Integer)
        Dim qqtabelas As New DataTable("tabelas")
        Dim qqcampos As New DataTable("campos")
        Dim qqjoin As New DataTable("join")
        Dim qqwhere As New DataTable("where")
        Dim qqorder As New DataTable("order")
        Dim qqgroup As New DataTable("group")
        tabelas_SELECT_criar(qqtabelas, qqcampos, qqjoin, qqwhere, qqorder, qqgroup)
        tabelas_SELECT_inserirtabela(qqtabelas, "defeito", "defeito", 0)
        ' Aggregates over the joined item rows. For two items with qty 2 at cost 10 and qty 1 at
        ' cost 5, qtdetotal is 3 and custototal is 2*10 + 1*5 = 25.
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "sum(defeito_item.qtde) as qtdetotal")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "sum(defeito_item.qtde * modelo_cor.precocusto) as custototal")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "defeito.codigo")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "defeito.dtemissao")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "defeito.dtsaida")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "defeito.usuario_emissao")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "defeito.usuario_saida")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "defeito.cod_lojasaida")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "defeito.cod_status")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "defeito.cod_origem")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "defeito.analisecliente")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "defeito.codcliente")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "defeito.cod_statusanalise")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "defeito.cod_statuspagamento")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "defeito.cod_statuscontato")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "defeito.motivo")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "defeito.valorcredito")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "defeito.cod_lojauso")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "clientes.nome as nomecliente")
        ' The three inner joins drop any defect with no item, or whose item has no matching
        ' product or color model, so such a defect returns no row and counts as empty.
        tabelas_SELECT_inserirjoin(qqjoin, "defeito", "inner join defeito_item on defeito.codigo=defeito_item.cod_defeito")
        tabelas_SELECT_inserirjoin(qqjoin, "defeito", "inner join produto on defeito_item.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(qqjoin, "defeito", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        ' A left join keeps defects with no matching client; nomecliente is then null.
        tabelas_SELECT_inserirjoin(qqjoin, "defeito", "left join clientes on defeito.codcliente=clientes.codigo")
        ' Filters on defeito.codigo equal to wn_codigo as an Int condition.
        tabelas_SELECT_inserirwhere(qqwhere, "defeito", "defeito.codigo", "Int", wn_codigo, Today, "", 0, False, "=")
        tabelas_SELECT_inserirorder(qqorder, "defeito", "defeito.codigo")
        ' Each non-aggregated column in qqcampos has a matching group entry here. Adding a column
        ' to the field list needs the same column added to the grouping.
        tabelas_SELECT_inserirgroup(qqgroup, "defeito", "defeito.codigo")
        tabelas_SELECT_inserirgroup(qqgroup, "defeito", "defeito.dtemissao")
        tabelas_SELECT_inserirgroup(qqgroup, "defeito", "defeito.dtsaida")
        tabelas_SELECT_inserirgroup(qqgroup, "defeito", "defeito.usuario_emissao")
        tabelas_SELECT_inserirgroup(qqgroup, "defeito", "defeito.usuario_saida")
        tabelas_SELECT_inserirgroup(qqgroup, "defeito", "defeito.cod_lojasaida")
        tabelas_SELECT_inserirgroup(qqgroup, "defeito", "defeito.cod_status")
        tabelas_SELECT_inserirgroup(qqgroup, "defeito", "defeito.cod_origem")
        tabelas_SELECT_inserirgroup(qqgroup, "defeito", "defeito.analisecliente")
        tabelas_SELECT_inserirgroup(qqgroup, "defeito", "defeito.codcliente")
        tabelas_SELECT_inserirgroup(qqgroup, "defeito", "defeito.cod_statusanalise")
        tabelas_SELECT_inserirgroup(qqgroup, "defeito", "defeito.cod_statuspagamento")
        tabelas_SELECT_inserirgroup(qqgroup, "defeito", "defeito.cod_statuscontato")
        tabelas_SELECT_inserirgroup(qqgroup, "defeito", "defeito.motivo")
        tabelas_SELECT_inserirgroup(qqgroup, "defeito", "defeito.valorcredito")
        tabelas_SELECT_inserirgroup(qqgroup, "defeito", "defeito.cod_lojauso")
        tabelas_SELECT_inserirgroup(qqgroup, "defeito", "clientes.nome")
        ' As in filtrar_defeitos, the bound table is emptied before the query runs.
        tbDefeito.Rows.Clear()

        Try
            If wc_tipoacesso = "D" Then
                tbDefeito = select_tabelas_padrao_unica(wn_wregcliente, qqtabelas, qqcampos, qqwhere, qqjoin, qqorder, qqgroup)

            Else
                Dim WSP As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WSP = criar_obj_web(0)
                tbDefeito = WSP.select_tabelas_padrao_unica(wn_wregcliente, qqtabelas, qqcampos, qqwhere, qqjoin, qqorder, qqgroup)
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
    ''' Same SELECT as filtrar_defeitos_codigo, including the item totals, joins and grouping, but
    ''' filtered by two conditions instead of a defect code. SimpleButton1 calls it.
    ''' </summary>
    Public Function filtrar_defeitos_clientecontato()
        Dim qqtabelas As New DataTable("tabelas")
        Dim qqcampos As New DataTable("campos")
        Dim qqjoin As New DataTable("join")
        Dim qqwhere As New DataTable("where")
        Dim qqorder As New DataTable("order")
        Dim qqgroup As New DataTable("group")
        tabelas_SELECT_criar(qqtabelas, qqcampos, qqjoin, qqwhere, qqorder, qqgroup)
        tabelas_SELECT_inserirtabela(qqtabelas, "defeito", "defeito", 0)
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "sum(defeito_item.qtde) as qtdetotal")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "sum(defeito_item.qtde * modelo_cor.precocusto) as custototal")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "defeito.codigo")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "defeito.dtemissao")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "defeito.dtsaida")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "defeito.usuario_emissao")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "defeito.usuario_saida")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "defeito.cod_lojasaida")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "defeito.cod_status")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "defeito.cod_origem")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "defeito.analisecliente")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "defeito.codcliente")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "defeito.cod_statusanalise")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "defeito.cod_statuspagamento")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "defeito.cod_statuscontato")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "defeito.motivo")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "defeito.valorcredito")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "defeito.cod_lojauso")
        tabelas_SELECT_inserircampos(qqcampos, "defeito", "clientes.nome as nomecliente")
        tabelas_SELECT_inserirjoin(qqjoin, "defeito", "inner join defeito_item on defeito.codigo=defeito_item.cod_defeito")
        tabelas_SELECT_inserirjoin(qqjoin, "defeito", "inner join produto on defeito_item.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(qqjoin, "defeito", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(qqjoin, "defeito", "left join clientes on defeito.codcliente=clientes.codigo")
        ' First condition: analisecliente as a Bit compared with =, passed with the True flag
        ' instead of the False used for the Int conditions.
        tabelas_SELECT_inserirwhere(qqwhere, "defeito", "analisecliente", "Bit", 0, Today, "", 0, True, "=")
        ' Second condition: cod_statuscontato equal to 2, compared as an Int.
        tabelas_SELECT_inserirwhere(qqwhere, "defeito", "cod_statuscontato", "Int", 2, Today, "", 0, False, "=")
        tabelas_SELECT_inserirorder(qqorder, "defeito", "defeito.codigo")
        ' The grouping list must stay in step with the field list above, just as in
        ' filtrar_defeitos_codigo.
        tabelas_SELECT_inserirgroup(qqgroup, "defeito", "defeito.codigo")
        tabelas_SELECT_inserirgroup(qqgroup, "defeito", "defeito.dtemissao")
        tabelas_SELECT_inserirgroup(qqgroup, "defeito", "defeito.dtsaida")
        tabelas_SELECT_inserirgroup(qqgroup, "defeito", "defeito.usuario_emissao")
        tabelas_SELECT_inserirgroup(qqgroup, "defeito", "defeito.usuario_saida")
        tabelas_SELECT_inserirgroup(qqgroup, "defeito", "defeito.cod_lojasaida")
        tabelas_SELECT_inserirgroup(qqgroup, "defeito", "defeito.cod_status")
        tabelas_SELECT_inserirgroup(qqgroup, "defeito", "defeito.cod_origem")
        tabelas_SELECT_inserirgroup(qqgroup, "defeito", "defeito.analisecliente")
        tabelas_SELECT_inserirgroup(qqgroup, "defeito", "defeito.codcliente")
        tabelas_SELECT_inserirgroup(qqgroup, "defeito", "defeito.cod_statusanalise")
        tabelas_SELECT_inserirgroup(qqgroup, "defeito", "defeito.cod_statuspagamento")
        tabelas_SELECT_inserirgroup(qqgroup, "defeito", "defeito.cod_statuscontato")
        tabelas_SELECT_inserirgroup(qqgroup, "defeito", "defeito.motivo")
        tabelas_SELECT_inserirgroup(qqgroup, "defeito", "defeito.valorcredito")
        tabelas_SELECT_inserirgroup(qqgroup, "defeito", "defeito.cod_lojauso")
        tabelas_SELECT_inserirgroup(qqgroup, "defeito", "clientes.nome")
        tbDefeito.Rows.Clear()

        Try
            If wc_tipoacesso = "D" Then
                tbDefeito = select_tabelas_padrao_unica(wn_wregcliente, qqtabelas, qqcampos, qqwhere, qqjoin, qqorder, qqgroup)

            Else
                Dim WSP As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WSP = criar_obj_web(0)
                tbDefeito = WSP.select_tabelas_padrao_unica(wn_wregcliente, qqtabelas, qqcampos, qqwhere, qqjoin, qqorder, qqgroup)
            End If
            fechar_aguardando()

            ' No matching defects is reported with the same server-load error, and the grid is
            ' left cleared.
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

End Class
