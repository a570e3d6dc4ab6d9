' Lists received NF-e XML records from the repository, filters them by status and period, by
' invoice number or by access key, and starts status changes and reconciliation for the selected
' grid row. On load, filtrar_basicas fetches the status, store, supplier and parameter tables
' first; the form disposes itself if any of these is empty, if the call fails, or if the receiving
' mode is not "C", and only then runs the first repository query. Every query is built as a set of
' DataTables (tables, fields, joins, where, order, group). It is sent to WebServiceLocal when
' wc_tipoacesso is "D" and to the SOAP client from criar_obj_web(0) otherwise. The store and
' supplier tables loaded at start are later matched by CNPJ against the selected invoice, and
' values pass to the child dialogs through the shared stRepositorioXML and stPegaData structures.
Imports System.Text.RegularExpressions
Imports DevExpress.XtraPrinting.Caching
Imports DevExpress.Utils.StoredObjectPath
Imports DevExpress.XtraEditors.TextEdit
Imports Newtonsoft.Json
Imports DevExpress.Data.Async.Helpers
Imports DevExpress.XtraEditors
Imports System.Web.UI

Partial Public Class frmCompraXML
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Sets the default filter state before any query runs: status option 1 with the combo enabled,
    ''' period type 1 (inclusion date), and a range from primeiro_dia(Today) to ultimo_dia(Today).
    ''' Each failure exit disposes the form rather than leaving it open.
    ''' </summary>
    Private Sub frmCompraXML_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        carregar_layout_grid(GridView1, Me.Name)

        spNota.Value = 0
        optStatus.EditValue = 1
        cmbStatus.Enabled = True
        optTipoPeriodo.EditValue = 1
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)
        dtInicio.Enabled = True
        dtFinal.Enabled = True

        tbRepositorio.Rows.Clear()

        DsNFEConsultas.repositorio_nfe.Rows.Clear()

        ' filtrar_basicas must run before the parameter check because it fills tbParametros, and
        ' it returns False when that table is empty, so reaching the next check means Rows(0)
        ' exists.
        If filtrar_basicas() = False Then
            Me.Dispose()
            Exit Sub
        End If

        'verifica se esta aberta para fazer com XML
        If tbParametros.Rows(0).Item("recebimentocompleto") <> "C" Then
            mensagem("Atenção!", "Tipo de recebimento em loja não está configurado para Conciliação com XML.")
            Me.Dispose()
            Exit Sub
        End If

        ' The first query uses wn_tipo 2 with a nonzero status code, which fixes the status filter
        ' at 1 and bounds it by the default period on inclusion date.
        If filtrar_repositorio(2, 1, "", 0) = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' This is set after the first query, which did not read the combo because it passed a
        ' nonzero status code; later refreshes through SimpleButton5 do read it.
        cmbStatus.EditValue = 1

    End Sub

    ''' <summary>
    ''' Searches by invoice number alone: wn_tipo 3 adds only the numeronf condition, so the status
    ''' option and the date range are ignored.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        If spNota.Value = 0 Then
            mensagem("Atenção!", "Informe o Número da Nota.")
            Exit Sub
        End If

        filtrar_repositorio(3, 1, "", spNota.Value)

        ' filtrar_repositorio clears tbRepositorio's rows before querying, so after an exception
        ' this count is 0 and the not-found message follows the error message.
        If tbRepositorio.Rows.Count = 0 Then
            mensagem("Atenção!", "Número de Nota não encontrado.")
        End If

    End Sub

    Private Sub spNota_KeyPress(sender As Object, e As KeyPressEventArgs) Handles spNota.KeyPress

        ' The Enter key (character 13) runs the same number search as SimpleButton2, but a zero
        ' number is ignored silently instead of prompting.
        If e.KeyChar() = Convert.ToChar(13) Then

            If spNota.Value = 0 Then
                Exit Sub
            End If

            filtrar_repositorio(3, 1, "", spNota.Value)

            If tbRepositorio.Rows.Count = 0 Then
                mensagem("Atenção!", "Número de Nota não encontrado.")
            End If

        End If

    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        ' With wn_codstatus 0, the status filter follows the form: it uses the cmbStatus value
        ' when optStatus is 1 and adds no status condition otherwise, and the period filter always
        ' applies.
        filtrar_repositorio(2, 0, "", 0)

    End Sub

    ''' <summary>
    ''' Returns True only when all four lookup tables come back non-empty. On False or an exception,
    ''' Load disposes the form. tbParametros is not bound to any control and is read directly by
    ''' Load.
    ''' </summary>
    Public Function filtrar_basicas() As Boolean

        Dim tbTabelas As DataTable = New DataTable("tabelas")
        Dim tbCampos As DataTable = New DataTable("campos")
        Dim tbJoin As DataTable = New DataTable("join")
        Dim tbWhere As DataTable = New DataTable("where")
        Dim tbOrder As DataTable = New DataTable("order")
        Dim tbGroup As DataTable = New DataTable("group")

        tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoin, tbWhere, tbOrder, tbGroup)

        ' The supplier list is built per address row: each fornecedor_endereco is joined to its
        ' fornecedor, so a supplier with several addresses appears once per address, with
        ' codigopai as the supplier code and codigofilho as the address key.
        tabelas_SELECT_inserirtabela(tbTabelas, "fornecedor_endereco", "fornecedor_endereco", 0)

        tabelas_SELECT_inserircampos(tbCampos, "fornecedor_endereco", "isnull(fornecedor_endereco.cnpj,'') as cnpjfornecedor")
        tabelas_SELECT_inserircampos(tbCampos, "fornecedor_endereco", "fornecedor.fantasia")
        tabelas_SELECT_inserircampos(tbCampos, "fornecedor_endereco", "fornecedor.codigo as codigopai")
        tabelas_SELECT_inserircampos(tbCampos, "fornecedor_endereco", "fornecedor_endereco.chave as codigofilho")

        tabelas_SELECT_inserirjoin(tbJoin, "fornecedor_endereco", "inner join fornecedor on fornecedor_endereco.cod_fornecedor=fornecedor.codigo")

        ' Only addresses whose CNPJ differs from the literal '' are listed; the store query below
        ' applies the same cnpj<>'' condition.
        tabelas_SELECT_inserirwhere(tbWhere, "fornecedor_endereco", "fornecedor_endereco.cnpj", "String", 0, Date.Today, "''", 0, False, "<>")

        tbStatus.Rows.Clear()
        tbLojas.Rows.Clear()
        tbFornecedores.Rows.Clear()
        tbParametros.Rows.Clear()

        Try

            exibir_aguardando()

            ' Both branches make the same four calls with identical arguments; only the transport
            ' differs.
            If wc_tipoacesso = "D" Then

                tbStatus = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "repositorio_nfe_status", "codigo")
                tbLojas = WebServiceLocal.carrega_cadastro_padrao_2order(wn_wregcliente, "loja", "isnull(cnpj,'') as cnpjloja,codigo,fantasia", "fantasia", "", "cnpj<>''")
                tbFornecedores = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
                tbParametros = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "recebimentocompleto,LancaPagarConciliacao", "codigo", "")

            Else

                Dim wcws = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wcws = criar_obj_web(0)

                tbStatus = wcws.carrega_cadastro_padrao(wn_wregcliente, "repositorio_nfe_status", "codigo")
                tbLojas = wcws.carrega_cadastro_padrao_2order(wn_wregcliente, "loja", "isnull(cnpj,'') as cnpjloja,codigo,fantasia", "fantasia", "", "cnpj<>''")
                tbFornecedores = wcws.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
                tbParametros = wcws.carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "recebimentocompleto,LancaPagarConciliacao", "codigo", "")

            End If

            fechar_aguardando()

            ' Or evaluates all four tb_Vazia calls, and any empty table aborts before binding, so
            ' no binding source is assigned unless all four tables loaded.
            If tb_Vazia(tbStatus) Or tb_Vazia(tbLojas) Or tb_Vazia(tbFornecedores) Or tb_Vazia(tbParametros) Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If

            RepositorionfestatusBindingSource.DataSource = tbStatus
            CnpjlojaBindingSource.DataSource = tbLojas
            CnpjfornecedorBindingSource.DataSource = tbFornecedores
            Return True

        Catch ex As Exception

            ' The wait indicator opened before the calls is closed on this path too, before the
            ' error is shown.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False

        End Try

    End Function

    ''' <summary>
    ''' wn_tipo selects the filter: 1 matches wc_chaveacesso exactly, 2 filters by status and
    ''' period, and 3 matches wn_numeronf. Any other value adds no condition and returns every
    ''' repository row. The result replaces tbRepositorio and, when non-empty, the grid's data
    ''' source.
    ''' </summary>
    Public Function filtrar_repositorio(ByVal wn_tipo As Integer, ByVal wn_codstatus As Integer, ByVal wc_chaveacesso As String, ByVal wn_numeronf As Integer) As Boolean

        Dim wn_TipoPeriodo As Integer = optTipoPeriodo.EditValue
        Dim wd_datainicio, wd_datafinal As Date

        wd_datainicio = dtInicio.DateTime
        wd_datafinal = dtFinal.DateTime
        ' Both bounds pass through data_sem_hora and are then used in inclusive >= and <=
        ' conditions on the same date column.
        wd_datainicio = data_sem_hora(wd_datainicio)
        wd_datafinal = data_sem_hora(wd_datafinal)

        'aqui monta select
        Dim tbTabelas As DataTable = New DataTable("tabelas")
        Dim tbCampos As DataTable = New DataTable("campos")
        Dim tbJoin As DataTable = New DataTable("join")
        Dim tbWhere As DataTable = New DataTable("where")
        Dim tbOrder As DataTable = New DataTable("order")
        Dim tbGroup As DataTable = New DataTable("group")

        tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoin, tbWhere, tbOrder, tbGroup)

        tabelas_SELECT_inserirtabela(tbTabelas, "repositorio_nfe", "repositorio_nfe", 0)

        ' marcar is a constant false bit column added to every row. cnpjfornecedor and cnpjloja
        ' alias cnpj and cnpjdestino to the same column names used in tbFornecedores and tbLojas.
        tabelas_SELECT_inserircampos(tbCampos, "repositorio_nfe", "cast(0 as bit) as marcar")
        tabelas_SELECT_inserircampos(tbCampos, "repositorio_nfe", "cnpj as cnpjfornecedor")
        tabelas_SELECT_inserircampos(tbCampos, "repositorio_nfe", "cnpjdestino as cnpjloja")
        tabelas_SELECT_inserircampos(tbCampos, "repositorio_nfe", "repositorio_nfe.*")

        Select Case wn_tipo

            Case 1
                tabelas_SELECT_inserirwhere(tbWhere, "repositorio_nfe", "repositorio_nfe.chaveacessonfe", "String", 1, Date.Today, wc_chaveacesso, 0, False, "=")

            Case 2

                If wn_codstatus = 0 Then

                    ' When wn_codstatus is 0 and optStatus is not 1, no status condition is added,
                    ' so rows of every status in the period are returned.
                    If optStatus.EditValue = 1 Then
                        tabelas_SELECT_inserirwhere(tbWhere, "repositorio_nfe", "repositorio_nfe.cod_status", "Int", cmbStatus.EditValue, Date.Today, "", 0, False, "=")
                    End If

                Else
                    ' Here a nonzero wn_codstatus only acts as a flag: the condition is fixed at
                    ' cod_status 1, whatever value was passed.
                    tabelas_SELECT_inserirwhere(tbWhere, "repositorio_nfe", "repositorio_nfe.cod_status", "Int", 1, Date.Today, "", 0, False, "=")
                End If

                ' Period type 1 filters and orders by inclusion date; any other value uses the
                ' invoice emission date instead.
                If wn_TipoPeriodo = 1 Then

                    tabelas_SELECT_inserirwhere(tbWhere, "repositorio_nfe", "repositorio_nfe.datainclusao", "Date", 0, wd_datainicio, "", 0, False, ">=")
                    tabelas_SELECT_inserirwhere(tbWhere, "repositorio_nfe", "repositorio_nfe.datainclusao", "Date", 0, wd_datafinal, "", 0, False, "<=")

                    tabelas_SELECT_inserirorder(tbOrder, "repositorio_nfe", "repositorio_nfe.datainclusao")

                Else

                    tabelas_SELECT_inserirwhere(tbWhere, "repositorio_nfe", "repositorio_nfe.emissaonf", "Date", 0, wd_datainicio, "", 0, False, ">=")
                    tabelas_SELECT_inserirwhere(tbWhere, "repositorio_nfe", "repositorio_nfe.emissaonf", "Date", 0, wd_datafinal, "", 0, False, "<=")

                    tabelas_SELECT_inserirorder(tbOrder, "repositorio_nfe", "repositorio_nfe.emissaonf")

                End If

            Case 3

                tabelas_SELECT_inserirwhere(tbWhere, "repositorio_nfe", "repositorio_nfe.numeronf", "Int", wn_numeronf, Date.Today, "", 0, False, "=")

        End Select

        ' Clears the current table's rows before the call, so an exception leaves tbRepositorio
        ' with no rows for callers to inspect.
        tbRepositorio.Rows.Clear()

        Try

            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbRepositorio = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            Else

                Dim wcws = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wcws = criar_obj_web(0)
                tbRepositorio = wcws.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)

            End If

            fechar_aguardando()

            ' Only a non-empty result is bound; otherwise the grid keeps its previous data source.
            If tb_Vazia(tbRepositorio) Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If

            RepositorionfeBindingSource.DataSource = tbRepositorio
            Return True

        Catch ex As Exception

            fechar_aguardando()
            erro_comum(ex.Message)
            Return False

        End Try

    End Function


    ''' <summary>
    ''' Loads the issuer rows for one repository header (cod_cabec = wn_codigo), together with
    ''' razao, cnpj and cpf from the joined header, into tbRepositorioEmitente. No control is bound
    ''' to the result here.
    ''' </summary>
    Public Function filtrar_repositorio_emitente(ByVal wn_codigo As Integer) As Boolean

        'aqui monta select
        Dim tbTabelas As DataTable = New DataTable("tabelas")
        Dim tbCampos As DataTable = New DataTable("campos")
        Dim tbJoin As DataTable = New DataTable("join")
        Dim tbWhere As DataTable = New DataTable("where")
        Dim tbOrder As DataTable = New DataTable("order")
        Dim tbGroup As DataTable = New DataTable("group")

        tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoin, tbWhere, tbOrder, tbGroup)

        tabelas_SELECT_inserirtabela(tbTabelas, "repositorio_nfe_emitente", "repositorio_nfe_emitente", 0)

        tabelas_SELECT_inserircampos(tbCampos, "repositorio_nfe_emitente", "repositorio_nfe_emitente.*")
        tabelas_SELECT_inserircampos(tbCampos, "repositorio_nfe_emitente", "repositorio_nfe.razao")
        tabelas_SELECT_inserircampos(tbCampos, "repositorio_nfe_emitente", "repositorio_nfe.cnpj")
        tabelas_SELECT_inserircampos(tbCampos, "repositorio_nfe_emitente", "repositorio_nfe.cpf")

        tabelas_SELECT_inserirjoin(tbJoin, "repositorio_nfe_emitente", "inner join repositorio_nfe on repositorio_nfe_emitente.cod_cabec=repositorio_nfe.codigo")

        ' The where condition uses the unqualified column name cod_cabec.
        tabelas_SELECT_inserirwhere(tbWhere, "repositorio_nfe_emitente", "cod_cabec", "Int", wn_codigo, Date.Today, "", 0, False, "=")

        tbRepositorioEmitente.Rows.Clear()

        Try

            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbRepositorioEmitente = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            Else

                Dim wcws = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wcws = criar_obj_web(0)
                tbRepositorioEmitente = wcws.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)

            End If

            fechar_aguardando()

            ' An empty result shows the generic error and returns False; the caller decides what
            ' happens next.
            If tb_Vazia(tbRepositorioEmitente) Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If

            Return True

        Catch ex As Exception

            fechar_aguardando()
            erro_comum(ex.Message)
            Return False

        End Try

    End Function

    ''' <summary>
    ''' Opens the period dialog through the shared stPegaData: the current range is passed in and
    ''' confirma is reset. The dates are copied back only when confirma comes back True, so
    ''' cancelling leaves the range unchanged.
    ''' </summary>
    Private Sub GroupControl4_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl4.CustomButtonClick

        stPegaData.inicio = dtInicio.DateTime
        stPegaData.final = dtFinal.DateTime
        stPegaData.confirma = False

        ' Disposing the default form instance first makes ShowDialog open a newly created instance
        ' instead of one used before.
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()

        If stPegaData.confirma = True Then
            dtInicio.DateTime = stPegaData.inicio
            dtFinal.DateTime = stPegaData.final
        End If

    End Sub

    ''' <summary>
    ''' The status combo is editable only when option 1 is chosen; with any other option, the
    ''' SimpleButton5 refresh adds no status condition.
    ''' </summary>
    Private Sub optStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optStatus.SelectedIndexChanged

        If optStatus.EditValue = 1 Then
            cmbStatus.Enabled = True
        Else
            cmbStatus.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Rows with status 2 or 5 are locked. For other rows, pending grid edits are committed and the
    ''' status dialog is shown; a nonzero opcoesstatus left in stRepositorioXML is then passed to
    ''' alterar_status.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick

        If linha_valida(GridView1) = False Then Exit Sub

        With tbRepositorio.Rows(wn_linhadev(GridView1))

            If .Item("cod_status") = 2 Or .Item("cod_status") = 5 Then
                mensagem("Atenção!", "Aleração de Status não permitida para esse XML.")
                Exit Sub
            End If

        End With

        ' Commits any pending cell edit, such as the marcar check box, to the bound data before
        ' the dialog and the status change run.
        RepositorionfeBindingSource.EndEdit()
        GridView1.PostEditor()

        ' Reset to 0 so that a dialog closed without a choice reads as cancelled at the check
        ' below.
        stRepositorioXML.opcoesstatus = 0

        frmCompraXML_StatusEscolher.ShowDialog()

        If stRepositorioXML.opcoesstatus = 0 Then Exit Sub

        alterar_status(stRepositorioXML.opcoesstatus, False)

    End Sub

    ''' <summary>
    ''' Reconciliation requires a pending row (status 1) whose cnpj matches a supplier address and
    ''' whose cnpjdestino matches a store, both from the tables loaded by filtrar_basicas.
    ''' </summary>
    Private Sub cmdConciliar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdConciliar.ItemClick

        If linha_valida(GridView1) = False Then Exit Sub

        If tbRepositorio.Rows(wn_linhadev(GridView1)).Item("cod_status") <> 1 Then
            mensagem("Atenção!", "Apenas XML com status PENDENTE pode ser conciliado.")
            Exit Sub
        End If

        Dim wc_raizcnpj As String = ""
        Dim wn_codcadastro As Integer
        Dim fl_achoo As Boolean = False

        ' A null cnpj leaves the string empty, which skips the search and fails the supplier
        ' check.
        If IsDBNull(tbRepositorio.Rows(wn_linhadev(GridView1)).Item("cnpj")) = False Then
            wc_raizcnpj = tbRepositorio.Rows(wn_linhadev(GridView1)).Item("cnpj")
        End If

        If wc_raizcnpj <> "" Then

            'checa se achou o fornecedor
            For wn_codcadastro = 0 To tbFornecedores.Rows.Count - 1

                With tbFornecedores.Rows(wn_codcadastro)

                    ' Equality is on the whole stored string, so the CNPJ text must match exactly;
                    ' the loop keeps scanning after a match.
                    If .Item("cnpjfornecedor") = wc_raizcnpj Then
                        fl_achoo = True
                    End If

                End With

            Next

        End If

        'verifica se achou fornecedor
        If fl_achoo = False Then
            mensagem("Atenção!", "Corrigir o Fornecedor antes de fazer a conciliação do XML.")
            Exit Sub
        End If

        'agora checa se achou loja pela raiz quando occorer
        wc_raizcnpj = ""
        ' The same variables are reused for the store check, so both are reset before tbLojas is
        ' searched.
        fl_achoo = False

        If IsDBNull(tbRepositorio.Rows(wn_linhadev(GridView1)).Item("cnpjdestino")) = False Then
            wc_raizcnpj = tbRepositorio.Rows(wn_linhadev(GridView1)).Item("cnpjdestino")
        End If

        If wc_raizcnpj <> "" Then

            'checa se achou a loja
            For wn_codcadastro = 0 To tbLojas.Rows.Count - 1

                With tbLojas.Rows(wn_codcadastro)

                    If .Item("cnpjloja") = wc_raizcnpj Then
                        fl_achoo = True
                    End If

                End With

            Next

        End If

        'verifica se achou loja
        If fl_achoo = False Then
            mensagem("Atenção!", "Destinatário da Nota não encontrado. XML não pode ser conciliado.")
            Exit Sub
        End If

        ' Fills the shared stRepositorioXML with header data and with the codes found by CNPJ in
        ' tbLojas and tbFornecedores. The checks above ensure that both lookups have a matching
        ' row.
        With tbRepositorio.Rows(wn_linhadev(GridView1))
            stRepositorioXML.codigo = .Item("codigo")
            stRepositorioXML.emissao = .Item("emissaonf")
            stRepositorioXML.codigolojadestino = find_dataset_string_int(tbLojas, "cnpjloja", "codigo", .Item("cnpjdestino"))
            stRepositorioXML.fantasialojadestino = find_dataset_string_string(tbLojas, "cnpjloja", "fantasia", .Item("cnpjdestino"))
            stRepositorioXML.codigofornecedor = find_dataset_string_int(tbFornecedores, "cnpjfornecedor", "codigopai", .Item("cnpj"))
            ' This lookup uses the invoice CNPJ, so the address whose CNPJ matches the invoice is
            ' taken.
            stRepositorioXML.codigofornecedorendereco = find_dataset_string_int(tbFornecedores, "cnpjfornecedor", "codigofilho", .Item("cnpj"))
            stRepositorioXML.fantasiafornecedor = find_dataset_string_string(tbFornecedores, "cnpjfornecedor", "fantasia", .Item("cnpj"))
            stRepositorioXML.cnpjfornecedor = .Item("cnpj")
            stRepositorioXML.numeronf = .Item("numeronf")
            stRepositorioXML.chaveacesso = .Item("chaveacessonfe")
        End With

        ' Opens the reconciliation dialog modally; the grid is not re-queried here after it
        ' closes.
        frmCompraXML_Conciliar.ShowDialog()

    End Sub

End Class
