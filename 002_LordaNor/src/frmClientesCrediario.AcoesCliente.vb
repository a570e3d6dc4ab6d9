' Menu actions for a customer grid on a credit form. Most handlers first check the grid row with
' linha_valida and refuse customers flagged exclusaoLGPD. They then copy the selected row's codigo
' and nome into the shared structures stCliente, stCrediario or stCredChamado before opening a
' modal form that reads them. Those forms report back through a confirma field in the same
' structures, which decides whether a follow-up dialog opens or the local row is updated. The CPF
' correction and phone validation actions build an update description with the tabelas_IUD_*
' routines and send it to a server, changing tbClientes only when the server's reply says it
' succeeded.
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports System.Data.SqlClient
Partial Public Class frmClientesCrediario
    Inherits DevExpress.XtraEditors.XtraForm

    'Funcoes===============================================================================================
    Private Sub cmdExcluir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdExcluir.ItemClick
        ' wn_linhadev(GridView1) is used throughout as the index into tbClientes.Rows, so every
        ' handler reads the data row behind the grid's current row.
        If Not linha_valida(GridView1) Then Exit Sub
        ' Customers flagged exclusaoLGPD cannot be deleted; the same flag blocks most other
        ' actions in this class.
        If tbClientes.Rows(wn_linhadev(GridView1))("exclusaoLGPD") = True Then
            erro_comum("Cliente solicitou exclusão de acordo com a LGPD. Cadastro não pode ser excluido.")
            Return
        End If
        ' Deletion is delegated to excluir_registro, which is given the table, the row index, the
        ' database table name, the key column "codigo" and the column "nome".
        excluir_registro(tbClientes, wn_linhadev(GridView1), "clientes", "codigo", "nome", GridView1, True)
    End Sub
    Private Sub cmdContratos_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdContratos.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        stCliente.codigo = tbClientes.Rows(wn_linhadev(GridView1))("codigo")
        stCliente.nome = tbClientes.Rows(wn_linhadev(GridView1))("nome")
        ' "L" opens the contracts form in the mode set here, while cmdEditarContratos opens the
        ' same form with "R".
        stCrediario.lojaretaguarda = "L"
        frmCredContratosCliente.ShowDialog()
    End Sub
    Private Sub navAutorizacoes_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdAutorizacoes.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        ' consiste_ficha_cliente must pass before credit analysis is allowed.
        If consiste_ficha_cliente() = False Then Exit Sub
        stCliente.codigo = tbClientes.Rows(wn_linhadev(GridView1))("codigo")
        stCliente.nome = tbClientes.Rows(wn_linhadev(GridView1))("nome")
        ' confirma is cleared first so that a true value left by an earlier dialog cannot open the
        ' print options.
        stCrediario.confirma = False
        frmCredAnaliseCredito.ShowDialog()
        If stCrediario.confirma Then frmCredOpcoesImpressao.ShowDialog()
    End Sub
    ''' <summary>
    ''' Runs its checks in this order: LGPD flag, credit status 2 (blocked), mobile phone validation
    ''' when enabled, and then the remote form check. It shows a message and returns False at the
    ''' first check that fails, and returns True only if all of them pass.
    ''' </summary>
    Function consiste_ficha_cliente() As Boolean
        If tbClientes.Rows(wn_linhadev(GridView1))("exclusaoLGPD") = True Then
            erro_comum("Cliente solicitou exclusão de acordo com a LGPD. Cadastro não pode ser utilizado.")
            Return False
        End If
        If tbClientes.Rows(wn_linhadev(GridView1))("cod_statuscrediario") = 2 Then
            mensagem("Atenção!", "Cliente com BLOQUEIO para crediário.")
            Return False
        End If
        ' Reads row 0 of cred_parametros, so that parameter table must hold at least one row.
        If dsTabelas.Tables("cred_parametros").Rows(0)("validacaocelativa") = True Then
            If tbClientes.Rows(wn_linhadev(GridView1))("celvalidado") = False Then
                mensagem("Atenção!", "Obrigatório validar o celular do cliente.")
                Return False
            End If
            ' The phone must be marked validated and must also have a validation date; either one
            ' missing rejects the customer.
            If IsDBNull(tbClientes.Rows(wn_linhadev(GridView1))("dtcelvalidacao")) Then
                mensagem("Atenção!", "Obrigatório validar o celular do cliente.")
                Return False
            End If
            Dim w_dtvalidacao As Date = tbClientes.Rows(wn_linhadev(GridView1))("dtcelvalidacao")
            Dim w_dias As Integer = dsTabelas.Tables("cred_parametros").Rows(0)("diasvalidadecel")
            ' A phone validated 31 days ago with diasvalidadecel = 30 gives 31 > 30 and is
            ' rejected. Exactly 30 days still passes.
            Dim w_dtdias As Integer = DateDiff(DateInterval.Day, w_dtvalidacao, Today)
            If w_dtdias > w_dias Then
                mensagem("Atenção!", "Obrigatório solicitar nova validação de celular do cliente.")
                Return False
            End If
        End If

        Dim w_fichaOK As Boolean = True
        ' When tipoanalisecliente is 0, the remote check is skipped and w_fichaOK stays True.
        Dim w_tipoanalisecliente As Integer = dsTabelas.Tables("cred_parametros").Rows(0)("tipoanalisecliente")
        Dim w_codcliente As Integer = tbClientes.Rows(wn_linhadev(GridView1))("codigo")
        If w_tipoanalisecliente <> 0 Then
            w_fichaOK = cred_rotinas.validar_ficha_cliente_crediario(w_codcliente, w_tipoanalisecliente)
        End If
        If w_fichaOK = False Then
            mensagem("Atenção!", "Ficha Cadastral do Cliente incompleta de acordo com normas da empresa. Atualize o cadastro do cliente.")
            Return False
        End If

        Return True
    End Function
    Private Sub cmdDigital_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdDigital.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        If tbClientes.Rows(wn_linhadev(GridView1))("exclusaoLGPD") = True Then
            erro_comum("Cliente solicitou exclusão de acordo com a LGPD. Cadastro não pode ser utilizado.")
            Return
        End If
        ' A blank pastacrediario setting blocks opening the document form.
        If Trim(dsTabelas.Tables("digital_parametros").Rows(0)("pastacrediario")) = "" Then
            mensagem("Digital On-Line", "Pasta on-line para documentos de Crediário não configurada.")
            Return
        End If
        If Not linha_valida(GridView1) Then Exit Sub
        With tbClientes.Rows(wn_linhadev(GridView1))
            stCliente.codigo = .Item("codigo")
            stCliente.nome = .Item("nome")
        End With
        stDigital.so_exibir = False
        stDigital.pagar_ou_funcionario = "C"
        ' Disposing the default form instance before ShowDialog makes VB create a new instance, so
        ' the dialog opens fresh each time.
        frmDigitalPagar.Dispose()
        frmDigitalPagar.ShowDialog()
    End Sub
    Private Sub cmdFazerAcordo_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdFazerAcordo.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        If tbClientes.Rows(wn_linhadev(GridView1))("exclusaoLGPD") = True Then
            erro_comum("Cliente solicitou exclusão de acordo com a LGPD. Cadastro não pode ser utilizado.")
            Return
        End If
        ' When facordoparcelado is off, no agreement can be started from here.
        If dsTabelas.Tables("cred_parametros").Rows(0)("facordoparcelado") = False Then
            mensagem("Acordo", "Sistema configurado para não aceitar Acordo.")
            Return
        End If
        stCliente.codigo = tbClientes.Rows(wn_linhadev(GridView1))("codigo")
        stCliente.nome = tbClientes.Rows(wn_linhadev(GridView1))("nome")
        ' The agreement is tied to the store where the customer was registered (cod_lojacadastro).
        stCrediario.lojaacordo = tbClientes.Rows(wn_linhadev(GridView1))("cod_lojacadastro")
        stCrediario.confirma = False
        frmCredAcordo.ShowDialog()
        If stCrediario.confirma Then frmCredOpcoesImpressao.ShowDialog()
    End Sub
    Private Sub cmdOcorrencias_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdOcorrencias.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        If tbClientes.Rows(wn_linhadev(GridView1))("exclusaoLGPD") = True Then
            erro_comum("Cliente solicitou exclusão de acordo com a LGPD. Cadastro não pode ser utilizado.")
            Return
        End If
        stCliente.codigo = tbClientes.Rows(wn_linhadev(GridView1))("codigo")
        stCliente.nome = tbClientes.Rows(wn_linhadev(GridView1))("nome")
        frmChamadosCliente.ShowDialog()
    End Sub
    Private Sub cmdCorrigirCPF_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdCorrigirCPF.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        If tbClientes.Rows(wn_linhadev(GridView1))("exclusaoLGPD") = True Then
            erro_comum("Cliente solicitou exclusão de acordo com a LGPD. Cadastro não pode ser utilizado.")
            Return
        End If
        ' codigo is reset to 0 so that the CPF dialog can report a match by filling it. A nonzero
        ' codigo afterwards means the CPF belongs to another customer. The dialog also supplies
        ' codpessoa, cpf and cnpj.
        stCliente.exibirpessoa = True
        stCliente.confirmacpfcnpj = False
        stCliente.codigo = 0
        stCliente.tituloconfirmacpfcnpj = "Novo CPF/CNPJ do Cliente"
        frmCPFClienteCrediario.ShowDialog()
        If stCliente.confirmacpfcnpj = False Then Exit Sub
        If stCliente.codigo <> 0 Then
            mensagem("Atenção!", "Este CPF já está em uso para outro cliente.")
            Exit Sub
        End If
        If Not confirma("Alterar CPF/CNPJ", "Pode alterar CPF/CNPJ do Cliente ?") Then Exit Sub

        'preparar json para corrigir o CPF do cliente
        Dim w_codcliente As Integer = tbClientes.Rows(wn_linhadev(GridView1))("codigo")
        ' Two tables describe the update: one row per target table and key, and one row per field
        ' with its type and new value.
        Dim ds_Tabelas As New DataTable("tabelas")
        Dim ds_campos As New DataTable("campos")
        tabelas_IUD_criar(ds_Tabelas, ds_campos)
        ' A single "update" on clientes, keyed by codigo = w_codcliente.
        tabelas_IUD_inserirtabela(ds_Tabelas, "update", "clientes", "codigo", w_codcliente)
        ' In these calls the value goes in the argument slot that matches the declared type. Int
        ' values go in the numeric slot and String values go in the text slot.
        tabelas_IUD_inserircampo(ds_campos, "clientes", "codpessoa", "Int", stCliente.codpessoa, Today, "", 0, False)
        tabelas_IUD_inserircampo(ds_campos, "clientes", "cpf", "String", 0, Today, stCliente.cpf, 0, False)
        tabelas_IUD_inserircampo(ds_campos, "clientes", "cnpj", "String", 0, Today, stCliente.cnpj, 0, False)

        'enviar json
        Dim wtabela As New DataTable
        Dim w_ok As Boolean = True
        ' When wc_tipoacesso is "D", WebServiceLocal is called. Otherwise a SOAP client from
        ' criar_obj_web(0) is used. Any exception sets w_ok to False, and Finally always closes
        ' the waiting indicator.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wtabela = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, ds_Tabelas, ds_campos, "", "", 0)
            Catch ex As Exception
                w_ok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wAutoSky As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wAutoSky = criar_obj_web(0)
                wtabela = wAutoSky.atualizar_tabelas_padrao(wn_wregcliente, ds_Tabelas, ds_campos, "", "", 0)
            Catch ex As Exception
                w_ok = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If w_ok = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The server replies with a table whose first row carries vf (success) and mensagem (the
        ' error text shown when vf is False).
        If wtabela.Rows(0)("vf") = False Then
            erro_comum(wtabela.Rows(0)("mensagem"))
            Exit Sub
        End If
        ' The grid row is updated only after the server confirms. AcceptChanges then leaves the
        ' row unmodified so these values are not treated as pending edits.
        With tbClientes.Rows(wn_linhadev(GridView1))
            .Item("codpessoa") = stCliente.codpessoa
            .Item("cpf") = stCliente.cpf
            .Item("cnpj") = stCliente.cnpj
            .AcceptChanges()
        End With
    End Sub
    Private Sub cmdVerCompras_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdVerCompras.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        If tbClientes.Rows(wn_linhadev(GridView1))("exclusaoLGPD") = True Then
            erro_comum("Cliente solicitou exclusão de acordo com a LGPD. Cadastro não pode ser utilizado.")
            Return
        End If
        stCliente.codigo = tbClientes.Rows(wn_linhadev(GridView1))("codigo")
        stCliente.nome = tbClientes.Rows(wn_linhadev(GridView1))("nome")
        ' The purchase search defaults to the current month, from primeiro_dia(Today) to
        ' ultimo_dia(Today).
        stCliente.iniciobuscacompa = primeiro_dia(Today)
        stCliente.finalbuscacompa = ultimo_dia(Today)
        stCliente.consultacompracontrato = False
        frmBuscaComprasCliente.ShowDialog()
    End Sub
    Private Sub cmdAnalisesEfetuadas_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdAnalisesEfetuadas.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        ' Unlike consiste_ficha_cliente, a blocked status here only warns, and the list of
        ' analyses still opens.
        If tbClientes.Rows(wn_linhadev(GridView1))("cod_statuscrediario") = 2 Then
            mensagem("Atenção!", "Cliente com BLOQUEIO para crediário.")
        End If
        stCliente.codigo = tbClientes.Rows(wn_linhadev(GridView1))("codigo")
        frmCredAnalisesEfetuadas.ShowDialog()
    End Sub
    Private Sub cmdEditarContratos_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdEditarContratos.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        stCliente.codigo = tbClientes.Rows(wn_linhadev(GridView1))("codigo")
        stCliente.nome = tbClientes.Rows(wn_linhadev(GridView1))("nome")
        ' "R" selects the contract form's other mode, compared with "L" in cmdContratos.
        stCrediario.lojaretaguarda = "R"
        frmCredContratosCliente.ShowDialog()
    End Sub
    Private Sub cmdLiberaBloqueia_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdLiberaBloqueia.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        If tbClientes.Rows(wn_linhadev(GridView1))("exclusaoLGPD") = True Then
            erro_comum("Cliente solicitou exclusão de acordo com a LGPD. Cadastro não pode ser utilizado.")
            Return
        End If
        ' No customer fields are copied into the shared structures before this dialog opens.
        frmCredPegaStatusCliente.ShowDialog()
    End Sub
    Private Sub cmdNegativar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdNegativar.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        If tbClientes.Rows(wn_linhadev(GridView1))("exclusaoLGPD") = True Then
            erro_comum("Cliente solicitou exclusão de acordo com a LGPD. Cadastro não pode ser utilizado.")
            Return
        End If
        With tbClientes.Rows(wn_linhadev(GridView1))
            stCredChamado.codcli = .Item("codigo")
            stCredChamado.nomecliente = .Item("nome")
            ' Toggles negativation. Negativado = 0 prepares a ticket with tipo 2 and negativar 1.
            ' Any other value prepares tipo 3 and negativar 0.
            If .Item("negativado") = 0 Then
                stCredChamado.tipo = 2
                stCredChamado.negativar = 1
            Else
                stCredChamado.tipo = 3
                stCredChamado.negativar = 0
            End If
        End With
        stCredChamado.tipoedit = False
        stCredChamado.codchamadobase = 0
        stCredChamado.descricao = ""
        stCredChamado.datacontato = Today
        ' operacao "I" with codchamadobase 0 and an empty descricao makes the ticket dialog start
        ' a new ticket dated today.
        stCredChamado.operacao = "I"
        stCredChamado.confirma = False
        frmChamadoIncluir.ShowDialog()
        ' The local negativado column changes only if the ticket dialog confirmed.
        If stCredChamado.confirma Then
            With tbClientes.Rows(wn_linhadev(GridView1))
                .Item("negativado") = stCredChamado.negativar
            End With
        End If
    End Sub
    Private Sub cmdValidarCelularCliente_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdValidarCelularCliente.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        If tbClientes.Rows(wn_linhadev(GridView1))("exclusaoLGPD") = True Then
            erro_comum("Cliente solicitou exclusão de acordo com a LGPD. Cadastro não pode ser utilizado.")
            Return
        End If
        If dsTabelas.Tables("cred_parametros").Rows(0)("validacaocelativa") = False Then
            mensagem("Atenção!", "Sistema não configurado para solicitar validação de celular.")
            Exit Sub
        End If
        ' Validation needs a non-blank fonecelular value.
        If Trim(tbClientes.Rows(wn_linhadev(GridView1))("fonecelular")) = "" Then
            mensagem("Atenção!", "Telefone Celular não foi preenchido para que seja validado.")
            Exit Sub
        End If
        If Not confirma("Validar", "Confirma validação do celular do cliente ?") Then Exit Sub

        Dim w_codcliente As Integer = tbClientes.Rows(wn_linhadev(GridView1))("codigo")
        Dim ds_Tabelas As New DataTable("tabelas")
        Dim ds_campos As New DataTable("campos")
        tabelas_IUD_criar(ds_Tabelas, ds_campos)
        tabelas_IUD_inserirtabela(ds_Tabelas, "update", "clientes", "codigo", w_codcliente)
        ' celvalidado is sent as Bit with True in the boolean slot, and dtcelvalidacao is sent as
        ' Date with Today in the date slot.
        tabelas_IUD_inserircampo(ds_campos, "clientes", "celvalidado", "Bit", 0, Today, "", 0, True)
        tabelas_IUD_inserircampo(ds_campos, "clientes", "dtcelvalidacao", "Date", 0, Today, "", 0, False)

        'enviar json
        Dim wtabela As New DataTable
        Dim w_ok As Boolean = True
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wtabela = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, ds_Tabelas, ds_campos, "", "", 0)
            Catch ex As Exception
                w_ok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wAutoSky As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wAutoSky = criar_obj_web(0)
                wtabela = wAutoSky.atualizar_tabelas_padrao(wn_wregcliente, ds_Tabelas, ds_campos, "", "", 0)
            Catch ex As Exception
                w_ok = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If w_ok = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        If wtabela.Rows(0)("vf") = False Then
            erro_comum(wtabela.Rows(0)("mensagem"))
            Exit Sub
        End If
        ' The same values sent to the server are mirrored locally. AcceptChanges on the whole
        ' table commits every pending change in tbClientes, not only this row.
        tbClientes.Rows(wn_linhadev(GridView1))("celvalidado") = True
        tbClientes.Rows(wn_linhadev(GridView1))("dtcelvalidacao") = Today
        tbClientes.AcceptChanges()
        mensagem("Atenção!", "Validação efetuado com sucesso.")
    End Sub
    Private Sub cmdImprimir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdImprimir.ItemClick
        ' Printing is skipped when the grid has no rows.
        If tbClientes.Rows.Count = 0 Then Exit Sub
        botao_imprimir(GridControl1, GridView1, "Lista Clientes", True)
    End Sub
    Private Sub BarButtonItem26_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem26.ItemClick
        ' Both close buttons dispose the form.
        Dispose()
    End Sub
    Private Sub BarButtonItem21_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem21.ItemClick
        Dispose()
    End Sub
    Private Sub BarButtonItem24_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem24.ItemClick
        ' The grid layout is saved and deleted under the form's Name, so each form keeps its own
        ' layout.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub
    Private Sub BarButtonItem25_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem25.ItemClick
        excluir_layout_grid(Me.Name, True)
    End Sub
    Private Sub BarButtonItem19_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem19.ItemClick
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub
    Private Sub BarButtonItem20_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem20.ItemClick
        excluir_layout_grid(Me.Name, True)
    End Sub
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs)
        Dispose()
    End Sub
End Class
