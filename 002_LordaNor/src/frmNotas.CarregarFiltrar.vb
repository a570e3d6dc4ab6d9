' Loads lookup tables from either WebServiceLocal or a SOAP client, chosen by wc_tipoacesso, and
' sets up the filter panel for browsing notes in GridView1. On load, carrega_dataset must succeed
' before criar_tabela_nota builds the empty note table, and a failure in either disposes the form.
' The form-level tables (tbGrupo, tbStatusSimNao, tbDigitalParametros, tbCentroCusto, tbCPNota)
' are shared by these methods and feed the binding sources. The button click and the Enter key
' both validate a launch number and call carrega_lancamento, which replaces tbCPNota and rebinds
' it to the grid.
Imports LordaNor.webLordaNorRetaguarda

Partial Public Class frmNotas
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The grid layout is restored first, then the tables are loaded. The defaults set here match
    ''' what the radio handlers below produce for the same values: supplier picker off, emission
    ''' dates on, group lookup off.
    ''' </summary>
    Private Sub frmNotas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Rotinas.carregar_layout_grid(GridView1, Me.Name)

        If carrega_dataset() Then
            '-------------------------------------------
            txtLancamento.Text = ""
            radioFornecedor.EditValue = 2
            GroupControl1.CustomHeaderButtons.Item(0).Properties.Enabled = False
            lblFornecedor.Visible = False
            '-----------------
            radioEmissao.EditValue = 1
            dtEmissao1.Enabled = True
            dtEmissao2.Enabled = True
            dtEmissao1.DateTime = Rotinas.primeiro_dia(Today())
            dtEmissao2.DateTime = Rotinas.ultimo_dia(Today())
            '---------------
            radioGrupo.EditValue = 2
            lookGrupo.Enabled = False
            ' Rows(0) is read only after carrega_dataset returned True, which requires
            ' tb_Vazia(tbGrupo) to be False.
            lookGrupo.EditValue = tbGrupo.Rows(0).Item("codigo")


            txtNota.Text = ""



            '----------------------------------
            Call Rotinas.liberar_bloquear_botoes_ribbon(RibbonControl1)

            ' If the note table cannot be prepared, the form is disposed even though the lookups
            ' loaded.
            If criar_tabela_nota() = False Then
                Me.Dispose()
            End If
        Else
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Returns True only when all four tables came back and tb_Vazia reports none of them as empty.
    ''' Any exception closes the waiting indicator, shows the message and returns False.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        ' These clears act on the current table objects, which the assignments below then replace
        ' with the tables returned by the service; tbCentroCusto is not cleared first.
        tbGrupo.Rows.Clear()
        tbStatusSimNao.Rows.Clear()
        tbDigitalParametros.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()
            ' "D" selects the in-process WebServiceLocal; any other value goes through the SOAP
            ' client built by criar_obj_web(0), with the same four calls and arguments.
            If wc_tipoacesso = "D" Then
                tbGrupo = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cp_grupo", "descricao")
                tbStatusSimNao = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "status_geral", "codigo")
                tbDigitalParametros = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "digital_parametros", "codigo")
                tbCentroCusto = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cp_ccusto", "codigo")
            Else
                Dim wk_web As New ServiceNVRetaguardaSoapClient
                wk_web = Rotinas.criar_obj_web(0)
                tbGrupo = wk_web.carrega_cadastro_padrao(wn_wregcliente, "cp_grupo", "descricao")
                tbStatusSimNao = wk_web.carrega_cadastro_padrao(wn_wregcliente, "status_geral", "codigo")
                tbDigitalParametros = wk_web.carrega_cadastro_padrao(wn_wregcliente, "digital_parametros", "codigo")
                tbCentroCusto = wk_web.carrega_cadastro_padrao(wn_wregcliente, "cp_ccusto", "codigo")


            End If
            ' Closed before validation, and also in the Catch, so the indicator is closed on every
            ' path out of the method.
            Rotinas.fechar_aguardando()

            ' Or evaluates all four checks; any single empty table fails the whole load.
            If Rotinas.tb_Vazia(tbGrupo) Or Rotinas.tb_Vazia(tbStatusSimNao) Or Rotinas.tb_Vazia(tbDigitalParametros) Or Rotinas.tb_Vazia(tbCentroCusto) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            CpgrupoBindingSource.DataSource = tbGrupo
            StatusgeralBindingSource.DataSource = tbStatusSimNao

            ' The first row of digital_parametros supplies the flagpagar and pastapagar settings
            ' that are stored in stDigital.
            stDigital.arquivosonline = tbDigitalParametros.Rows(0).Item("flagpagar")
            stDigital.pasta_google = tbDigitalParametros.Rows(0).Item("pastapagar")


            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Columns are added only while the table has none, so a second call just empties the rows and
    ''' rebinds. Once carrega_lancamento has replaced tbCPNota, the columns come from the service
    ''' table and this block is skipped.
    ''' </summary>
    Public Function criar_tabela_nota() As Boolean
        Try
            tbCPNota.Rows.Clear()
            If tbCPNota.Columns.Count = 0 Then
                tbCPNota.Columns.Add("codigo", GetType(Integer))
                tbCPNota.Columns.Add("nota", GetType(String))
                tbCPNota.Columns.Add("cod_ccusto", GetType(Integer))
                tbCPNota.Columns.Add("cod_fornecedor", GetType(Integer))
                tbCPNota.Columns.Add("cod_grupo", GetType(Integer))
                tbCPNota.Columns.Add("cod_subgrupo", GetType(Integer))
                tbCPNota.Columns.Add("dtemissao", GetType(Date))
                tbCPNota.Columns.Add("vlbruto", GetType(Single))
                tbCPNota.Columns.Add("vldesconto", GetType(Single))
                tbCPNota.Columns.Add("vlliquido", GetType(Single))
                tbCPNota.Columns.Add("cod_pedido", GetType(Integer))
                tbCPNota.Columns.Add("cod_usuario", GetType(Integer))
                tbCPNota.Columns.Add("obs", GetType(String))
                tbCPNota.Columns.Add("ccusto_descricao", GetType(String))
                tbCPNota.Columns.Add("fornecedor_descricao", GetType(String))
                tbCPNota.Columns.Add("grupo_descricao", GetType(String))
                tbCPNota.Columns.Add("subgrupo_descricao", GetType(String))
                tbCPNota.Columns.Add("usuario_descricao", GetType(String))
                tbCPNota.Columns.Add("relacao_pedidos", GetType(String))
                tbCPNota.Columns.Add("cod_statusconferencia", GetType(Integer))
                tbCPNota.Columns.Add("dtlanca", GetType(Date))
                tbCPNota.Columns.Add("cnpj", GetType(String))
                tbCPNota.Columns.Add("razao", GetType(String))

            End If

            ConsultacnotaBindingSource.DataSource = tbCPNota
        Catch ex As Exception
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try

        Return True

    End Function
    ''' <summary>
    ''' EditValue 1 enables the supplier button and label; any other value disables and hides them.
    ''' </summary>
    Private Sub radioFornecedor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioFornecedor.SelectedIndexChanged
        If radioFornecedor.EditValue = 1 Then
            GroupControl1.CustomHeaderButtons.Item(0).Properties.Enabled = True
            lblFornecedor.Visible = True
        Else
            GroupControl1.CustomHeaderButtons.Item(0).Properties.Enabled = False
            lblFornecedor.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' EditValue 1 enables both emission date editors; any other value disables them.
    ''' </summary>
    Private Sub radioEmissao_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioEmissao.SelectedIndexChanged
        If radioEmissao.EditValue = 1 Then
            dtEmissao1.Enabled = True
            dtEmissao2.Enabled = True

        Else
            dtEmissao1.Enabled = False
            dtEmissao2.Enabled = False

        End If
    End Sub
    ''' <summary>
    ''' EditValue 1 enables the group lookup; any other value disables it.
    ''' </summary>
    Private Sub radioGrupo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioGrupo.SelectedIndexChanged

        If radioGrupo.EditValue = 1 Then
            'grupos
            lookGrupo.Enabled = True
        Else
            lookGrupo.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' The trimmed text is written back before checks. IsNumeric accepts decimals, and CInt then
    ''' rounds to even, so "2.5" loads launch 2. A value beyond Integer range, such as
    ''' "99999999999", raises OverflowException and is reported as not found.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        txtLancamento.Text = Trim(txtLancamento.Text)
        If txtLancamento.Text = "" Then
            Rotinas.mensagem("Atenção!", "Informe o número do lançamento.")
            Exit Sub
        End If
        If IsNumeric(txtLancamento.Text) = False Then
            Rotinas.mensagem("Atenção!", "Lançamento deve conter apenas números.")
            Exit Sub
        End If
        Dim wn_lancamento As Integer
        Try
            wn_lancamento = CInt(txtLancamento.Text)
        Catch ex As OverflowException
            Rotinas.mensagem("Atenção!", "Número de Lançamento não encontrado.")
            Exit Sub
        End Try
        carrega_lancamento(wn_lancamento)
        ' The return value of carrega_lancamento is not checked. On failure tbCPNota was already
        ' cleared, so the count is 0 and the not-found message follows the error message.
        If tbCPNota.Rows.Count = 0 Then
            Rotinas.mensagem("Atenção!", "Número de Lançamento não encontrado.")
            Exit Sub
        End If
        GridView1.Focus()
    End Sub
    ''' <summary>
    ''' so_numeros_dev decides whether the key is suppressed. Enter repeats the button's checks, but
    ''' it first clears the grid column filters so the loaded row is not hidden, and it exits
    ''' silently on empty text.
    ''' </summary>
    Private Sub txtLancamento_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtLancamento.KeyPress
        e.Handled = Rotinas.so_numeros_dev(e, txtLancamento)
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then

            GridView1.ClearColumnsFilter()
            txtLancamento.Text = Trim(txtLancamento.Text)
            If txtLancamento.Text = "" Then Exit Sub
            If IsNumeric(txtLancamento.Text) = False Then
                Rotinas.mensagem("Atenção!", "Lançamento deve conter apenas números.")
                Exit Sub
            End If
            Dim wn_lancamento As Integer
            Try
                wn_lancamento = CInt(txtLancamento.Text)
            Catch ex As OverflowException
                Rotinas.mensagem("Atenção!", "Número de Lançamento não encontrado.")
                Exit Sub
            End Try
            carrega_lancamento(wn_lancamento)
            If tbCPNota.Rows.Count = 0 Then
                Rotinas.mensagem("Atenção!", "Número de Lançamento não encontrado.")
                Exit Sub
            End If
            GridView1.Focus()
        End If
    End Sub
    ''' <summary>
    ''' stFornecedor carries the options into frmFornecedor and the result back out. confirma is
    ''' reset to False, so a cancelled dialog leaves lblFornecedor unchanged.
    ''' </summary>
    Private Sub GroupControl1_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl1.CustomButtonClick
        stFornecedor.codigo = 0
        stFornecedor.confirma = False
        stFornecedor.mostrarelecionar = True
        stFornecedor.pedidocompra = False
        stFornecedor.mostrartodos = False
        stFornecedor.somenteselecionar = True
        stFornecedor.permitirindefinido = False
        stFornecedor.leituraXML = False
        stFornecedor.nomeform = Me.Name
        frmFornecedor.ShowDialog()
        If stFornecedor.confirma Then
            lblFornecedor.Text = stFornecedor.fantasia
        End If

    End Sub
    ''' <summary>
    ''' On success tbCPNota becomes the table returned for wn_codigo. On an exception it stays as
    ''' the cleared table and the method returns False.
    ''' </summary>
    Public Function carrega_lancamento(ByVal wn_codigo As Integer) As Boolean
        tbCPNota.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()
            If wc_tipoacesso = "D" Then

                tbCPNota = WebServiceLocal.dsPagar_consulta_cnota_codigo(wn_wregcliente, wn_codigo)

            Else
                Dim wk_web As New ServiceNVRetaguardaSoapClient
                wk_web = Rotinas.criar_obj_web(0) 'servidor
                tbCPNota = wk_web.dsPagar_consulta_cnota_codigo(wn_wregcliente, wn_codigo)


            End If

            Rotinas.fechar_aguardando()

            ' The rebind is required because tbCPNota now references a new object; without it the
            ' binding source would still point at the old table.
            ConsultacnotaBindingSource.DataSource = tbCPNota
            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function
End Class
