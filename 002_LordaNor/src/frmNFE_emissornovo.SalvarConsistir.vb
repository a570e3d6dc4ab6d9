' Saves and validates the NFC-e issuer settings edited in this form, and handles its toolbar and
' panel buttons. Saving runs consiste_campos first, then asks for confirmation, builds the INI
' text, packs the form into an "envioloja" table and an "enviodetalhe" table, and sends both to
' the server. The server is reached either through WebServiceLocal directly when wc_tipoacesso is
' "D", or through the SOAP client from criar_obj_web(0). tbEndereco row 0, tbNFCeDetalhada and the
' shared stEndereco and stCertidicadoDigital structures link the handlers: the dialogs fill them
' and the save reads them back. The per-station detail list can be loaded from recent cash
' sessions or from the licence service, and only into an empty list.
Imports DevExpress.XtraBars
Imports System.ServiceModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid


Partial Public Class frmNFE_emissornovo
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each early exit leaves the form open with nothing sent: failed validation, a declined
    ''' confirmation, an INI error, a connection failure or a server refusal. Only a server reply
    ''' with vf True disposes the form.
    ''' </summary>
    Private Sub cmdSalvar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdSalvar.ItemClick
        If Not consiste_campos() Then Exit Sub

        If Not confirma("Salvar", "Pode salvar dados do emissor?") Then Exit Sub

        ' retornaINI_preenchido signals failure with the literal "ERRO". No message is shown here,
        ' so any user feedback for that case has to come from that function.
        Dim wcini As String = retornaINI_preenchido()

        If wcini = "ERRO" Then Exit Sub

        ' A single-row table carries every issuer setting to frmNFE_AtualizarEmissor. Column names
        ' and types have to match what the server reads, so adding, renaming or retyping a column
        ' changes the wire contract.
        Dim tbenvioloja As New DataTable("envioloja")
        tbenvioloja.Columns.Add("cfop", GetType(String))
        tbenvioloja.Columns.Add("icms_cst", GetType(String))
        tbenvioloja.Columns.Add("icms_aliquota", GetType(Single))
        tbenvioloja.Columns.Add("pis_cst", GetType(String))
        tbenvioloja.Columns.Add("pis_aliquota", GetType(Single))
        tbenvioloja.Columns.Add("cofins_cst", GetType(String))
        tbenvioloja.Columns.Add("cofins_aliquota", GetType(Single))
        tbenvioloja.Columns.Add("cfopST", GetType(String))
        tbenvioloja.Columns.Add("icms_cstST", GetType(String))
        tbenvioloja.Columns.Add("icms_aliquotaST", GetType(Single))
        tbenvioloja.Columns.Add("pis_cstST", GetType(String))
        tbenvioloja.Columns.Add("pis_aliquotaST", GetType(Single))
        tbenvioloja.Columns.Add("cofins_cstST", GetType(String))
        tbenvioloja.Columns.Add("cofins_aliquotaST", GetType(Single))
        tbenvioloja.Columns.Add("bloqueiavenda", GetType(String))
        tbenvioloja.Columns.Add("obsSAT", GetType(String))
        tbenvioloja.Columns.Add("cod_regime", GetType(Integer))
        tbenvioloja.Columns.Add("razaonfe", GetType(String))
        tbenvioloja.Columns.Add("cnpj", GetType(String))
        tbenvioloja.Columns.Add("ie", GetType(String))
        tbenvioloja.Columns.Add("cpf", GetType(String))
        tbenvioloja.Columns.Add("rg", GetType(String))
        tbenvioloja.Columns.Add("cep", GetType(String))
        tbenvioloja.Columns.Add("tipologradouro", GetType(String))
        tbenvioloja.Columns.Add("logradouro", GetType(String))
        tbenvioloja.Columns.Add("numero", GetType(String))
        tbenvioloja.Columns.Add("complemento", GetType(String))
        tbenvioloja.Columns.Add("bairro", GetType(String))
        tbenvioloja.Columns.Add("cidade", GetType(String))
        tbenvioloja.Columns.Add("estado", GetType(String))
        tbenvioloja.Columns.Add("cidadeibge", GetType(Integer))
        tbenvioloja.Columns.Add("email", GetType(String))
        tbenvioloja.Columns.Add("fone", GetType(String))
        tbenvioloja.Columns.Add("ultimanota", GetType(Integer))
        tbenvioloja.Columns.Add("serie", GetType(Integer))
        tbenvioloja.Columns.Add("codigoempresa", GetType(Integer))
        tbenvioloja.Columns.Add("chaveacesso", GetType(String))
        tbenvioloja.Columns.Add("alteroucertificado", GetType(Boolean))
        tbenvioloja.Columns.Add("idcsc", GetType(String))
        tbenvioloja.Columns.Add("csc", GetType(String))
        tbenvioloja.Columns.Add("linkqrcode", GetType(String))
        tbenvioloja.Columns.Add("ibgeUF", GetType(Integer))
        tbenvioloja.Columns.Add("dadosPFX", GetType(String))
        tbenvioloja.Columns.Add("senhaPFX", GetType(String))
        tbenvioloja.Columns.Add("senhaPFXcrypto", GetType(String))
        tbenvioloja.Columns.Add("validadePFX", GetType(String))
        tbenvioloja.Columns.Add("NFCeDetalhada", GetType(Integer))
        tbenvioloja.Columns.Add("arquivoINI", GetType(String))
        tbenvioloja.Columns.Add("codigo", GetType(Integer))

        ' Only one row is ever added, and the With block below fills it through Rows(0).
        tbenvioloja.Rows.Add()

        With tbenvioloja.Rows(0)
            .Item("cfop") = txtcfop.Text
            .Item("icms_cst") = txticms_cst.Text
            ' NumericEdit values go into Single columns, so a decimal rate such as 18.00 is stored
            ' as the Single 18.
            .Item("icms_aliquota") = txticms_aliquota.Value
            .Item("pis_cst") = txtpis_cst.Text
            .Item("pis_aliquota") = txtpis_aliquota.Value
            .Item("cofins_cst") = txtcofins_cst.Text
            .Item("cofins_aliquota") = txtcofins_aliquota.Value
            .Item("cfopST") = txtcfopst.Text
            .Item("icms_cstST") = txticms_cstST.Text
            .Item("icms_aliquotaST") = txticms_aliquotaST.Value
            .Item("pis_cstST") = txtpis_cstST.Text
            .Item("pis_aliquotaST") = txtpis_aliquotaST.Value
            .Item("cofins_cstST") = txtcofins_cstST.Text
            .Item("cofins_aliquotaST") = txtcofins_aliquotaST.Value
            .Item("obsSAT") = txtobsSAT.Text
            ' cmbRegime.EditValue is stored as it is into an Integer column. A null or non-numeric
            ' edit value would fail the conversion at this point.
            .Item("cod_regime") = cmbRegime.EditValue
            ' Identity and address fields come from the first row of tbEndereco, not from the
            ' visible grid. consiste_campos only checks that DsNFE.endereco_exibe is not empty
            ' before this runs.
            .Item("razaonfe") = tbEndereco.Rows(0)("razaonfe")
            .Item("cnpj") = tbEndereco.Rows(0)("cnpj")
            .Item("ie") = tbEndereco.Rows(0)("ie")
            .Item("cpf") = tbEndereco.Rows(0)("cpf")
            .Item("rg") = tbEndereco.Rows(0)("rg")
            .Item("cep") = tbEndereco.Rows(0)("cep")
            .Item("tipologradouro") = tbEndereco.Rows(0)("tipologradouro")
            .Item("logradouro") = tbEndereco.Rows(0)("logradouro")
            .Item("numero") = tbEndereco.Rows(0)("numero")
            .Item("complemento") = tbEndereco.Rows(0)("complemento")
            .Item("bairro") = tbEndereco.Rows(0)("bairro")
            .Item("cidade") = tbEndereco.Rows(0)("cidade")
            .Item("estado") = tbEndereco.Rows(0)("estado")
            .Item("cidadeibge") = tbEndereco.Rows(0)("cidadeibge")
            .Item("email") = tbEndereco.Rows(0)("email")
            ' The phone is taken from its own text box and trimmed here, unlike the other address
            ' fields, which are copied raw from tbEndereco.
            .Item("fone") = Trim(txtFone.Text)
            .Item("ultimanota") = spUltimaNota.Value
            .Item("serie") = spSerie.Value
            ' Company code and access key are always sent as 0 and an empty string from this form.
            .Item("codigoempresa") = 0
            .Item("chaveacesso") = ""
            .Item("idcsc") = txtIDCSC.Text
            .Item("csc") = txtCSC.Text
            .Item("linkqrcode") = txtLinkProducao.Text
            ' The IBGE state code is obtained by passing tbEstado, the column names "sigla" and
            ' "codigoufibge", and the address's estado value to find_dataset_string_int.
            .Item("ibgeUF") = find_dataset_string_int(tbEstado, "sigla", "codigoufibge", tbEndereco.Rows(0)("estado"))
            .Item("alteroucertificado") = stCertidicadoDigital.alteroucertificado
            ' Certificate data, passwords and validity are filled only when stCertidicadoDigital
            ' reports a changed certificate. Otherwise they are blanked and the validity is set to
            ' today, while alteroucertificado False travels alongside them.
            If stCertidicadoDigital.alteroucertificado Then
                .Item("dadosPFX") = stCertidicadoDigital.dados
                .Item("senhaPFX") = stCertidicadoDigital.senha
                .Item("senhaPFXcrypto") = stCertidicadoDigital.senhacrypto
                .Item("validadePFX") = stCertidicadoDigital.validade
            Else
                .Item("dadosPFX") = ""
                .Item("senhaPFX") = ""
                .Item("senhaPFXcrypto") = ""
                .Item("validadePFX") = Today
            End If
            'se for o caso, verifiquei que cadastrou esquema, então será detalhada
            If tbNFCeDetalhada.Rows.Count <> 0 Then
                .Item("NFCeDetalhada") = True
            Else
                .Item("NFCeDetalhada") = False
            End If
            .Item("arquivoINI") = wcini
            .Item("codigo") = wn_codigoloja
        End With

        ' AcceptChanges marks the filled row Unchanged before the table is passed to the service.
        tbenvioloja.AcceptChanges()

        Dim tbenviodetalhe As New DataTable("enviodetalhe")
        tbenviodetalhe.Columns.Add("cod_loja", GetType(Integer))
        tbenviodetalhe.Columns.Add("estacao", GetType(String))
        tbenviodetalhe.Columns.Add("cod_lojaesquema", GetType(Integer))

        Dim I As Integer

        ' The detail table starts empty, so the row added on each pass has index I. Every station
        ' row becomes one detail row tagged with the current store code.
        For I = 0 To tbNFCeDetalhada.Rows.Count - 1
            With tbNFCeDetalhada.Rows(I)
                tbenviodetalhe.Rows.Add()
                tbenviodetalhe.Rows(I)("cod_loja") = wn_codigoloja
                tbenviodetalhe.Rows(I)("estacao") = .Item("estacao")
                tbenviodetalhe.Rows(I)("cod_lojaesquema") = .Item("cod_lojaesquema")
            End With
        Next

        tbenviodetalhe.AcceptChanges()

        Dim vh As Boolean = True

        Dim tb As New DataTable

        ' Both branches call the same operation with the same arguments; only the transport
        ' differs. Any exception, including a timeout, is reduced to vh = False, and Finally
        ' closes the wait indicator on both paths.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = WebServiceLocal.frmNFE_AtualizarEmissor(wn_wregcliente, tbenvioloja, tbenviodetalhe)
            Catch ex As Exception
                vh = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim webNV As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client actually used is the one returned by criar_obj_web(0), which replaces
                ' the instance created on the line above.
                webNV = criar_obj_web(0)
                tb = webNV.frmNFE_AtualizarEmissor(wn_wregcliente, tbenvioloja, tbenviodetalhe)
            Catch ex As Exception
                vh = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If vh = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The service answers with a one-row table. Column vf is the success flag and mensagem
        ' holds the error text that is shown when vf is False.
        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))
            Exit Sub
        End If

        Me.Dispose()

    End Sub
    ''' <summary>
    ''' Returns False after showing the first failing rule's message, so the user sees one problem
    ''' at a time. As a side effect, the code and CSC text boxes are trimmed in place.
    ''' </summary>
    Public Function consiste_campos() As Boolean

        ' PostEditor commits any cell still being edited in the two grids, so the checks below and
        ' the save see the typed value.
        GridView1.PostEditor()
        GridView4.PostEditor()

        If DsNFE.endereco_exibe.Rows.Count = 0 Then
            mensagem("Atenção!", "Razão Social e CNPJ devem ser cadastrados.")
            Return False
        End If

        txtcfop.Text = Trim(txtcfop.Text)
        txticms_cst.Text = Trim(txticms_cst.Text)
        txtpis_cst.Text = Trim(txtpis_cst.Text)
        txtcofins_cst.Text = Trim(txtcofins_cst.Text)
        txtcfopst.Text = Trim(txtcfopst.Text)
        txticms_cstST.Text = Trim(txticms_cstST.Text)
        txtpis_cstST.Text = Trim(txtpis_cstST.Text)
        txtcofins_cstST.Text = Trim(txtcofins_cstST.Text)
        txtIDCSC.Text = Trim(txtIDCSC.Text)
        txtCSC.Text = Trim(txtCSC.Text)
        txtLinkProducao.Text = txtLinkProducao.Text
        txtobsSAT.Text = Trim(txtobsSAT.Text)

        ' A CFOP must be exactly four characters after trimming: "5102" passes and "510" fails.
        ' The characters themselves are not checked to be digits.
        If Len(txtcfop.Text) <> 4 Then
            mensagem("Atenção!", "CFOP inválida.")
            Return False
        End If

        If txticms_cst.Text = "" Then
            mensagem("Atenção!", "CST do ICMS inválido.")
            Return False
        End If

        If txtpis_cst.Text = "" Then
            mensagem("Atenção!", "CST do PIS inválido.")
            Return False
        End If

        If txtcofins_cst.Text = "" Then
            mensagem("Atenção!", "CST do Cofins inválido.")
            Return False
        End If

        ' The ST group is optional. Leaving CFOP ST empty skips every ST check, but once it is
        ' filled, it must be four characters and all three ST CSTs become required.
        If txtcfopst.Text <> "" Then
            If Len(txtcfopst.Text) <> 4 Then
                mensagem("Atenção!", "CFOP ST inválida.")
                Return False
            End If
            If txticms_cstST.Text = "" Then
                mensagem("Atenção!", "CST ST do ICMS inválido.")
                Return False
            End If
            If txtpis_cstST.Text = "" Then
                mensagem("Atenção!", "CST ST do PIS inválido.")
                Return False
            End If
            If txtcofins_cstST.Text = "" Then
                mensagem("Atenção!", "CST ST do Cofins inválido.")
                Return False
            End If
        End If

        ' When the address row is flagged as detailed, at least one station row is required.
        ' Otherwise any station rows present must each have a scheme code that is neither DBNull
        ' nor 0.
        If tbEndereco.Rows(0)("nfceDetalhada") = True Then
            If tbNFCeDetalhada.Rows.Count = 0 Then
                mensagem("Atenção!", "Informe a configuração de Emissor Detalhado.")
                Return False
            End If
        Else
            Dim I As Integer
            For I = 0 To tbNFCeDetalhada.Rows.Count - 1
                With tbNFCeDetalhada.Rows(I)
                    ' DBNull is tested first because comparing DBNull with 0 on the next check
                    ' would raise an exception instead of returning False.
                    If IsDBNull(.Item("cod_lojaesquema")) Then
                        mensagem("Atenção!", "Configuração de Emissor Detalhado inválida.")
                        Return False
                    End If

                    If .Item("cod_lojaesquema") = 0 Then
                        mensagem("Atenção!", "Configuração de Emissor Detalhado inválida.")
                        Return False
                    End If
                End With
            Next
        End If

        Return True

    End Function

    ''' <summary>
    ''' Opens the shared address dialog in edit mode ("A") for the row focused in GridView4. It then
    ''' refreshes that grid row's summary text only if the dialog set stEndereco.confirma.
    ''' </summary>
    Private Sub cmdEmitente_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdEmitente.ItemClick

        If Not linha_valida(GridView4) Then Exit Sub

        'endereco

        stEndereco.operacao = "A"
        ' confirma is reset before the dialog opens, so closing the dialog without confirming
        ' leaves it False and skips the refresh below.
        stEndereco.confirma = False
        stEndereco.mostrartipo = True

        stEnderecoLinha = (tbEndereco.Rows(wn_linhadev(GridView4)))

        ' The NFe company name is preferred, and the general company name is used only when
        ' razaonfe is blank after trimming.
        If Trim(tbEndereco.Rows(0)("razaonfe")) <> "" Then
            stEndereco.razao = Trim(tbEndereco.Rows(0)("razaonfe"))
        Else
            stEndereco.razao = Trim(tbEndereco.Rows(0)("razao"))
        End If

        stEndereco.pessoa = 2
        stEndereco.form = Me.Name
        frmEndereco.ShowDialog()

        If stEndereco.confirma Then
            ' The same focused index, wn_linhadev(GridView4), picks both the display row and the
            ' source row for the helpers. This keeps endereco_exibe and tbEndereco aligned by
            ' position.
            With DsNFE.endereco_exibe.Rows(wn_linhadev(GridView4))
                .Item("razao") = retorna_linha_razao(wn_linhadev(GridView4), 2)
                .Item("endereco") = retorna_linha_endereco(wn_linhadev(GridView4))
            End With
        End If

    End Sub

    Private Sub cmdCertificado_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdCertificado.ItemClick

        If DsNFE.endereco_exibe.Rows.Count = 0 Then
            mensagem("Atenção!", "Razão Social e CNPJ devem ser cadastrados antes de incluir o Certificado Digital.")
            Exit Sub
        End If

        ' The shared certificate state is reset before frmNFE_Certificado opens, so a cancelled
        ' dialog leaves confirma False and no leftover data from an earlier run. The registered
        ' CNPJ is given to the dialog from the address row.
        stCertidicadoDigital.confirma = False
        stCertidicadoDigital.cnpjcertificado = ""
        stCertidicadoDigital.cnpjcadastro = tbEndereco.Rows(0)("cnpj")
        stCertidicadoDigital.validade = Today
        stCertidicadoDigital.dados = ""
        stCertidicadoDigital.senha = ""
        frmNFE_Certificado.ShowDialog()

        If Not stCertidicadoDigital.confirma Then Exit Sub

        lblCertificado.ForeColor = Color.Black
        ' Format "d" shows the validity in the current culture's short date pattern.
        lblCertificado.Text = "Certificado válido até " & Format(stCertidicadoDigital.validade, "d")

    End Sub

    Private Sub cmdSairTela_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdSairTela.ItemClick

        If Not confirma("Sair", "Deseja sair sem salvar ?") Then Exit Sub

        ' Dispose closes the form without sending anything; unsaved edits are discarded.
        Me.Dispose()

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        ' Refuses to overwrite an existing station list; the user has to clear it first with
        ' cmdLimpar.
        If tbNFCeDetalhada.Rows.Count <> 0 Then
            mensagem("Atenção!", "É necessário limpar as configurações para carregar os caixas.")
            Exit Sub
        End If

        'First, create your tables
        Dim dateParam = Today.AddDays(-35)
        Dim sqlTables As New DataTable("tabelas")
        Dim sqlfields As New DataTable("campos")
        Dim sqlJoins As New DataTable("join")
        Dim sqlWheres As New DataTable("where")
        Dim sqlOrder As New DataTable("order")
        Dim sqlGroupby As New DataTable("group")

        ' These tables describe a SELECT for select_tabelas_padrao_unica: venda_caixa filtered by
        ' store code and opening date. It is grouped and ordered by estacao, so each station comes
        ' back once, in sorted order.
        tabelas_SELECT_criar(sqlTables, sqlfields, sqlJoins, sqlWheres, sqlOrder, sqlGroupby)
        'add tables
        tabelas_SELECT_inserirtabela(sqlTables, "venda_caixa", "venda_caixa", 0)

        'fields
        tabelas_SELECT_inserircampos(sqlfields, "venda_caixa", "venda_caixa.estacao")
        tabelas_SELECT_inserirwhere(sqlWheres, "venda_caixa", "venda_caixa.cod_loja", "Int", wn_codigoloja, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(sqlWheres, "venda_caixa", "venda_caixa.dtabre", "Date", 0, dateParam, "", 0, False, ">=")
        tabelas_SELECT_inserirgroup(sqlGroupby, "venda_caixa", "venda_caixa.estacao")


        tabelas_SELECT_inserirorder(sqlOrder, "venda_caixa", "venda_caixa.estacao")

        tbcaixas.Rows.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbcaixas = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, sqlTables, sqlfields, sqlWheres, sqlJoins, sqlOrder, sqlGroupby)
            Else
                Dim webNV As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webNV = criar_obj_web(0)
                tbcaixas = webNV.select_tabelas_padrao_unica(wn_wregcliente, sqlTables, sqlfields, sqlWheres, sqlJoins, sqlOrder, sqlGroupby)
            End If
            fechar_aguardando()

            ' An empty result is treated as a server failure, and in that case tbNFCeDetalhada
            ' keeps its current rows.
            If tb_Vazia(tbcaixas) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If

            'coloca na tabela
            tbNFCeDetalhada.Rows.Clear()

            Dim I As Integer

            For I = 0 To tbcaixas.Rows.Count - 1
                With tbcaixas.Rows(I)
                    tbNFCeDetalhada.Rows.Add()
                    tbNFCeDetalhada.Rows(I)("estacao") = .Item("estacao")
                End With
            Next

            tbNFCeDetalhada.AcceptChanges()


        Catch ex As Exception
            ' This handler has no Finally, so the wait indicator is closed here on error, as it is
            ' after the call on success.
            fechar_aguardando()
            erro_comum(ex.Message)
            Exit Sub
        End Try

    End Sub

    Private Sub cmdLimpar_Click(sender As Object, e As EventArgs) Handles cmdLimpar.Click

        If Not confirma("Limpar", "Deseja limpar configurações de Emissão Detalhada ?") Then Exit Sub

        ' AcceptChanges right after Clear leaves the table empty with no pending changes.
        tbNFCeDetalhada.Rows.Clear()
        tbNFCeDetalhada.AcceptChanges()


    End Sub

    Private Sub GroupControl15_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl15.CustomButtonClick

        ' The certificate viewer opens only when row 0 of tbEndereco holds certificate data.
        ' DBNull is checked before the empty-string comparison, which would otherwise meet a
        ' DBNull value.
        With tbEndereco.Rows(0)
            If IsDBNull(.Item("dadosPFX")) Then
                mensagem("Atenção!", "Certificado não possui dados.")
                Exit Sub
            End If
            If .Item("dadosPFX") = "" Then
                mensagem("Atenção!", "Certificado não possui dados.")
                Exit Sub
            End If
        End With

        frmNFE_VerDadosCertificado.ShowDialog()


    End Sub

    Private Sub fraBase_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraBase.CustomButtonClick

        ' Sends a single update of nfce_parametros.baseini with the text from txtBase through
        ' atualizar_tabelas_padrao. The reply is checked with the same vf/mensagem contract used
        ' by the save.
        If Not confirma("Atualizar", "Deseja atualizar a base INI?") Then Exit Sub

        Dim sqlTables As New DataTable("tabelas")
        Dim sqlfields As New DataTable("campos")

        ' The descriptor names the "update" operation on nfce_parametros with one String field,
        ' baseini. Its value comes from txtBase.Text.
        tabelas_IUD_criar(sqlTables, sqlfields)
        tabelas_IUD_inserirtabela(sqlTables, "update", "nfce_parametros", "", 0)
        tabelas_IUD_inserircampo(sqlfields, "nfce_parametros", "baseini", "String", 0, Today, txtBase.Text, 0, True)

        Dim vh As Boolean = True

        Dim tb As New DataTable

        ' Like the save, each path turns any exception into vh = False, and Finally always closes
        ' the wait indicator.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, sqlTables, sqlfields, "", "", 0)
            Catch ex As Exception
                vh = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim webNV As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webNV = criar_obj_web(0)
                tb = webNV.atualizar_tabelas_padrao(wn_wregcliente, sqlTables, sqlfields, "", "", 0)
            Catch ex As Exception
                vh = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If vh = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))
            Exit Sub
        End If

        mensagem("Base INI", "Base atualizada com sucesso.")


    End Sub

    ''' <summary>
    ''' Loads the station list from the licence web service instead of from cash sessions. Like
    ''' SimpleButton1, it only loads into an empty list.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        '-------------------------------------------------------------------------------------------------------------------
        ' PEGAR ESTACOES DA VELMEREX PARA ATUALIZAR A BASE CASO EXISTA E APROVADA E ETC

        If tbNFCeDetalhada.Rows.Count <> 0 Then
            mensagem("Atenção!", "É necessário limpar as configurações para carregar os caixas.")
            Exit Sub
        End If

        Dim tbsenha As New DataTable()
        Try
            exibir_aguardando()
            Dim ws As New webAdmLordaNor.AdmServiceNVSoapClient
            ' The client's endpoint is replaced with the address held in wc_cnWebVelmerex before
            ' the call, so the configured binding is kept but the target comes from that variable.
            ws.Endpoint.Address = New EndpointAddress(wc_cnWebVelmerex)
            ' Licences are requested for the customer code in the first row of tbcontrole and the
            ' current store code.
            tbsenha = ws.webvelmerex_licencas_da_loja(tbcontrole.Rows(0)("codigocliente"), wn_codigoloja)

            'coloca na tabela
            tbNFCeDetalhada.Rows.Clear()

            Dim I As Integer

            For I = 0 To tbsenha.Rows.Count - 1
                With tbsenha.Rows(I)
                    ' Only licences with cod_tipo 4 that are approved, in use and not finalized
                    ' become stations. Rows that fail these tests are skipped.
                    If .Item("cod_tipo") = 4 And .Item("aprovada") = True And .Item("finalizada") = False And .Item("emuso") = True Then
                        tbNFCeDetalhada.Rows.Add()
                        tbNFCeDetalhada.Rows(tbNFCeDetalhada.Rows.Count - 1)("estacao") = .Item("estacao")
                    End If
                End With
            Next

            tbNFCeDetalhada.AcceptChanges()

        Catch ex As Exception
            ' Any failure, whether from the endpoint, the call or reading a missing column,
            ' produces the same generic message. The list may already be cleared if the failure
            ' happened after the Clear.
            fechar_aguardando()
            erro_comum("Não foi possível acessar o Servidor Velmerex.")
            Exit Sub
        Finally
            fechar_aguardando()
        End Try


    End Sub

End Class
