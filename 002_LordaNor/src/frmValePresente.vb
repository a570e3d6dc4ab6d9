' Lists gift-voucher records ("valepresente") and launches the dialogs that act on them. On load
' the form fetches the lookup tables and the voucher table, either through WebServiceLocal or
' through a SOAP client, depending on wc_tipoacesso. If any lookup table comes back empty, the
' form disposes itself. After that, the user can search by voucher number or by an emission-date
' range, and each search result is bound to ValepresenteBindingSource. The ribbon buttons open the
' related dialogs, and most of them first require a valid row in GridView2.
Imports DevExpress.XtraGrid.Views

Public Class frmValePresente
    ''' <summary>
    ''' Voucher rows shown in the grid. Each load or search replaces this reference with a new
    ''' table, so the binding source has to be pointed at the new object after every query.
    ''' </summary>
    Public tbVale As New DataTable
    Public tbLoja As New DataTable
    Public tbUsuario As New DataTable
    Public tbOperacao As New DataTable
    Public tbParametros As New DataTable
    Dim tbSimNao As New DataTable

    ''' <summary>
    ''' When carregar_dataset fails, the form is disposed and the ribbon and date defaults are never
    ''' set.
    ''' </summary>
    Private Sub frmValePresente_Load(sender As Object, e As EventArgs) Handles Me.Load

        If carregar_dataset() = False Then

            Me.Dispose()

            Exit Sub

        End If


        '...............................................................variaveis
        Rotinas.liberar_bloquear_botoes_ribbon(RibbonControl1)

        ' The default date range is computed from Today by primeiro_dia and ultimo_dia, and
        ' SimpleButton1's search reads it back.
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)

        txtNumero.Text = ""

    End Sub

    ''' <summary>
    ''' Returns True only if all five lookup tables (loja, usuario, operacao, parametros,
    ''' status_geral) are non-empty. The voucher table is fetched with an empty filter value but
    ''' does not affect the result.
    ''' </summary>
    Public Function carregar_dataset() As Boolean

        tbVale.Rows.Clear()
        tbLoja.Rows.Clear()
        tbUsuario.Rows.Clear()
        tbOperacao.Rows.Clear()
        tbParametros.Rows.Clear()

        Try

            ' The wait indicator is closed on both the success path and the exception path, before
            ' any message is shown.
            Rotinas.exibir_aguardando()
            '..............................................................carrega loja

            If wc_tipoacesso = "D" Then

                tbLoja = WebServiceLocal.dsCadastros_loja_resumo_todas(wn_wregcliente)
                tbUsuario = WebServiceLocal.carrega_cadastro_padrao_2order(wn_wregcliente, "usuario", "codigo,descricao", "cod_loja", "descricao", "")
                tbOperacao = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "valepresenteoperacao", "codigo")
                tbParametros = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "valepresenteparametros", "codigo")
                tbSimNao = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "status_geral", "codigo")
                tbVale = WebServiceLocal.carrega_cadastro_padrao_string(wn_wregcliente, "valepresente", "codigo", "numero", "")

            Else

                ' The client actually used is the one returned by Rotinas.criar_obj_web(0).
                Dim ws As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = Rotinas.criar_obj_web(0)

                tbLoja = ws.dsCadastros_loja_resumo_todas(wn_wregcliente)
                tbUsuario = ws.carrega_cadastro_padrao_2order(wn_wregcliente, "usuario", "codigo,descricao", "cod_loja", "descricao", "")
                tbOperacao = ws.carrega_cadastro_padrao(wn_wregcliente, "valepresenteoperacao", "codigo")
                tbParametros = ws.carrega_cadastro_padrao(wn_wregcliente, "valepresenteparametros", "codigo")
                tbSimNao = ws.carrega_cadastro_padrao(wn_wregcliente, "status_geral", "codigo")
                tbVale = ws.carrega_cadastro_padrao_string(wn_wregcliente, "valepresente", "codigo", "numero", "")

            End If

            Rotinas.fechar_aguardando()

            ' Or, unlike OrElse, evaluates every check. If any single table is empty, the method
            ' reports an error and returns False.
            If Rotinas.tb_Vazia(tbLoja) = True Or Rotinas.tb_Vazia(tbUsuario) = True Or Rotinas.tb_Vazia(tbOperacao) = True Or Rotinas.tb_Vazia(tbParametros) = True Or Rotinas.tb_Vazia(tbSimNao) = True Then

                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False

            End If


            ' The combo/lookup bindings are set only after every table has been validated.
            LojaBindingSource.DataSource = tbLoja
            StatusgeralBindingSource.DataSource = tbSimNao

            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Searches by the typed number. The trimmed text is passed as the last argument of
    ''' carrega_cadastro_padrao_string, in place of the empty string used at load.
    ''' </summary>
    Private Sub cmdNumero_Click(sender As Object, e As EventArgs) Handles cmdNumero.Click

        txtNumero.Text = Trim(txtNumero.Text)

        If txtNumero.Text = "" Then
            Rotinas.mensagem("Atenção!", "Informe o número do vale presente.")
            Exit Sub
        End If


        Dim txtVale As String = txtNumero.Text

        ' Clearing the old table empties the grid right away. If the query then fails or returns
        ' nothing, the grid stays bound to that cleared table and shows no rows.
        tbVale.Rows.Clear()

        Try

            Rotinas.exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbVale = WebServiceLocal.carrega_cadastro_padrao_string(wn_wregcliente, "valepresente", "codigo", "numero", txtVale)
            Else
                Dim ws As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = Rotinas.criar_obj_web(0)

                tbVale = ws.carrega_cadastro_padrao_string(wn_wregcliente, "valepresente", "codigo", "numero", txtVale)

            End If

            Rotinas.fechar_aguardando()

            ' An empty result is reported with the same server-error message used when loading
            ' fails.
            If Rotinas.tb_Vazia(tbVale) = True Then

                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub

            End If

            ValepresenteBindingSource.DataSource = tbVale

        Catch ex As Exception

            Rotinas.fechar_aguardando()

            Rotinas.erro_comum(ex.Message)

        End Try


    End Sub

    ''' <summary>
    ''' Builds a query description from six tables and runs it through select_tabelas_padrao_unica.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        Dim dataInicio As DateTime = dtInicio.DateTime
        Dim dataFinal As DateTime = dtFinal.DateTime


        Dim tbraiz As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")
        Dim tbjoin As New DataTable("join")
        Dim tbwhere As New DataTable("where")
        Dim tborderby As New DataTable("order")
        Dim tbgroupby As New DataTable("group")

        ' Called before the insert helpers below, which fill the same six tables.
        tabelas_SELECT_criar(tbraiz, tbcampos, tbjoin, tbwhere, tborderby, tbgroupby)

        tabelas_SELECT_inserirtabela(tbraiz, "valepresente", "valepresente", 0)

        tabelas_SELECT_inserircampos(tbcampos, "valepresente", "*")

        ' The two conditions on dtemissao use >= and <=, so both ends of the range are inclusive.
        ' With the defaults, that covers the whole current month.
        tabelas_SELECT_inserirwhere(tbwhere, "valepresente", "dtemissao", "Date", 0, dataInicio, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(tbwhere, "valepresente", "dtemissao", "Date", 0, dataFinal, "", 0, False, "<=")

        ' Results are sorted by numero.
        tabelas_SELECT_inserirorder(tborderby, "valepresente", "numero")

        tbVale.Rows.Clear()

        Try

            Rotinas.exibir_aguardando()

            If wc_tipoacesso = "D" Then
                ' Note the argument order: tbwhere comes before tbjoin here, unlike the order in
                ' which the tables were created.
                tbVale = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbraiz, tbcampos, tbwhere, tbjoin, tborderby, tbgroupby)
            Else
                Dim ws As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = Rotinas.criar_obj_web(0)

                tbVale = ws.select_tabelas_padrao_unica(wn_wregcliente, tbraiz, tbcampos, tbwhere, tbjoin, tborderby, tbgroupby)

            End If

            Rotinas.fechar_aguardando()

            If Rotinas.tb_Vazia(tbVale) = True Then

                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub

            End If

            ValepresenteBindingSource.DataSource = tbVale

        Catch ex As Exception

            Rotinas.fechar_aguardando()

            Rotinas.erro_comum(ex.Message)

        End Try


    End Sub

    ''' <summary>
    ''' Registering a voucher does not depend on a grid selection.
    ''' </summary>
    Private Sub cmdCadastrar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdCadastrar.ItemClick
        frmValePresenteCadastrar.ShowDialog()
    End Sub
    Private Sub cmdLancamento_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdLancamento.ItemClick
        ' linha_valida(GridView2) must pass before any dialog that works on a voucher opens.
        ' Lancamento, Reimpressao, Validade and HistoricoCancela all use this check.
        If linha_valida(GridView2) = False Then
            Exit Sub
        End If
        frmValePresenteLancamento.ShowDialog()
    End Sub

    Private Sub cmdConfigurar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdConfigurar.ItemClick
        ' Configuring validity opens without checking for a selected row.
        frmValePresenteValidade.ShowDialog()
    End Sub

    Private Sub cmdReimpressao_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdReimpressao.ItemClick
        If linha_valida(GridView2) = False Then
            Exit Sub
        End If
        frmValePresenteReimpressao.ShowDialog()
    End Sub

    Private Sub cmdValidade_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdValidade.ItemClick
        If linha_valida(GridView2) = False Then
            Exit Sub
        End If
        frmValePresenteAlterarValidade.ShowDialog()
    End Sub

    Private Sub cmdHistoricoCancela_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdHistoricoCancela.ItemClick
        If linha_valida(GridView2) = False Then
            Exit Sub
        End If
        frmValePresenteHistorico.ShowDialog()
    End Sub

    Private Sub cmdImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimir.ItemClick
        ' Prints the current contents of GridControl2 using the view's layout, under the title
        ' "Relação de Vale Presente".
        ImpressaoDev.botao_imprimir(GridControl2, GridView2, "Relação de Vale Presente", True)
    End Sub


    Private Sub cmdSair1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        ' Disposing the form closes it, the same way the load path does when carregar_dataset
        ' fails.
        Me.Dispose()

    End Sub
End Class
