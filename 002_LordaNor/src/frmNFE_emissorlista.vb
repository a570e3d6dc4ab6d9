''' <summary>
''' Lists store records in a grid so the user can pick either the note emitter or the destination
''' store, depending on stNFE.emissorloja, and copies the picked row's fields into stNFE or
''' stNFEDestino for the caller. On load the records are fetched into tbLoja, through either the
''' local service or the remote SOAP client as chosen by wc_tipoacesso, and bound to the grid; a
''' failed load disposes the form. Selecting by double-click or by the nav link closes the form only
''' when the row passes its checks, while Sair clears stNFE.confirma first. A separate action
''' toggles a store's detailed NFC-e flag on the server and then mirrors the change in the grid row.
''' </summary>
Public Class frmNFE_emissorlista

    ''' <summary>
    ''' Replaced wholesale by each load; every row lookup below indexes it with
    ''' wn_linhadev(GridView1), so grid positions are read as tbLoja row positions.
    ''' </summary>
    Public tbLoja As New DataTable

    Private Sub frmNFE_emissorlista_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Exactly one of the two links is visible: Selecionar in selection mode, Alterar
        ' otherwise.
        navAlterar.Visible = Not stNFE.selecionar
        navSelecionar.Visible = stNFE.selecionar

        ' Zero means no store filter; for example a user with cod_loja 5, when
        ' mostratodosemissores is False, loads only store 5.
        Dim ln_codigoLoja As Integer = 0
        'para alguns emissores de Nota, isso não poderá estar ativado.
        If Not stNFE.mostratodosemissores Then
            If stUsuario.cod_loja <> 0 Then ln_codigoLoja = stUsuario.cod_loja
        End If


        ' On a failed load the form is disposed inside Load, so titles and captions are set only
        ' on success.
        If Not carrega_datasets(ln_codigoLoja) Then
            Me.Dispose()
        Else
            If stNFE.emissorloja = "E" Then
                Me.Text = "Emissores de NFE"
                navSelecionar.Caption = "Selecionar Emissor"
            Else
                Me.Text = "Destinatários (Lojas)"
                navSelecionar.Caption = "Selecionar Loja"
            End If
        End If
        navEmissorDetalhado.Enabled = False
        ' The detailed-emission switch is enabled only for the VELMEREX user.
        If stUsuario.descricao = "VELMEREX" Then navEmissorDetalhado.Enabled = True
    End Sub
    ''' <summary>
    ''' Returns True only when a non-empty table was fetched and bound; each failure path shows an
    ''' error and closes the waiting indicator before returning False.
    ''' </summary>
    Function carrega_datasets(wn_numeroloja As Integer) As Boolean
        'carrega os dataset referentes a tabela principal que será utilizada
        tbLoja.Rows.Clear()

        ' Every column read later (razaonfe, arquivoINI, NFCeDetalhada, address fields) must be in
        ' this list, or the DataRow lookups throw.
        Dim wc_camposfaltantes As String = "codigo,fantasia,razao,razaonfe,cnpj,estado,ie,cep,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,cidadeibge,email,NFCeDetalhada,arquivoINI"
        Try
            exibir_aguardando()
            ' "D" selects the local service; any other value goes through the remote client.
            If wc_tipoacesso = "D" Then
                'Local
                If wn_numeroloja = 0 Then
                    tbLoja = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "loja", wc_camposfaltantes, "fantasia", "")
                Else
                    ' With a store number, this variant also passes "codigo" and that number so
                    ' only the matching store comes back.
                    tbLoja = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "loja", wc_camposfaltantes, "fantasia", "", "codigo", wn_numeroloja)
                End If
            Else
                'Internet
                Dim wsser_Externo As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client built by New is replaced by the one criar_obj_web(0) returns.
                wsser_Externo = criar_obj_web(0)
                If wn_numeroloja = 0 Then
                    tbLoja = wsser_Externo.carrega_cadastro_padrao_campos(wn_wregcliente, "loja", wc_camposfaltantes, "fantasia", "")
                Else
                    tbLoja = wsser_Externo.carrega_cadastro_padrao_int_2order(wn_wregcliente, "loja", wc_camposfaltantes, "fantasia", "", "codigo", wn_numeroloja)
                End If
            End If
            fechar_aguardando()
            ' An empty result counts as a failure even when no exception was raised.
            If tb_Vazia(tbLoja) Then erro_comum("Não foi possível carregar tabelas do Servidor.") : Return False
            LojaBindingSource.DataSource = tbLoja

        Catch ex As Exception
            ' Closed here as well because the exception may occur before the indicator is closed
            ' above.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

        Return True
    End Function

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        ' Outside selection mode a double-click does nothing.
        If Not stNFE.selecionar Then Exit Sub
        If selecionar_emissor_loja() Then Me.Dispose()
    End Sub

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If selecionar_emissor_loja() Then Me.Dispose() : Exit Sub
    End Sub
    ''' <summary>
    ''' Returns True only after filling the target structure; a row with blank razaonfe is rejected
    ''' with a message and leaves the structure unchanged.
    ''' </summary>
    Function selecionar_emissor_loja() As Boolean
        If Not linha_valida(GridView1) Then Return False
        If stNFE.emissorloja = "E" Then
            'EMISSOR
            If Trim(tbLoja.Rows(wn_linhadev(GridView1))("razaonfe")) = "" Then
                mensagem("Atenção!", "Este Emissor ainda não foi configurado para emissão de notas.")
                Return False
            End If
            ' Callers read the emitter code, CNPJ, state and INI file name set here together with
            ' confirma.
            stNFE.confirma = True
            stNFE.codemissor = tbLoja.Rows(wn_linhadev(GridView1))("codigo")
            stNFE.cnpjemissor = tbLoja.Rows(wn_linhadev(GridView1))("cnpj")
            stNFE.estadoemissor = tbLoja.Rows(wn_linhadev(GridView1))("estado")
            stNFE.wc_arquivoini = tbLoja.Rows(wn_linhadev(GridView1))("arquivoINI")
            Return True

        Else
            'DESTINO
            If Trim(tbLoja.Rows(wn_linhadev(GridView1))("razaonfe")) = "" Then
                mensagem("Atenção!", "Esta Loja ainda não foi configurada para nota fiscal.")
                Return False
            End If
            stNFEDestino.confirma = True
            With tbLoja.Rows(wn_linhadev(GridView1))
                stNFEDestino.codigo = .Item("codigo")
                ' CPF and RG are blanked because a store destination is identified by its CNPJ and
                ' IE.
                stNFEDestino.codpessoa = 2
                stNFEDestino.razao = .Item("razaonfe")
                stNFEDestino.cnpj = .Item("cnpj")
                stNFEDestino.ie = .Item("ie")
                stNFEDestino.cpf = ""
                stNFEDestino.rg = ""
                stNFEDestino.cep = .Item("cep")

                stNFEDestino.tipologradouro = .Item("tipologradouro")
                stNFEDestino.logradouro = .Item("logradouro")
                stNFEDestino.numero = .Item("numero")
                stNFEDestino.complemento = .Item("complemento")

                stNFEDestino.bairro = .Item("bairro")
                stNFEDestino.cidade = .Item("cidade")
                stNFEDestino.estado = .Item("estado")
                stNFEDestino.cidadeibge = .Item("cidadeibge")

                stNFEDestino.email = .Item("email")
            End With
            Return True
        End If
    End Function

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        'edita
        frmNFE_emissornovo.ShowDialog()
    End Sub

    ''' <summary>
    ''' Reads the row's current flag, asks for two confirmations, calls the server, and only on
    ''' success flips the flag in the local row.
    ''' </summary>
    Private Sub navEmissorDetalhado_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEmissorDetalhado.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        Dim ln_codigoloja As Integer = tbLoja.Rows(wn_linhadev(GridView1))("codigo")
        Dim wl_detalhadoAtual As Boolean = tbLoja.Rows(wn_linhadev(GridView1))("NFCeDetalhada")
        Dim wc_menssagem As String = ""

        wc_menssagem = "Você deve ter certeza da necessidade dessa alteração antes de prosseguir." & vbCrLf &
                       "A alteração irá modificar a forma com que as NFC-e são emitidas na loja." & vbCrLf &
                       "Deseja continuar ?"
        If Not confirma("Atenção!", wc_menssagem) Then Exit Sub

        If Not wl_detalhadoAtual Then
            ' The second prompt follows the current state: False asks to convert to detailed, True
            ' asks to convert back to standard.
            If Not confirma("Emissor", "Deseja converter para Emissor Detalhado ?") Then Exit Sub
        Else
            If Not confirma("Emissor", "Deseja converter para Emissor Padrão ?") Then Exit Sub

        End If

        ' The current value, not the new one, is sent; for example with True sent, the row becomes
        ' False after success.
        If converter_emissor_detalhado(ln_codigoloja, wl_detalhadoAtual) Then
            tbLoja.Rows(wn_linhadev(GridView1))("NFCeDetalhada") = Not wl_detalhadoAtual
            ' Marks the edited row unchanged so the local flip is treated as already saved.
            tbLoja.Rows(wn_linhadev(GridView1)).AcceptChanges()
        End If

    End Sub
    ''' <summary>
    ''' vf records only transport failures; a refusal from the server arrives in row 0 of the
    ''' returned table through its vf and mensagem columns.
    ''' </summary>
    Function converter_emissor_detalhado(wn_codigoloja As Integer, wl_detalhado As Boolean) As Boolean
        Dim vf As Boolean = True
        Dim tb As New DataTable
        'na retaguarda em atualizações novas
        If wc_tipoacesso = "D" Then
            'Local
            Try
                exibir_aguardando()
                tb = WebServiceLocal.frmNFE_EmissorDetalhadoSimNao(wn_wregcliente, wn_codigoloja, wl_detalhado)

            Catch ex As Exception
                vf = False
            Finally
                ' Finally closes the waiting indicator whether the call succeeds or throws.
                fechar_aguardando()
            End Try
        Else
            'Internet
            Try
                exibir_aguardando()
                Dim wsser_Externo As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsser_Externo = criar_obj_web(0)
                tb = wsser_Externo.frmNFE_EmissorDetalhadoSimNao(wn_wregcliente, wn_codigoloja, wl_detalhado)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not vf Then 'erro no servidor
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        ' The server reported a failure, so its own message is shown and nothing changes locally.
        If tb.Rows(0)("vf") = False Then 'retornou uma tabela, verificar tb.rows(0)("vf") = True
            erro_comum(tb.Rows(0)("mensagem"))
            Return False
        End If

        Return True

    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Cleared so the caller sees the dialog as cancelled.
        stNFE.confirma = False
        Me.Dispose()
    End Sub


End Class
