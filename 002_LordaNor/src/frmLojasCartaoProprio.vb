''' <summary>
''' Edits one store's card-payment setup: connection fields, an establishment code and a grid of
''' installment counts from 1 to 12 that can each be switched on. On load, carrega_datasets fills
''' dsTabelas with the rpe_parcelamento and rpe_parametros tables, through WebServiceLocal or a SOAP
''' client depending on wc_tipoacesso. criar_parcelamento_parametros then fills the fields and
''' builds tbEnvioParcelamento, which the grid shows through its binding source. On save,
''' consiste_campos validates the fields and packs them into tbEnvioParametros, and both envio
''' tables go to frmLojasCartaoProprio_Salvar; the form disposes itself after a successful save, a
''' confirmed exit or a failed load.
''' </summary>
Public Class frmLojasCartaoProprio
    ''' <summary>
    ''' Replaced by the DataSet the service returns; later code looks its tables up by the names
    ''' rpe_parcelamento and rpe_parametros.
    ''' </summary>
    Dim dsTabelas As New DataSet
    ''' <summary>
    ''' Grid source with one row per installment count; user edits land here and the whole table is
    ''' sent on save.
    ''' </summary>
    Dim tbEnvioParcelamento As DataTable = New DataTable("envio1")
    ''' <summary>
    ''' Built by consiste_campos only after validation passes, so it holds exactly one row when
    ''' sent.
    ''' </summary>
    Dim tbEnvioParametros As DataTable = New DataTable("envio2")

    Private Sub frmLojasCartaoProprio_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblLoja.Text = stLoja.fantasia
        ' Any error was already shown by carrega_datasets, so the form just closes instead of
        ' showing empty data.
        If carrega_datasets() = False Then
            Me.Dispose()
        Else
            criar_parcelamento_parametros()
            ' Bound only after the table has its columns and twelve rows.
            Me.RpeparcelamentoBindingSource.DataSource = tbEnvioParcelamento
        End If
    End Sub

    Function carrega_datasets() As Boolean
        dsTabelas.Tables.Clear()

        Dim xTabelas As DataTable = New DataTable("tabelas")
        Dim xCampos As DataTable = New DataTable("campos")
        Dim xjoin As DataTable = New DataTable("join")
        Dim xWhere As DataTable = New DataTable("where")
        Dim xOrder As DataTable = New DataTable("order")
        Dim xGroup As DataTable = New DataTable("group")
        ' The six descriptor tables are filled by the insert helpers below and passed together to
        ' select_tabelas_padrao.
        tabelas_SELECT_criar(xTabelas, xCampos, xjoin, xWhere, xOrder, xGroup)

        tabelas_SELECT_inserirtabela(xTabelas, "rpe_parcelamento", "rpe_parcelamento", 0)
        ' Puts a constant false bit column named ok ahead of the table's own columns.
        tabelas_SELECT_inserircampos(xCampos, "rpe_parcelamento", "CAST(0 AS bit) AS ok")
        tabelas_SELECT_inserircampos(xCampos, "rpe_parcelamento", "*")
        ' Limits installment rows to the current store's code.
        tabelas_SELECT_inserirwhere(xWhere, "rpe_parcelamento", "cod_loja", "Int", stLoja.codigo, Today, "", 0, False, "=")
        tabelas_SELECT_inserirorder(xOrder, "rpe_parcelamento", "qtdparcelas")


        ' No where entry is added for rpe_parametros; criar_parcelamento_parametros reads only its
        ' first row.
        tabelas_SELECT_inserirtabela(xTabelas, "rpe_parametros", "rpe_parametros", 0)
        tabelas_SELECT_inserircampos(xCampos, "rpe_parametros", "*")

        Try
            exibir_aguardando()
            ' "D" uses WebServiceLocal; any other value uses the client returned by
            ' criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.select_tabelas_padrao(wn_wregcliente, xTabelas, xCampos, xWhere, xjoin, xOrder, xGroup) 'get sql local
            Else
                Dim WebRetaguarda As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WebRetaguarda = criar_obj_web(0)
                dsTabelas = WebRetaguarda.select_tabelas_padrao(wn_wregcliente, xTabelas, xCampos, xWhere, xjoin, xOrder, xGroup) 'get sql serv
            End If
            fechar_aguardando()
            ' A DataSet with no tables counts as failure even when no exception was raised.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Return True
        Catch ex As Exception
            ' Closing the wait indicator here keeps it from staying open after an error.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Function criar_parcelamento_parametros() As Boolean
        ' With no parameters row the fields start blank; otherwise only the first row is used.
        If dsTabelas.Tables("rpe_parametros").Rows.Count = 0 Then
            txtDNS.Text = ""
            txtUsuario.Text = ""
            txtSenha.Text = ""
            txtBasic.Text = ""
        Else
            With dsTabelas.Tables("rpe_parametros").Rows(0)
                txtDNS.Text = .Item("dns")
                txtUsuario.Text = .Item("rpe_u")
                txtSenha.Text = .Item("rpe_p")
                txtBasic.Text = .Item("rpe_b")
            End With
        End If


        ' The establishment code comes from the first saved installment row; with none it starts
        ' at 0, which consiste_campos rejects.
        If dsTabelas.Tables("rpe_parcelamento").Rows.Count = 0 Then
            calEstabelecimento.Value = 0
        Else
            calEstabelecimento.Value = dsTabelas.Tables("rpe_parcelamento").Rows(0).Item("cod_rpe")
        End If

        ' Columns are reset so the schema is rebuilt rather than added twice.
        If tbEnvioParcelamento.Columns.Count <> 0 Then tbEnvioParcelamento.Columns.Clear()
        tbEnvioParcelamento.Columns.Add("ok", Type.GetType("System.Boolean"))
        tbEnvioParcelamento.Columns.Add("cod_rpe", Type.GetType("System.Int32"))
        tbEnvioParcelamento.Columns.Add("qtdparcelas", Type.GetType("System.Int32"))
        tbEnvioParcelamento.Columns.Add("parceladoadm", Type.GetType("System.Boolean"))

        ' Example: saved rows for counts 1, 3 and 6 give rows 1, 3 and 6 ok=True with their
        ' cod_rpe and parceladoadm, while the other nine keep False and 0; saved counts outside 1
        ' to 12 never match and are left out.
        For i As Integer = 1 To 12
            tbEnvioParcelamento.Rows.Add()
            tbEnvioParcelamento.Rows(i - 1).Item("ok") = False
            tbEnvioParcelamento.Rows(i - 1).Item("cod_rpe") = 0
            tbEnvioParcelamento.Rows(i - 1).Item("qtdparcelas") = i
            tbEnvioParcelamento.Rows(i - 1).Item("parceladoadm") = False

            ' Every saved row is checked for each count, so if two share a qtdparcelas the later
            ' one's values stay.
            For idx As Integer = 0 To dsTabelas.Tables("rpe_parcelamento").Rows.Count - 1
                With dsTabelas.Tables("rpe_parcelamento").Rows(idx)
                    If i = .Item("qtdparcelas") Then
                        tbEnvioParcelamento.Rows(i - 1).Item("ok") = True
                        tbEnvioParcelamento.Rows(i - 1).Item("cod_rpe") = .Item("cod_rpe")
                        tbEnvioParcelamento.Rows(i - 1).Item("parceladoadm") = .Item("parceladoadm")
                    End If
                End With
            Next
        Next
        Return True
    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Validation also builds tbEnvioParametros, so it must run before anything is sent.
        If consiste_campos() = False Then
            Exit Sub
        End If
        If confirma("Salvar", "Deseja salvar configurações para loja ?") = False Then
            Exit Sub
        End If

        ' ok only records whether the call threw; the service's own answer comes back in
        ' dtRetorno.
        Dim ok As Boolean = True
        Dim dtRetorno As DataTable = New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dtRetorno = WebServiceLocal.frmLojasCartaoProprio_Salvar(wn_wregcliente, tbEnvioParametros, tbEnvioParcelamento)
            Catch ex As Exception
                ok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim WebRetaguarda As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WebRetaguarda = criar_obj_web(0)
                dtRetorno = WebRetaguarda.frmLojasCartaoProprio_Salvar(wn_wregcliente, tbEnvioParametros, tbEnvioParcelamento)

            Catch ex As Exception
                ok = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If ok = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' When vf in the first returned row is False its mensagem is shown and the form stays
            ' open for correction; otherwise it closes.
            If dtRetorno.Rows(0).Item("vf") = False Then
                erro_comum(dtRetorno.Rows(0).Item("mensagem"))
            Else
                Me.Dispose()
            End If
        End If
    End Sub


    Function consiste_campos() As Boolean
        ' Committing pending binding-source and grid edits puts the last changed cell into
        ' tbEnvioParcelamento before it is sent.
        RpeparcelamentoBindingSource.EndEdit()
        GridView1.PostEditor()
        ' Trimmed values are written back so the checks and the sent row both use them.
        txtDNS.Text = Trim(txtDNS.Text)
        txtUsuario.Text = Trim(txtUsuario.Text)
        txtSenha.Text = Trim(txtSenha.Text)
        txtBasic.Text = Trim(txtBasic.Text)

        If txtDNS.Text = "" Then
            mensagem("Atenção!", "Informe o DNS.")
            Return False
        End If

        If txtUsuario.Text = "" Then
            mensagem("Atenção!", "Informe o usuário.")
            Return False
        End If

        If txtSenha.Text = "" Then
            mensagem("Atenção!", "Informe a senha.")
            Return False
        End If

        If txtBasic.Text = "" Then
            mensagem("Atenção!", "Informe a chave de conexão Basic.")
            Return False
        End If

        ' Catches the default 0 set when the store had no saved installment rows.
        If calEstabelecimento.Value <= 0 Then
            mensagem("Atenção!", "Código do estabelecimento inválido.")
            Return False
        End If

        ' Clearing rows and columns keeps repeated save attempts from sending more than one row.
        tbEnvioParametros.Rows.Clear()
        If tbEnvioParametros.Columns.Count <> 0 Then tbEnvioParametros.Columns.Clear()
        tbEnvioParametros.Columns.Add("cod_loja", Type.GetType("System.Int32"))
        tbEnvioParametros.Columns.Add("dns", Type.GetType("System.String"))
        tbEnvioParametros.Columns.Add("rpe_u", Type.GetType("System.String"))
        tbEnvioParametros.Columns.Add("rpe_p", Type.GetType("System.String"))
        tbEnvioParametros.Columns.Add("rpe_b", Type.GetType("System.String"))
        tbEnvioParametros.Columns.Add("cod_rpe", Type.GetType("System.Int32"))
        tbEnvioParametros.Rows.Add()

        With tbEnvioParametros.Rows(0)
            .Item("cod_loja") = stLoja.codigo
            .Item("dns") = txtDNS.Text
            .Item("rpe_u") = txtUsuario.Text
            .Item("rpe_p") = txtSenha.Text
            .Item("rpe_b") = txtBasic.Text
            .Item("cod_rpe") = calEstabelecimento.Value
        End With
        ' Leaves the single row in the Unchanged state before it is sent.
        tbEnvioParametros.AcceptChanges()
        Return True
    End Function

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Closing discards all edits, so it asks first.
        If confirma("Sair", "Deseja sair sem salvar ?") = False Then
            Exit Sub
        End If
        Me.Dispose()
    End Sub
End Class
