''' <summary>
''' Edits the NF-e issuer settings of one store: it loads the store's "loja" record and the
''' "nfe_regime" list, shows the issuer's name and address in a grid, and sends the edited values
''' back as an update. On load, the store code comes from the row selected on frmNFE_emissorlista.
''' carrega_dataset then fills tbEndereco and tbRegime and builds display rows through
''' retorna_linha_razao and retorna_linha_endereco, after which the controls are filled from row 0.
''' SimpleButton1 hands the selected row to frmEndereco through the shared
''' stEndereco/stEnderecoLinha. cmdSalvar packs the fields into a tabelas/campos pair and closes the
''' form only when the server reports success.
''' </summary>
Public Class frmNFE_emissor
    ''' <summary>
    ''' Holds the "loja" rows filtered by codigo = wn_codigoloja; row 0 feeds the controls and the
    ''' save.
    ''' </summary>
    Dim tbEndereco As New DataTable
    Dim tbRegime As New DataTable
    ''' <summary>
    ''' Must be set before carrega_dataset runs, because both loading paths filter the "loja" query
    ''' by it.
    ''' </summary>
    Dim wn_codigoloja As Integer
    Private Sub frmNFE_emissor_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Reads the store code from the row selected in the list form's grid, which is why this
        ' has to run before carrega_dataset.
        wn_codigoloja = frmNFE_emissorlista.tbLoja.Rows(wn_linhadev(frmNFE_emissorlista.GridView1))("codigo")
        ' On failure the form is disposed and loading stops, so the reads of tbEndereco.Rows(0)
        ' below never run against an empty table.
        If carrega_dataset() = False Then Me.Dispose() : Exit Sub
        ' Only the VELMEREX user can change the company code and the access key.
        If stUsuario.descricao = "VELMEREX" Then fraVelmerex.Enabled = True Else fraVelmerex.Enabled = False
        Dim row As DataRow = tbEndereco.Rows(0)
        cmbRegime.EditValue = row("cod_regime")
        txtFone.Text = CStr(row("fone"))
        ' The spin editors take Decimal values, so the numeric columns are converted with CDec.
        spUltimaNota.Value = CDec(row("ultimanota"))
        spSerie.Value = CDec(row("serie"))
        spEmpresa.Value = CDec(row("codigoempresa"))
        txtChaveAcesso.Text = CStr(row("chaveacesso"))

    End Sub
    ''' <summary>
    ''' Returns True only when both tables arrived with rows. Any exception closes the waiting
    ''' indicator, shows its message and returns False, so the caller has a single flag to test.
    ''' </summary>
    Function carrega_dataset() As Boolean
        tbEndereco.Rows.Clear()
        tbRegime.Rows.Clear()
        Try
            exibir_aguardando()
            ' An access type of "D" uses WebServiceLocal; any other value uses the SOAP client
            ' from criar_obj_web(0). Both branches make the same two calls with the same
            ' arguments.
            If wc_tipoacesso = "D" Then
                tbEndereco = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "loja", "codigo", "codigo", wn_codigoloja)
                tbRegime = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "nfe_regime", "codigo")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The instance created by New on the line above is replaced here by the cast
                ' result of criar_obj_web(0).
                ws = CType(criar_obj_web(0), webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient)
                tbEndereco = ws.carrega_cadastro_padrao_int(wn_wregcliente, "loja", "codigo", "codigo", wn_codigoloja)
                tbRegime = ws.carrega_cadastro_padrao(wn_wregcliente, "nfe_regime", "codigo")
            End If
            fechar_aguardando()
            ' Or evaluates both checks, and either table being empty counts as a load failure.
            If tb_Vazia(tbEndereco) Or tb_Vazia(tbRegime) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            NferegimeBindingSource.DataSource = tbRegime
            DsNFE.endereco_exibe.Rows.Clear()
            For I As Integer = 0 To tbEndereco.Rows.Count - 1
                DsNFE.endereco_exibe.Rows.Add()
                With DsNFE.endereco_exibe.Rows(I)
                    .Item("razao") = retorna_linha_razao(I, 2)
                    .Item("endereco") = retorna_linha_endereco(I)
                End With
            Next
            ' Marks the freshly built display rows as unchanged.
            DsNFE.endereco_exibe.AcceptChanges()
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Returns the trimmed razaonfe. If that is blank, it returns "" and adds no documents. With
    ''' wn_pessoa = 2 it appends CNPJ/IE; any other value appends CPF/RG. Example: razaonfe " ACME
    ''' ", cnpj "123", ie "" gives "ACME" + newline + "CNPJ: 123". The emptiness tests use trimmed
    ''' values, but the appended values are not trimmed.
    ''' </summary>
    Function retorna_linha_razao(wn_linha As Integer, wn_pessoa As Integer) As String
        retorna_linha_razao = Trim(CStr(tbEndereco.Rows(wn_linha)("razaonfe")))
        If retorna_linha_razao <> "" Then
            With tbEndereco.Rows(wn_linha)
                If wn_pessoa = 2 Then
                    If Trim(CStr(.Item("cnpj"))) <> "" And Trim(CStr(.Item("ie"))) <> "" Then
                        retorna_linha_razao = retorna_linha_razao & vbNewLine & "CNPJ: " & .Item("cnpj") & "  -  IE: " & .Item("ie") 'Concat CNPJ\IE para exibir no grid de endereços da Pessoa
                    Else
                        If Trim(CStr(.Item("cnpj"))) <> "" Then
                            retorna_linha_razao = retorna_linha_razao & vbNewLine & "CNPJ: " & .Item("cnpj") 'Concat CNPJ para exibir no grid de endereços da Pessoa
                        Else
                            If Trim(CStr(.Item("ie"))) <> "" Then retorna_linha_razao = retorna_linha_razao & vbNewLine & "IE: " & .Item("ie")  'Concat IE para exibir no grid de endereços da Pessoa
                        End If
                    End If
                Else
                    If Trim(CStr(.Item("cpf"))) <> "" And Trim(CStr(.Item("rg"))) <> "" Then
                        retorna_linha_razao = retorna_linha_razao & vbNewLine & "CPF: " & .Item("cpf") & "  -  RG: " & .Item("rg") 'Concat CPF\RG para exibir no grid de endereços da Pessoa
                    Else
                        If Trim(CStr(.Item("cpf"))) <> "" Then
                            retorna_linha_razao = retorna_linha_razao & vbNewLine & "CPF: " & .Item("cpf") 'Concat CPF para exibir no grid de endereços da Pessoa
                        Else
                            If Trim(CStr(.Item("rg"))) <> "" Then retorna_linha_razao = retorna_linha_razao & vbNewLine & "RG: " & .Item("rg")  'Concat RG para exibir no grid de endereços da Pessoa
                        End If
                    End If
                End If
            End With
        End If
    End Function
    ''' <summary>
    ''' Returns "" when logradouro is blank. Otherwise it builds three lines: the street with type,
    ''' number and complement; then neighbourhood, city and state; then CEP and IBGE code. The final
    ''' Trim strips only the outer whitespace.
    ''' </summary>
    Function retorna_linha_endereco(wn_linha As Integer) As String
        retorna_linha_endereco = ""
        With tbEndereco.Rows(wn_linha)
            If Trim(CStr(.Item("logradouro"))) <> "" Then
                retorna_linha_endereco = Trim(Trim(CStr(.Item("tipologradouro"))) & " " & Trim(CStr(.Item("logradouro"))) & " " & Trim(CStr(.Item("numero"))) & " " & Trim(CStr(.Item("complemento"))))
                retorna_linha_endereco = retorna_linha_endereco & vbNewLine & Trim(CStr(.Item("bairro"))) & " " & Trim(CStr(.Item("cidade"))) & " " & Trim(CStr(.Item("estado")))
                retorna_linha_endereco = retorna_linha_endereco & vbNewLine & "CEP: " & Trim(CStr(.Item("cep"))) & "  Código IBGE: " & .Item("cidadeibge")  'Concat CEP para exibir no grid de endereços da Pessoa
            End If
        End With
        retorna_linha_endereco = Trim(retorna_linha_endereco)
    End Function
    ''' <summary>
    ''' Opens frmEndereco in edit mode ("A") for the selected address row and refreshes that grid
    ''' row only when the dialog sets confirma.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If linha_valida(GridView4) = False Then Exit Sub
        With stEndereco
            .operacao = "A"
            .confirma = False
            .mostrartipo = True
        End With
        ' DataRow is a reference type, so stEnderecoLinha points at the same row that stays in
        ' tbEndereco.
        stEnderecoLinha = tbEndereco.Rows(wn_linhadev(GridView4))
        ' The name passed to the dialog always comes from row 0, whichever row is selected:
        ' razaonfe, or razao when razaonfe is blank.
        If Trim(CStr(tbEndereco.Rows(0).Item("razaonfe"))) <> "" Then
            stEndereco.razao = Trim(CStr(tbEndereco.Rows(0).Item("razaonfe")))
        Else
            stEndereco.razao = Trim(CStr(tbEndereco.Rows(0).Item("razao")))
        End If
        stEndereco.pessoa = 2
        stEndereco.form = Me.Name
        frmEndereco.ShowDialog()
        ' Rebuilds the display text from tbEndereco at the same index, so whatever the row now
        ' holds is shown.
        If stEndereco.confirma = True Then
            With DsNFE.endereco_exibe.Rows(wn_linhadev(GridView4))
                .Item("razao") = retorna_linha_razao(wn_linhadev(GridView4), 2)
                .Item("endereco") = retorna_linha_endereco(wn_linhadev(GridView4))
            End With
        End If
    End Sub

    ''' <summary>
    ''' Builds one "update" entry for loja where codigo = wn_codigoloja, plus one campos row per
    ''' column. Address and document fields are copied from tbEndereco row 0; regime, phone, last
    ''' note, series, company code and key come from the controls. Int fields pass their value in
    ''' the numeric slot with ""; String fields pass 0 and their value in the text slot.
    ''' </summary>
    Private Sub cmdSalvar_Click(sender As Object, e As EventArgs) Handles cmdSalvar.Click
        If confirma("Salvar", "Pode salvar dados do emissor?") = False Then Exit Sub
        ' The trimmed key is written back to the textbox so the saved value matches what is
        ' displayed.
        txtChaveAcesso.Text = Trim(txtChaveAcesso.Text)
        Dim tbWEnvio As New DataTable("tabelas")
        Dim tbWEnvioCampos As New DataTable("campos")
        tabelas_IUD_criar(tbWEnvio, tbWEnvioCampos) ' Criar schema da Tabela tbWenvio
        tabelas_IUD_inserirtabela(tbWEnvio, "update", "loja", "codigo", wn_codigoloja)
        With tbEndereco.Rows(0)
            tabelas_IUD_inserircampo(tbWEnvioCampos, "loja", "cod_regime", "Int", CInt(cmbRegime.EditValue), Today, "", 0, False)
            tabelas_IUD_inserircampo(tbWEnvioCampos, "loja", "razaonfe", "String", 0, Today, CStr(.Item("razaonfe")), 0, False)
            tabelas_IUD_inserircampo(tbWEnvioCampos, "loja", "cnpj", "String", 0, Today, CStr(.Item("cnpj")), 0, False)
            tabelas_IUD_inserircampo(tbWEnvioCampos, "loja", "ie", "String", 0, Today, CStr(.Item("ie")), 0, False)
            tabelas_IUD_inserircampo(tbWEnvioCampos, "loja", "cpf", "String", 0, Today, CStr(.Item("cpf")), 0, False)
            tabelas_IUD_inserircampo(tbWEnvioCampos, "loja", "rg", "String", 0, Today, CStr(.Item("rg")), 0, False)
            tabelas_IUD_inserircampo(tbWEnvioCampos, "loja", "cep", "String", 0, Today, CStr(.Item("cep")), 0, False)
            tabelas_IUD_inserircampo(tbWEnvioCampos, "loja", "tipologradouro", "String", 0, Today, CStr(.Item("tipologradouro")), 0, False)
            tabelas_IUD_inserircampo(tbWEnvioCampos, "loja", "logradouro", "String", 0, Today, CStr(.Item("logradouro")), 0, False)
            tabelas_IUD_inserircampo(tbWEnvioCampos, "loja", "numero", "String", 0, Today, CStr(.Item("numero")), 0, False)
            tabelas_IUD_inserircampo(tbWEnvioCampos, "loja", "complemento", "String", 0, Today, CStr(.Item("complemento")), 0, False)
            tabelas_IUD_inserircampo(tbWEnvioCampos, "loja", "bairro", "String", 0, Today, CStr(.Item("bairro")), 0, False)
            tabelas_IUD_inserircampo(tbWEnvioCampos, "loja", "cidade", "String", 0, Today, CStr(.Item("cidade")), 0, False)
            tabelas_IUD_inserircampo(tbWEnvioCampos, "loja", "estado", "String", 0, Today, CStr(.Item("estado")), 0, False)
            tabelas_IUD_inserircampo(tbWEnvioCampos, "loja", "cidadeibge", "Int", CInt(.Item("cidadeibge")), Today, "", 0, False)
            tabelas_IUD_inserircampo(tbWEnvioCampos, "loja", "email", "String", 0, Today, CStr(.Item("email")), 0, False)
            tabelas_IUD_inserircampo(tbWEnvioCampos, "loja", "fone", "String", 0, Today, Trim(txtFone.Text), 0, False)
            tabelas_IUD_inserircampo(tbWEnvioCampos, "loja", "ultimanota", "Int", spUltimaNota.Value, Today, "", 0, False)
            tabelas_IUD_inserircampo(tbWEnvioCampos, "loja", "serie", "Int", spSerie.Value, Today, "", 0, False)
            tabelas_IUD_inserircampo(tbWEnvioCampos, "loja", "codigoempresa", "Int", spEmpresa.Value, Today, "", 0, False)
            tabelas_IUD_inserircampo(tbWEnvioCampos, "loja", "chaveacesso", "String", 0, Today, txtChaveAcesso.Text, 0, False)
        End With
        ' Becomes False only when the service call throws. The exception itself is discarded and a
        ' generic connection message is shown instead.
        Dim vc_ok As Boolean = True
        Dim tbRetorno As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbRetorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbWEnvio, tbWEnvioCampos, "", "", 0) ' De repente se você entrar em outra empresa durante o processamento pode ocorrer erro de foreign key por isso tem que desconsiderar o cod_empresa
            Catch ex As Exception
                vc_ok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wq_web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wq_web = CType(criar_obj_web(0), webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient)
                tbRetorno = wq_web.atualizar_tabelas_padrao(wn_wregcliente, tbWEnvio, tbWEnvioCampos, "", "", 0) ' De repente se você entrar em outra empresa durante o processamento pode ocorrer erro de foreign key por isso tem que desconsiderar o cod_empresa
            Catch ex As Exception
                vc_ok = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If vc_ok = False Then mensagem("Atenção!", "Não foi possível conectar Servidor.") : Exit Sub
        ' The server reports its result in row 0: when vf is False its mensagem is shown and the
        ' form stays open for another try.
        If tbRetorno.Rows(0)("vf") = False Then erro_comum(CStr(tbRetorno.Rows(0)("mensagem"))) : Exit Sub
        ' The form closes only after a successful save.
        Me.Dispose()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Closes the form without sending anything to the server.
        Me.Dispose()
    End Sub
End Class
