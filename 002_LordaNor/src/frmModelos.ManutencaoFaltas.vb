' Toolbar handlers for the model maintenance form. Most of them first check the grid with
' linha_valida and then find the matching tbmodelo row through wn_linhadev. They copy its code and
' description, plus the brand and gender descriptions looked up by code, into the shared stModelo
' structure, and then open a modal dialog that works from that shared state. Deleting a colour or
' size depends on a selection dialog filling stModeloCor or stTamanho, including a confirma flag
' and a count, before any database call. The stock report sends the grid's model codes to a local
' or web service, chosen by wc_tipoacesso. The result goes into DsImpressao.relatorio_faltas, and
' one of three report layouts is previewed.
Imports System.ComponentModel
Imports DevExpress.XtraBars
Imports DevExpress.Utils
Imports DevExpress.XtraReports.UI

Partial Public Class frmModelos
    Inherits DevExpress.XtraEditors.XtraForm


    'itens da toolbar 
    Private Sub cmdExcluirCor_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluirCor.ItemClick

        ' Leaves when linha_valida(GridView1) returns False. Every lookup below uses the position
        ' from wn_linhadev(GridView1), so this check has to come first.
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        Dim wo_row As DataRow
        ' The data comes from tbmodelo at the position wn_linhadev returns, not from the grid
        ' cells. Both this handler and the dialogs it opens depend on that mapping.
        wo_row = tbmodelo.Rows(wn_linhadev(GridView1))
        stModelo.cod_modelo = wo_row.Item("codigo")
        stModelo.descr_modelo = wo_row.Item("descricao")
        ' The model row stores brand and gender only as codes. find_dataset is given the lookup
        ' table, the key column, the result column and the code, so stModelo carries the
        ' descriptions for the dialog to display.
        stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", wo_row.Item("cod_marca"))
        stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", wo_row.Item("cod_genero"))
        wo_row = Nothing

        '*******************************************************************************
        'DEFINE MODELO - SELECIONA A COR A SER EXCLUIDA
        '*******************************************************************************
        stModeloCor.confirma = False
        ' confirma was set to False just before this call, so closing or cancelling the dialog
        ' without confirming leaves it False. The dialog also fills qtdecores, cod_modelocor and
        ' descr_cor, which are used below.
        frmSelecionaModeloCor.ShowDialog()
        If stModeloCor.confirma = False Then
            Exit Sub
        End If

        '*******************************************************************************
        'EXCLUIR A COR - REALIZA EXCLUSÃO DA COR NO BD
        '*******************************************************************************
        If stModeloCor.qtdecores = 1 Then
            ' A qtdecores of 1 means the chosen colour is the model's only one, so the delete is
            ' refused and the user is sent to model deletion instead. Any other count goes on to
            ' the delete.
            mensagem("Atenção!", "Última cor do Modelo não pode ser excluída. Utilize a rotina de Exclusão de Modelo.")
            Exit Sub
        End If

        ' The success message appears only when excluir_modelocor returns True. On False this
        ' handler shows nothing more.
        If excluir_modelocor(stModeloCor.cod_modelocor, stModeloCor.descr_cor) = True Then
            mensagem("Excluir Cor", "Exclusão efetuada com sucesso.")
        End If
    End Sub

    ''' <summary>
    ''' Works like the colour deletion, but with frmSelecionaTamanho and the shared stTamanho
    ''' structure.
    ''' </summary>
    Private Sub cmdExcluirTamanho_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluirTamanho.ItemClick

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        Dim wo_row As DataRow
        wo_row = tbmodelo.Rows(wn_linhadev(GridView1))
        stModelo.cod_modelo = wo_row.Item("codigo")
        stModelo.descr_modelo = wo_row.Item("descricao")
        stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", wo_row.Item("cod_marca"))
        stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", wo_row.Item("cod_genero"))
        wo_row = Nothing

        '*******************************************************************************
        'DEFINE MODELO - SELECIONA OTAMANHO A DEVER SER EXCLUIDO
        '*******************************************************************************
        stTamanho.confirma = False
        ' stTamanho.confirma was reset to False above, so only a confirmed selection gets past the
        ' next check. The dialog supplies codigo, descricao and qtdetamanhos.
        frmSelecionaTamanho.ShowDialog()
        If stTamanho.confirma = False Then
            Exit Sub
        End If

        '*******************************************************************************
        'EXCLUIR A TAMANHO - REALIZA EXCLUSÃO DA TAMANHO NO BD
        '*******************************************************************************
        If stTamanho.qtdetamanhos = 1 Then
            ' If qtdetamanhos is 1, removing the size would leave the model with none, so the
            ' request stops here.
            mensagem("Atenção!", "Último tamanho do Modelo não pode ser excluído. Utilize a rotina de Exclusão de Modelo.")
            Exit Sub
        End If

        ' The model code comes from stModelo, filled from the grid row above. The size code and
        ' description come from stTamanho, filled by the dialog.
        If excluir_tamanho(stModelo.cod_modelo, stTamanho.codigo, stTamanho.descricao) = True Then
            mensagem("Excluir Tamanho", "Exclusão efetuada com sucesso.")
        End If

    End Sub

    ''' <summary>
    ''' Opens colour editing only for active products. The dialog receives the model through
    ''' stModelo.
    ''' </summary>
    Private Sub cmdAcertoCor_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAcertoCor.ItemClick

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' This is checked before stModelo is filled, so an inactive product leaves stModelo
        ' holding whatever the previous handler stored.
        If tbmodelo.Rows(wn_linhadev(GridView1)).Item("ativo") = False Then
            mensagem("Atenção!", "Produto inativo não pode ser editado.")
            Exit Sub
        End If

        Dim wo_row As DataRow
        wo_row = tbmodelo.Rows(wn_linhadev(GridView1))
        stModelo.cod_modelo = wo_row.Item("codigo")
        stModelo.descr_modelo = wo_row.Item("descricao")
        stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", wo_row.Item("cod_marca"))
        stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", wo_row.Item("cod_genero"))
        wo_row = Nothing

        '*******************************************************************************
        'ABRIR FORMULÁRIO - ALTERAR COR
        '*******************************************************************************
        frmAlterarCor.ShowDialog()

    End Sub

    ''' <summary>
    ''' After the row check, this handler only shows a message and changes no state.
    ''' </summary>
    Private Sub cmdAtribuirCodigo_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAtribuirCodigo.ItemClick

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        mensagem("Atenção!", "Opção desativada. Para utilizar o EAN o fabricante, utilize a opção 'Atribuir EAN'.")

    End Sub

    ''' <summary>
    ''' Same gate as colour editing: a selected row is required and the product must be active.
    ''' </summary>
    Private Sub cmdAtribuirCodigoProprio_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAtribuirCodigoProprio.ItemClick

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        If tbmodelo.Rows(wn_linhadev(GridView1)).Item("ativo") = False Then
            mensagem("Atenção!", "Produto inativo não pode ser editado.")
            Exit Sub
        End If

        Dim wo_row As DataRow
        wo_row = tbmodelo.Rows(wn_linhadev(GridView1))
        stModelo.cod_modelo = wo_row.Item("codigo")
        stModelo.descr_modelo = wo_row.Item("descricao")
        stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", wo_row.Item("cod_marca"))
        stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", wo_row.Item("cod_genero"))
        stModelo.confirma = True
        wo_row = Nothing

        '*******************************************************************************
        'ABRIR FORMULÁRIO - ATRIBUIR CODIGO PRÓPRIO AO ÇOCAL
        '*******************************************************************************
        stProduto.tipoatribuir = "P"
        ' Before this dialog opens, stModelo.confirma has been set to True and
        ' stProduto.tipoatribuir to "P". The SKU and EAN handlers below set both values the same
        ' way before opening their own dialogs.
        frmAtribuirCodProprio.ShowDialog()

    End Sub

    ''' <summary>
    ''' Follows the same steps as the own-code handler, but opens frmAtribuirSKU.
    ''' </summary>
    Private Sub cmdSKU_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSKU.ItemClick

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        If tbmodelo.Rows(wn_linhadev(GridView1)).Item("ativo") = False Then
            mensagem("Atenção!", "Produto inativo não pode ser editado.")
            Exit Sub
        End If

        Dim wo_row As DataRow
        wo_row = tbmodelo.Rows(wn_linhadev(GridView1))
        stModelo.cod_modelo = wo_row.Item("codigo")
        stModelo.descr_modelo = wo_row.Item("descricao")
        stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", wo_row.Item("cod_marca"))
        stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", wo_row.Item("cod_genero"))
        stModelo.confirma = True
        wo_row = Nothing

        '*******************************************************************************
        'ABRIR FORMULÁRIO - ATRIBUIR SKU AO ÇOCAL
        '*******************************************************************************
        stProduto.tipoatribuir = "P"
        frmAtribuirSKU.ShowDialog()

    End Sub

    ''' <summary>
    ''' Follows the same steps as the own-code handler, but opens frmAtribuirEAN.
    ''' </summary>
    Private Sub cmdAtribuirEAN_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAtribuirEAN.ItemClick

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        If tbmodelo.Rows(wn_linhadev(GridView1)).Item("ativo") = False Then
            mensagem("Atenção!", "Produto inativo não pode ser editado.")
            Exit Sub
        End If

        Dim wo_row As DataRow
        wo_row = tbmodelo.Rows(wn_linhadev(GridView1))
        stModelo.cod_modelo = wo_row.Item("codigo")
        stModelo.descr_modelo = wo_row.Item("descricao")
        stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", wo_row.Item("cod_marca"))
        stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", wo_row.Item("cod_genero"))
        stModelo.confirma = True
        wo_row = Nothing

        '*******************************************************************************
        'ABRIR FORMULÁRIO - ATRIBUIR EAN AO ÇOCAL
        '*******************************************************************************
        stProduto.tipoatribuir = "P"
        frmAtribuirEAN.ShowDialog()

    End Sub

    ''' <summary>
    ''' Toggles the selected model between active and inactive, asking the user to confirm first.
    ''' </summary>
    Private Sub cmdStatus_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdStatus.ItemClick

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        Dim wc_mensagem As String = ""
        Dim wl_acao As Boolean

        Dim wo_row As DataRow
        wo_row = tbmodelo.Rows(wn_linhadev(GridView1))

        'apresenta mensagem e define ação
        If wo_row.Item("ativo") = True Then
            ' wl_acao holds the new state, the opposite of the current ativo value. For example,
            ' an active row gives wl_acao = False, and the question offers INATIVO.
            wc_mensagem = "Deseja colocar o produto em status INATIVO ?"
            wl_acao = False
        Else
            wc_mensagem = "Deseja colocar o produto em status ATIVO ?"
            wl_acao = True
        End If

        '*******************************************************************************
        'PERGUNTA SE CONFIRMA ALTERAÇÃO DE STATUS
        '*******************************************************************************
        If confirma("Status", wc_mensagem) = False Then
            Exit Sub
        End If

        '*******************************************************************************
        'ALTERA STATUS DO MODELO DE ATIVO PARA INATIVO, OU VICE-VERSA
        '*******************************************************************************
        If ativa_inativa_modelo(wo_row.Item("codigo"), wl_acao) = True Then

            '*******************************************************************************
            'ATUALIZA ARQUIVO LOCAL
            '*******************************************************************************
            wo_row.Item("ativo") = wl_acao
            ' The local row changes only after ativa_inativa_modelo returns True. AcceptChanges
            ' then marks it unchanged, so the new ativo value is not seen as a pending edit. A
            ' failed server call leaves the row as it was.
            wo_row.AcceptChanges()

        End If

        wo_row = Nothing

    End Sub

    ''' <summary>
    ''' Needs no selected row and sets no shared state before the export dialog opens.
    ''' </summary>
    Private Sub cmdExportarEstoque_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExportarEstoque.ItemClick

        'exportar estoque
        frmExportarEstoque.ShowDialog()

    End Sub

    Private Sub cmdDataRecebimento_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdDataRecebimento.ItemClick

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        Dim wo_row As DataRow
        wo_row = tbmodelo.Rows(wn_linhadev(GridView1))
        stModelo.cod_modelo = wo_row.Item("codigo")
        stModelo.descr_modelo = wo_row.Item("descricao")
        stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", wo_row.Item("cod_marca"))
        stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", wo_row.Item("cod_genero"))
        wo_row = Nothing

        ' wc_nomeform is set to this form's Name before frmAlteraDataUltimo opens, so the dialog
        ' can read which form opened it from the shared variable.
        wc_nomeform = Me.Name
        frmAlteraDataUltimo.ShowDialog()

    End Sub

    Private Sub cmdCorrecaoTamanhos_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdCorrecaoTamanhos.ItemClick

        ' Runs only when wc_tipoacesso is "D". The report handler below uses the same value to
        ' choose WebServiceLocal over the web client.
        If wc_tipoacesso <> "D" Then
            mensagem("Atenção!", "Opção só funciona offline.")
            Exit Sub
        End If


        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' This dialog gets the model code through stProduto.cod_modelo, not stModelo.
        stProduto.cod_modelo = tbmodelo.Rows(wn_linhadev(GridView1)).Item("codigo")
        frmCorrecaoTamanhosVelmerex.ShowDialog()

    End Sub

    Private Sub cmdFaltas_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdFaltas.ItemClick

        Dim ds_produtos As DataSet
        Dim wl_processar As Boolean
        Dim tbModelos As DataTable

        ' An empty grid leaves silently, with no message.
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If

        '*******************************************************************************
        'SELECIONA TELA DE OPÇÕES
        '*******************************************************************************
        stProduto.faltasConfirma = False
        ' The options dialog sets faltasConfirma, and the handler then reads the report options
        ' from stProduto: colour, negative stock, store, orientation and store name.
        frmProdutoFaltasOpcoes.ShowDialog()
        If stProduto.faltasConfirma = False Then
            Exit Sub
        End If

        '*******************************************************************************
        'PERGUNTA SE CONFIRMA RELATÓRIO
        '*******************************************************************************
        If confirma("Grade de Estoque", "Pode processar relatório da Grade de Estoque ?") = False Then
            Exit Sub
        End If

        '*******************************************************************************
        'ZERA TABELA DE IMPRESSAO
        '*******************************************************************************
        criar_tabela_total()
        ' The running total and relatorio_faltas are cleared on every run, so a new report never
        ' includes rows or totals from the previous one.
        wn_totalgeralrelatoriofaltas = 0
        DsImpressao.relatorio_faltas.Rows.Clear()
        wl_processar = True
        ds_produtos = New DataSet
        tbModelos = New DataTable("modelos")
        Dim wn_ProdutoAtual As Integer = 0

        '*******************************************************************************
        'POPULA MODELOS --> ATIVOS E INATIVOS
        '*******************************************************************************
        tbModelos.Columns.Add("codigo", GetType(Integer))
        ' The codes come from GridView1 data row handles 0 to DataRowCount - 1, not from tbmodelo, so the
        ' report is built from the rows the grid counts.
        For wn_linha As Integer = 0 To GridView1.DataRowCount - 1
            ' The table starts empty and gets one row per iteration, so Rows(wn_linha) is always
            ' the row just added.
            tbModelos.Rows.Add()
            tbModelos.Rows(wn_linha).Item("codigo") = GridView1.GetRowCellValue(wn_linha, "codigo")
            ' After the loop, wn_ProdutoAtual holds the code of the last grid row.
            wn_ProdutoAtual = tbModelos.Rows(wn_linha).Item("codigo")
        Next
        ' AcceptChanges runs before tbModelos is sent as the list of model codes for the service
        ' to report on.
        tbModelos.AcceptChanges()


        ' "D" reads through WebServiceLocal. Any other access type uses the SOAP client built by
        ' criar_obj_web(0).
        If wc_tipoacesso = "D" Then

            '*******************************************************************************
            'LE TABELAS DO ESTOQUE VIA SERVIDOR LOCAL
            '*******************************************************************************
            Try
                exibir_aguardando()
                ' The client registration, colour flag, negative-stock flag and store filter are
                ' passed along with the code table. The result should hold the tables modelos,
                ' tamanhos and estoque.
                ds_produtos = WebServiceLocal.frmModelos_CarregaRelatorioFaltasNovo(wn_wregcliente, stProduto.faltasCor, stProduto.faltasNegativo, stProduto.faltasLoja, tbModelos)

            Catch ex As Exception
                ' Any exception during the call clears wl_processar. Both branches then end at the
                ' same connection message below.
                wl_processar = False
            End Try

        Else

            '*******************************************************************************
            'LE TABELAS DO ESTOQUE VIA INTERNET WEB
            '*******************************************************************************
            Try
                exibir_aguardando()
                Dim wwsModelos As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client created on the line above is replaced at once by the object
                ' criar_obj_web(0) returns, and that object makes the call.
                wwsModelos = criar_obj_web(0)

                ds_produtos = wwsModelos.frmModelos_CarregaRelatorioFaltasNovo(wn_wregcliente, stProduto.faltasCor, stProduto.faltasNegativo, stProduto.faltasLoja, tbModelos)

            Catch ex As Exception
                wl_processar = False
            End Try

        End If

        If wl_processar = False Then
            ' exibir_aguardando was called in either branch, so the waiting indicator is closed
            ' before the error message appears.
            fechar_aguardando()
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If


        '*******************************************************************************
        'COLOCA RELATORIO NA TABELA DO RELATÓRIO
        '*******************************************************************************
        Dim wl_SeConseguiu As Boolean
        wl_SeConseguiu = False

        Try

            ' faltasOrienta 0 fills the print table through preencher_gridFixo. Values 1 and 2 use
            ' preencher_grid. Both receive the same three tables from the service result.
            If stProduto.faltasOrienta = 0 Then
                preencher_gridFixo(ds_produtos.Tables("modelos"), ds_produtos.Tables("tamanhos"), ds_produtos.Tables("estoque"))
            Else
                preencher_grid(ds_produtos.Tables("modelos"), ds_produtos.Tables("tamanhos"), ds_produtos.Tables("estoque"))
            End If

            If stProduto.exibirestoquezerado = 1 Then
                ' Runs only when exibirestoquezerado is 1, after the print table has been filled.
                apagar_produtos_estoque_zero()
            End If

            fechar_aguardando()
            wl_SeConseguiu = True

        Catch ex As Exception
            ' If the result is missing an expected table or a helper fails, this path closes the
            ' indicator, reports Err.Description through erro_comum, and no report is shown.
            fechar_aguardando()
            erro_comum(Err.Description)

        End Try

        If wl_SeConseguiu = False Then
            Exit Sub
        End If

        '*******************************************************************************
        'EXIBIR TOTAL
        '*******************************************************************************
        Dim wc_titulo As String
        wc_titulo = "Relatório Geral de Estoque - Todas Lojas"
        ' A faltasLoja of 0 keeps the all-stores title. Any other store code uses
        ' faltasLojaFantasia in the title.
        If stProduto.faltasLoja <> 0 Then
            wc_titulo = "Relatório Geral de Estoque - Loja: " & stProduto.faltasLojaFantasia
        End If

        ' Only orientations 0, 1 and 2 show a preview. Any other value ends the method after the
        ' print table is filled.
        Select Case stProduto.faltasOrienta
            Case 0 'estoque descr_modlista Fixo
                ' carregar_linha_total is called only for the fixed layout, and that layout gets
                ' no lblTotalGeral text.
                carregar_linha_total()
                Dim wo_rptFixa As New rptRelatorioFaltasFixa
                wo_rptFixa.DataSource = DsImpressao
                wo_rptFixa.ShowPrintMarginsWarning = False
                wo_rptFixa.lblCabec.Text = wc_titulo
                ' The header joins today's date from format_data, the time of day and the text
                ' "Página:".
                wo_rptFixa.lblDataHora.Text = format_data(Today()) & " - " & TimeOfDay & " - Página:"
                wo_rptFixa.ShowPreview()

            Case 1 'estoque descr_modlista landscape
                Dim wo_rptLand As New rptRelatorioFaltasLand
                wo_rptLand.DataSource = DsImpressao
                wo_rptLand.ShowPrintMarginsWarning = False
                wo_rptLand.lblCabec.Text = wc_titulo
                wo_rptLand.lblDataHora.Text = format_data(Today()) & " - " & TimeOfDay & " - Página:"
                ' wn_totalgeralrelatoriofaltas is reset to 0 above and not changed by this method
                ' afterwards, so its value comes from the helpers called in between. The n0 format
                ' adds thousand separators with no decimals, so 12345 shows as 12.345 under a
                ' Portuguese culture.
                wo_rptLand.lblTotalGeral.Text = "Quantidade Total: " & Format(wn_totalgeralrelatoriofaltas, "n0")
                wo_rptLand.ShowPreview()

            Case 2
                ' Uses the same DsImpressao data source, title and total label as the landscape
                ' layout, but with the rptRelatorioFaltas report.
                Dim wo_rpt As New rptRelatorioFaltas
                wo_rpt.DataSource = DsImpressao
                wo_rpt.ShowPrintMarginsWarning = False
                wo_rpt.lblCabec.Text = wc_titulo
                wo_rpt.lblDataHora.Text = format_data(Today()) & " - " & TimeOfDay & " - Página:"
                wo_rpt.lblTotalGeral.Text = "Quantidade Total: " & Format(wn_totalgeralrelatoriofaltas, "n0")
                wo_rpt.ShowPreview()

        End Select

    End Sub

    Private Sub cmdSalvaLayout1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick
        ' The saved grid layout is keyed by Me.Name. excluir_layout_grid below uses the same key,
        ' so it removes this layout.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluiLayout2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdExcluiLayout2.ItemClick
        excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub cmdSair1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdSair1.ItemClick
        ' Both exit buttons dispose the form directly, closing it and releasing its controls.
        Me.Dispose()
    End Sub

    Private Sub cmdSair2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdSair2.ItemClick
        Me.Dispose()
    End Sub


    Private Sub TextEdit1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextEdit1.KeyDown
        If e.Control = True Then
            If e.KeyCode = Keys.V Then
            End If
        End If
    End Sub

    Private Sub TextEdit3_KeyDown(sender As Object, e As KeyEventArgs) Handles TextEdit3.KeyDown
        If e.Control = True Then
            If e.KeyCode = Keys.V Then
                ' Ctrl+V sets the whole text of TextEdit3 to the clipboard text, replacing any
                ' existing content instead of inserting at the caret.
                TextEdit3.Text = Clipboard.GetText()
            End If
        End If
    End Sub

    Private Sub frmModelos_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Focus is set in Shown, after the form is visible, so TextEdit1 is ready for typing when
        ' the form opens.
        TextEdit1.Focus()
    End Sub
End Class
