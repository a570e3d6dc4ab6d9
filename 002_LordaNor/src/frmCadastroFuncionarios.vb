''' <summary>
''' Lists employees in a grid and opens their related screens. On load, carrega_dataset fetches the
''' lookup tables and an unfiltered employee list, either from WebServiceLocal or from a SOAP
''' client, depending on wc_tipoacesso. filtrar_funcionarios then fetches the list again using the
''' status, store and name filters. Each row action reads the selected row's codigo (and sometimes
''' nome) from tbFuncionarios into the shared stFuncionario, then opens a dialog. So tbFuncionarios
''' must be the table the grid is showing, or a row index will point at the wrong employee.
''' </summary>
Public Class frmCadastroFuncionarios
    Public dsTabelas As New DataSet, tbFuncionarios As New DataTable
    Private Sub frmCadastroFuncionarios_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The saved grid layout is keyed by the form name, the same key that cmdSalvaLayout1 and
        ' cmdExcluiLayout2 use.
        carregar_layout_grid(GridView1, Me.Name)

        ' If loading fails, the form is disposed before any control defaults are set.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' A radio value of 1 means the filter is active. Status filtering starts on and store
        ' filtering starts off, which matches LookUpEdit2 being disabled.
        radioStatus.EditValue = 1
        radioLoja.EditValue = 2
        LookUpEdit2.Enabled = False
        txtNome.Text = ""

        GridView1.CollapseAllGroups()
        GridView1.RefreshEditor(True)
    End Sub
    Public Function carrega_dataset() As Boolean
        ' Each inserir_pedido_select call adds one table to the request, named as in its first
        ' argument. The binding and Rows(0) code below looks tables up by these names.
        Dim wc_selects As New dsApoio.TabelasSelectDataTable
        'Populando tabelas envolvidas
        inserir_pedido_select(wc_selects, "loja", "loja", "codigo,fantasia,razaonfe,cnpj,cep,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado", "", 0, "", 0, "fantasia", "", "")
        inserir_pedido_select(wc_selects, "func_funcao", "func_funcao", "*", "", 0, "", 0, "descricao", "", "")
        inserir_pedido_select(wc_selects, "func_horario", "func_horario", "*", "", 0, "", 0, "descricao", "", "")
        inserir_pedido_select(wc_selects, "func_tipo", "func_tipo", "*", "", 0, "", 0, "descricao", "", "")
        inserir_pedido_select(wc_selects, "func_status", "func_status", "*", "", 0, "", 0, "descricao", "", "")
        inserir_pedido_select(wc_selects, "a_sexo", "a_sexo", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(wc_selects, "a_ecivil", "a_ecivil", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(wc_selects, "func_escolaridade", "func_escolaridade", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(wc_selects, "digital_parametros", "digital_parametros", "*", "", 0, "", 0, "codigo", "", "")

        ' Clearing here means a failed reload leaves no stale lookup tables or employee rows
        ' behind.
        dsTabelas.Tables.Clear()
        tbFuncionarios.Rows.Clear()

        Try
            exibir_aguardando()
            ' Mode "D" calls WebServiceLocal directly. Any other value goes through the SOAP
            ' client.
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.carrega_lista_tabelas(wn_wregcliente, wc_selects)
                ' Status 0, store 0 and an empty name are the same values filtrar_funcionarios
                ' sends when no filter is active and no name is typed.
                tbFuncionarios = WebServiceLocal.frmFuncLista(wn_wregcliente, 0, 0, "")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' Only the client returned by criar_obj_web(0) is used for the calls.
                ws = criar_obj_web(0)
                dsTabelas = ws.carrega_lista_tabelas(wn_wregcliente, wc_selects)
                tbFuncionarios = ws.frmFuncLista(wn_wregcliente, 0, 0, "")

            End If
            fechar_aguardando()

            ' An empty DataSet counts as a server failure, so the caller disposes the form.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            LojaBindingSource.DataSource = dsTabelas.Tables("loja")
            FuncstatusBindingSource.DataSource = dsTabelas.Tables("func_status")
            FuncfuncaoBindingSource.DataSource = dsTabelas.Tables("func_funcao")
            FunchorarioBindingSource.DataSource = dsTabelas.Tables("func_horario")
            FunctipoBindingSource.DataSource = dsTabelas.Tables("func_tipo")

            ' Each Rows(0) read assumes its table has at least one row. An empty table throws
            ' here, is caught below, and makes the function return False.
            LookUpEdit1.EditValue = dsTabelas.Tables("func_status").Rows(0)("codigo")
            LookUpEdit2.EditValue = dsTabelas.Tables("loja").Rows(0)("codigo")
            ' Both digital settings are copied into stDigital. cmdFoto and cmdDigital, however,
            ' re-read them from dsTabelas.
            stDigital.arquivosonline = dsTabelas.Tables("digital_parametros").Rows(0)("flagfuncionarios")
            stDigital.pasta_google = dsTabelas.Tables("digital_parametros").Rows(0)("pastafuncionarios")
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub radioStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioStatus.SelectedIndexChanged
        ' The status lookup is editable only while its radio option is 1, so filtrar_funcionarios
        ' never reads a value the user could not change.
        LookUpEdit1.Enabled = IIf(radioStatus.EditValue = 1, True, False)
    End Sub

    Private Sub radioLoja_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioLoja.SelectedIndexChanged
        LookUpEdit2.Enabled = IIf(radioLoja.EditValue = 1, True, False)
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        filtrar_funcionarios()
    End Sub

    Private Sub txtNome_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNome.KeyPress
        ' Only Enter with a non-blank name starts a search. The search button (SimpleButton5) runs
        ' it even when the name is empty.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            txtNome.Text = Trim(txtNome.Text)
            If txtNome.Text <> "" Then
                filtrar_funcionarios()
            End If
        End If
    End Sub
    Public Function filtrar_funcionarios() As Boolean
        ' This clears the table currently bound to the grid, so the grid empties before the new
        ' request.
        tbFuncionarios.Rows.Clear()

        Dim wn_status As Integer = 0, wn_loja As Integer = 0
        ' An unselected filter is sent as 0. For example, with status active and lookup value 3,
        ' and store inactive, the call sends status 3 and store 0.
        If radioStatus.EditValue = 1 Then wn_status = LookUpEdit1.EditValue
        If radioLoja.EditValue = 1 Then wn_loja = LookUpEdit2.EditValue

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbFuncionarios = WebServiceLocal.frmFuncLista(wn_wregcliente, wn_status, wn_loja, txtNome.Text)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbFuncionarios = ws.frmFuncLista(wn_wregcliente, wn_status, wn_loja, txtNome.Text)

            End If
            fechar_aguardando()

            ' An empty result is reported as an error and returns False before rebinding, so the
            ' grid keeps showing the cleared table.
            If tb_Vazia(tbFuncionarios) Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If
            ' Rebinding is needed because tbFuncionarios now refers to the table just returned,
            ' not the one bound before.
            FunccadastroBindingSource.DataSource = tbFuncionarios
            GridView1.CollapseAllGroups()
            GridView1.RefreshEditor(True)
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

        Return True

    End Function

    Private Sub cmdIncluir_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdIncluir.ItemClick
        ' Code 0 with operation "I" prepares the employee form for a new record. verbotoes True is
        ' also set, as for editing.
        stFuncionario.codigo = 0
        stFuncionario.verbotoes = True
        stFuncionario.operacao = "I"
        frmFichaFuncionario.ShowDialog()
    End Sub

    Private Sub cmdAlterar_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAlterar.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub

        ' The row index from wn_linhadev is applied to tbFuncionarios, not to the grid view.
        Dim rows As DataRow = tbFuncionarios.Rows(wn_linhadev(GridView1))
        stFuncionario.codigo = rows("codigo")
        ' Only codigo is needed, so the row reference is dropped right after.
        rows = Nothing

        stFuncionario.verbotoes = True
        stFuncionario.operacao = "A"
        frmFichaFuncionario.ShowDialog()
    End Sub
    Private Sub cmdVerFicha_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdVerFicha.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub

        Dim rows As DataRow = tbFuncionarios.Rows(wn_linhadev(GridView1))
        stFuncionario.codigo = rows("codigo")
        rows = Nothing

        ' This matches cmdAlterar, with operation "A", except verbotoes is False.
        stFuncionario.verbotoes = False
        stFuncionario.operacao = "A"
        frmFichaFuncionario.ShowDialog()
    End Sub

    Private Sub cmdExcluir2_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluir2.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub

        ' The arguments are the source table, the row index, and the server table func_cadastro
        ' with its key column codigo and column nome.
        excluir_registro(tbFuncionarios, wn_linhadev(GridView1), "func_cadastro", "codigo", "nome", GridView1, True)
    End Sub

    Private Sub cmdFoto_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdFoto.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub

        Dim rows As DataRow = tbFuncionarios.Rows(wn_linhadev(GridView1))
        stFuncionario.codigo = rows("codigo")
        stFuncionario.nome = rows("nome")
        rows = Nothing

        ' If online files are switched on but the online folder is blank, the photo screen is
        ' blocked. With the flag False, the folder is not checked at all.
        If dsTabelas.Tables("digital_parametros").Rows(0)("flagfuncionarios") = True And Trim(dsTabelas.Tables("digital_parametros").Rows(0)("pastafuncionarios")) = "" Then
            Call mensagem("Digital On-Line", "Pasta on-line para documentos de funcionários não configurada.")
            Exit Sub
        End If

        frmFotoFuncionario.ShowDialog()
    End Sub

    Private Sub cmdDigital_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdDigital.ItemClick
        ' These checks run before the row is validated, so the configuration message shows even
        ' when no row is selected.
        If dsTabelas.Tables("digital_parametros").Rows(0)("flagfuncionarios") = True And Trim(dsTabelas.Tables("digital_parametros").Rows(0)("pastafuncionarios")) = "" Then
            Call mensagem("Digital On-Line", "Pasta on-line para documentos de funcionários não configurada.")
            Exit Sub
        End If

        ' When online files are off, the local folder names must be checked successfully and
        ' stDigital.pasta_funcionarios must be non-empty.
        If dsTabelas.Tables("digital_parametros").Rows(0)("flagfuncionarios") = False Then
            If Not verifica_nomes_pastas_digitais() Then
                erro_comum("Não foi possível verificar a configuração da Pasta Digital")
                Exit Sub
            End If
            If stDigital.pasta_funcionarios = "" Then
                Call mensagem("Atenção!", "Para utilizar o arquivo digital de Funcionários, faça a configuração da PASTA DIGITAL no grupo MANUTENÇÃO.")
                Exit Sub
            End If

        End If

        If Not linha_valida(GridView1) Then Exit Sub
        Dim rows As DataRow = tbFuncionarios.Rows(wn_linhadev(GridView1))
        stFuncionario.codigo = rows("codigo")
        stFuncionario.nome = rows("nome")
        rows = Nothing

        ' so_exibir False and type "F" set up the shared digital-files screen for an employee
        ' rather than a payable.
        stDigital.so_exibir = False

        stDigital.pagar_ou_funcionario = "F"

        ' Disposing the default instance first means the next access to frmDigitalPagar creates a
        ' fresh form, so no state is left from an earlier use.
        frmDigitalPagar.Dispose()
        frmDigitalPagar.ShowDialog()
    End Sub

    Private Sub cmdPD_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdPD.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub

        ' nome is copied along with codigo for the dialogs that show the employee's name.
        Dim rows As DataRow = tbFuncionarios.Rows(wn_linhadev(GridView1))
        stFuncionario.codigo = rows("codigo")
        stFuncionario.nome = rows("nome")
        rows = Nothing

        frmPD_Funcionario.ShowDialog()
    End Sub

    Private Sub cmdValeMercadoria_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdValeMercadoria.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub

        Dim rows As DataRow = tbFuncionarios.Rows(wn_linhadev(GridView1))
        stFuncionario.codigo = rows("codigo")
        stFuncionario.nome = rows("nome")
        rows = Nothing

        frmFuncConsultaValeMercadoria.ShowDialog()
    End Sub

    Private Sub cmdOcorrencias2_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdOcorrencias2.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub


        Dim rows As DataRow = tbFuncionarios.Rows(wn_linhadev(GridView1))
        stFuncionario.codigo = rows("codigo")
        stFuncionario.nome = rows("nome")
        rows = Nothing

        frmOcorrenciasFuncionario.ShowDialog()
    End Sub
    Private Sub cmdEtiqueta2_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEtiqueta2.ItemClick
        ' Labels only need a non-empty list, not a selected row.
        If tbFuncionarios.Rows.Count = 0 Then Exit Sub

        frmFuncEtiqueta.ShowDialog()
    End Sub
    Private Sub cmdImprimir_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimir.ItemClick
        ' The title passed here is used for the printout of the grid as currently shown.
        botao_imprimir(GridControl1, GridView1, "Cadastro de Funcionários", True)
    End Sub

    Private Sub cmdSalvaLayout1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluiLayout2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluiLayout2.ItemClick
        excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub cmdSair1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        ' Disposing closes the form. A later load runs carrega_dataset again from scratch.
        Me.Dispose()
    End Sub

End Class
