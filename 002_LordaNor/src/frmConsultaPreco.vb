' Shows the colour variants of the model in stModelo with their sale prices, lets the user set one
' price for all of them, and sends the edited prices to the server. On load, carrega_datasets
' fills the store, variant, parameter, open-order and per-store price tables, either through
' WebServiceLocal when wc_tipoacesso is "D" or through a SOAP client from criar_obj_web(0). A copy
' of the variant table is kept in tbInicio so that leaving the form can detect edits. navAtualizar
' builds reduced "lojas" and "produtos" tables and calls frmConsultaPreco_Confirma. On success it
' copies the new prices into the grid table of the calling form named by wc_nomeform and then
' closes.
Imports DevExpress.XtraGrid.Columns
Imports LordaNor.Rotinas

Public Class frmConsultaPreco
    ''' <summary>
    ''' Baseline for verifica_alteracao, which compares by row index, so tbmodelo_cor must keep the
    ''' same rows in the same order as when the copy was taken.
    ''' </summary>
    Dim tbInicio As New DataTable
    Public tbloja As New DataTable
    Public tbmodelo_cor As New DataTable
    ''' <summary>
    ''' An empty value means no installment price: the precoparcelado column is hidden and the
    ''' single-price dialog is frmPegaPreco instead of frmPegaPrecoParcelado. carrega_datasets
    ''' overwrites it with the server's value.
    ''' </summary>
    Public wc_prefixoparcelamento As String
    Dim tbParametros As New DataTable
    Dim tbPedidoAbertoProduto As New DataTable
    Dim tbPrecoLoja As New DataTable

    Private Sub frmConsultaPreco_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        LabelControl1.Text = stModelo.descr_modelo + " - " + stModelo.descr_categoria
        LabelControl2.Text = stModelo.descr_marca

        lblAberto.Visible = False
        lblPrecoLoja.Visible = False

        ' carrega_datasets has already shown the error, so the form is just disposed before any
        ' grid setup.
        If carrega_datasets() = False Then
            Me.Dispose()
            Exit Sub
        End If

        'clona a tabela para poder verificar se alterou
        tbInicio = tbmodelo_cor.Copy

        If wc_prefixoparcelamento = "" Then
            GridView1.Columns("precoparcelado").Visible = False
        Else
            GridView1.Columns("precoparcelado").Visible = True
            GridView1.Columns("precoparcelado").Caption = "Preço Parcelado " + wc_prefixoparcelamento
        End If

        ' With 13 or more variants, the auto-filter row and the find panel are shown to help
        ' locate a colour.
        If tbmodelo_cor.Rows.Count > 12 Then
            GridView1.OptionsView.ShowAutoFilterRow = True
            GridView1.OptionsFind.AlwaysVisible = True
        Else
            GridView1.OptionsView.ShowAutoFilterRow = False
            GridView1.OptionsFind.AlwaysVisible = False
        End If


    End Sub

    ''' <summary>
    ''' Each field is replaced by the table the service returns, so the Clear calls only empty the
    ''' tables held before the call. Returns True only when store, variant, parameter and open-order
    ''' tables are non-empty and the prefix is not "ERROSQL", then binds the grid sources.
    ''' </summary>
    Public Function carrega_datasets() As Boolean
        tbloja.Rows.Clear()
        tbmodelo_cor.Rows.Clear()
        tbParametros.Rows.Clear()
        tbPedidoAbertoProduto.Rows.Clear()
        tbPrecoLoja.Rows.Clear()

        Try

            exibir_aguardando()

            ' The New client created in the other branch is replaced at once by the one from
            ' criar_obj_web(0); both branches request the same six values with the same arguments.
            If wc_tipoacesso = "D" Then
                tbloja = WebServiceLocal.dsCadastros_loja_resumo_ativas(wn_wregcliente)
                tbmodelo_cor = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "modelo_cor", "codigo", "cod_modelo", stModelo.cod_modelo)
                wc_prefixoparcelamento = WebServiceLocal.dsCadastros_Verifica_Prefixo(wn_wregcliente)
                tbParametros = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "alteraprecoauto", "codigo", "")
                tbPedidoAbertoProduto = WebServiceLocal.dsProduto_produto_em_pedido_aberto(wn_wregcliente, stModelo.cod_modelo)
                tbPrecoLoja = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "preco_loja", "codigo", "cod_modelo", stModelo.cod_modelo)
            Else

                Dim wsel As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                wsel = criar_obj_web(0)

                tbloja = wsel.dsCadastros_loja_resumo_ativas(wn_wregcliente)
                tbmodelo_cor = wsel.carrega_cadastro_padrao_int(wn_wregcliente, "modelo_cor", "codigo", "cod_modelo", stModelo.cod_modelo)
                wc_prefixoparcelamento = wsel.dsCadastros_Verifica_Prefixo(wn_wregcliente)
                tbParametros = wsel.carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "alteraprecoauto", "codigo", "")
                tbPedidoAbertoProduto = wsel.dsProduto_produto_em_pedido_aberto(wn_wregcliente, stModelo.cod_modelo)
                tbPrecoLoja = wsel.carrega_cadastro_padrao_int(wn_wregcliente, "preco_loja", "codigo", "cod_modelo", stModelo.cod_modelo)

            End If

            fechar_aguardando()


            ' tbPrecoLoja is left out of this check: having no per-store prices is valid and only
            ' keeps its label hidden.
            If tb_Vazia(tbloja) Or tb_Vazia(tbmodelo_cor) Or tb_Vazia(tbParametros) Or tb_Vazia(tbPedidoAbertoProduto) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' The service returns "ERROSQL" in place of the prefix when its query failed.
            If wc_prefixoparcelamento = "ERROSQL" Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            If tbPedidoAbertoProduto.Rows.Count <> 0 Then
                lblAberto.Visible = True
            End If

            If tbPrecoLoja.Rows.Count <> 0 Then
                lblPrecoLoja.Visible = True
            End If

            ' Binding happens after the fields are reassigned, because the previously bound tables
            ' are no longer the ones in use.
            lojaBindingSource.DataSource = tbloja
            ModelocorBindingSource.DataSource = tbmodelo_cor

            Return True
        Catch ex As Exception
            ' The wait indicator is also closed here, so an exception from a service call does not
            ' leave it open.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navPecoUnico_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navPecoUnico.LinkClicked

        ' confirma is reset before the dialog so that cancelling leaves every row unchanged. The
        ' chosen price is written to every variant in memory only, until Atualizar is used.
        stPegaPreco.confirma = False
        stPegaPreco.nomeform = Me.Name
        If wc_prefixoparcelamento = "" Then
            frmPegaPreco.ShowDialog()

            If stPegaPreco.confirma = False Then
                Exit Sub
            End If

            Dim i As Integer
            For i = 0 To tbmodelo_cor.Rows.Count - 1
                With tbmodelo_cor.Rows(i)
                    .Item("precovenda") = stPegaPreco.preco
                End With
            Next
        Else

            frmPegaPrecoParcelado.ShowDialog()

            If stPegaPreco.confirma = False Then
                Exit Sub
            End If

            Dim i As Integer
            For i = 0 To tbmodelo_cor.Rows.Count - 1
                With tbmodelo_cor.Rows(i)
                    .Item("precovenda") = stPegaPreco.preco
                    .Item("precoparcelado") = stPegaPreco.precoparcelado
                End With
            Next

        End If

    End Sub
    Private Sub navAtualizar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAtualizar.LinkClicked

        ' Commits a cell still being edited in the grid, so a price that was typed but not yet
        ' confirmed is included.
        ModelocorBindingSource.EndEdit()

        Dim i As Integer
        Dim vf As Boolean = True

        Dim tb_retorno As New DataTable
        ' Only the codigo of each active store is sent, in a table named "lojas".
        Dim tbLoja_temp As New DataTable("lojas")

        tbLoja_temp.Columns.Add("codigo", GetType(Integer))

        For i = 0 To tbloja.Rows.Count - 1
            tbLoja_temp.Rows.Add()
            tbLoja_temp.Rows(i)("codigo") = tbloja.Rows(i)("codigo")
        Next
        tbLoja_temp.AcceptChanges()

        ' Each variant's prices are sent together with the current user's codigo, stamped on every
        ' row.
        Dim tbModeloCor_temp As New DataTable("produtos")
        tbModeloCor_temp.Columns.Add("codigo", GetType(Integer))
        tbModeloCor_temp.Columns.Add("precovenda", GetType(Single))
        tbModeloCor_temp.Columns.Add("precovendainicial", GetType(Single))
        tbModeloCor_temp.Columns.Add("precoparcelado", GetType(Single))
        tbModeloCor_temp.Columns.Add("precocusto", GetType(Single))
        tbModeloCor_temp.Columns.Add("cod_usuario", GetType(Integer))

        For i = 0 To tbmodelo_cor.Rows.Count - 1
            tbModeloCor_temp.Rows.Add()
            With tbModeloCor_temp.Rows(tbModeloCor_temp.Rows.Count - 1)
                .Item("codigo") = tbmodelo_cor.Rows(i)("codigo")
                .Item("precovenda") = tbmodelo_cor.Rows(i)("precovenda")
                .Item("precovendainicial") = tbmodelo_cor.Rows(i)("precovendainicial")
                .Item("precoparcelado") = tbmodelo_cor.Rows(i)("precoparcelado")
                .Item("precocusto") = tbmodelo_cor.Rows(i)("precocusto")
                .Item("cod_usuario") = stUsuario.codigo
            End With
        Next
        tbModeloCor_temp.AcceptChanges()

        Dim wl_alteraauto As Boolean = False
        ' True only when the model appears in open orders and the parameter is "S". For example, 2
        ' open-order rows and "S" gives True, while 0 rows gives False whatever the setting.
        ' Rows(0) exists because carrega_datasets rejects an empty tbParametros.
        If tbPedidoAbertoProduto.Rows.Count <> 0 And tbParametros.Rows(0)("alteraprecoauto") = "S" Then
            wl_alteraauto = True
        End If

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb_retorno = WebServiceLocal.frmConsultaPreco_Confirma(wn_wregcliente, tbModeloCor_temp, tbLoja_temp, wl_alteraauto)

            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()

                Dim wsel As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                wsel = criar_obj_web(0)

                tb_retorno = wsel.frmConsultaPreco_Confirma(wn_wregcliente, tbModeloCor_temp, tbLoja_temp, wl_alteraauto)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' vf is False only when the service call threw. The form stays open so the user can try
        ' again.
        If Not vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The server reports its own failure in the first row's vf and mensagem columns, and the
        ' form again stays open.
        If tb_retorno.Rows(0)("vf") = False Then
            erro_comum(tb_retorno.Rows(0)("mensagem"))
            Exit Sub
        End If


        Try
            exibir_aguardando()

            ' Copies the new prices into the calling form's table so that its grid shows them
            ' without reloading. Rows are matched by codigo to codigo_modelocor, and Exit For
            ' stops at the first match. AcceptChanges keeps the copied values from looking like
            ' pending edits there.
            Select Case wc_nomeform
                Case "frmCR_ModeloCorGeral"


                    For i = 0 To tbmodelo_cor.Rows.Count - 1

                        For j = 0 To frmCR_ModeloCorGeral.tbModelo_cor_geral.Rows.Count - 1
                            With frmCR_ModeloCorGeral.tbModelo_cor_geral.Rows(j)
                                If tbmodelo_cor.Rows(i)("codigo") = .Item("codigo_modelocor") Then
                                    .Item("precovenda") = tbmodelo_cor.Rows(i)("precovenda")
                                    Exit For
                                End If
                            End With
                        Next
                    Next

                    frmCR_ModeloCorGeral.tbModelo_cor_geral.AcceptChanges()
                Case "frmCR_Estoque"

                    ' With colours grouped, the caller's focused row (from wn_linhadev) gets the
                    ' highest price among the variants. For example, 49.9 and 59.9 give 59.9.
                    If frmCR_Estoque.wl_coragrupada Then
                        Dim wn_precomaior As Single = maior_preco_venda()
                        frmCR_Estoque.tbestoque_por_marca.Rows(wn_linhadev(frmCR_Estoque.GridView1))("precovenda") = wn_precomaior
                        frmCR_Estoque.tbestoque_por_marca.Rows(wn_linhadev(frmCR_Estoque.GridView1)).AcceptChanges()
                    Else
                        For i = 0 To tbmodelo_cor.Rows.Count - 1

                            For j = 0 To frmCR_Estoque.tbestoque_por_marca.Rows.Count - 1
                                With frmCR_Estoque.tbestoque_por_marca.Rows(j)
                                    If tbmodelo_cor.Rows(i)("codigo") = .Item("codigo_modelocor") Then
                                        .Item("precovenda") = tbmodelo_cor.Rows(i)("precovenda")
                                        Exit For
                                    End If
                                End With
                            Next
                        Next
                        frmCR_Estoque.tbestoque_por_marca.AcceptChanges()
                    End If

            End Select

            fechar_aguardando()

            ' The form closes only after the caller's table is updated. If the catch below runs,
            ' it stays open.
            Me.Dispose()


        Catch ex As Exception
            fechar_aguardando()

            erro_comum(ex.Message)
        End Try

    End Sub
    Private Sub navPrecoLoja_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navPrecoLoja.LinkClicked

        ' Opens the per-store price dialog modally. Nothing here reloads tbPrecoLoja or the grid
        ' afterwards.
        frmPrecoPorLoja.ShowDialog()


    End Sub


    ''' <summary>
    ''' Starts from 0, so with no rows, or with every price at 0 or below, the result is 0.
    ''' </summary>
    Function maior_preco_venda() As Single
        Dim i As Integer
        Dim wn_preco As Single = 0
        For i = 0 To tbmodelo_cor.Rows.Count - 1
            With tbmodelo_cor.Rows(i)
                If .Item("precovenda") > wn_preco Then wn_preco = .Item("precovenda")
            End With
        Next

        Return wn_preco
    End Function


    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' se alterou o preco pergunta, se não só sai

        ModelocorBindingSource.EndEdit()

        ' Asks for confirmation only when some sale price differs from the loaded values;
        ' otherwise it closes directly.
        If verifica_alteracao() Then
            If confirma("Sair", "Deseja sair sem salvar as alterações ?") Then
                Me.Dispose()
            End If
        Else
            Me.Dispose()
        End If

    End Sub
    ''' <summary>
    ''' Returns True at the first row whose precovenda differs from tbInicio. Only precovenda is
    ''' compared, so a change to precoparcelado alone is not reported.
    ''' </summary>
    Function verifica_alteracao() As Boolean

        verifica_alteracao = False

        Dim i As Integer
        For i = 0 To tbmodelo_cor.Rows.Count - 1
            With tbmodelo_cor.Rows(i)
                If .Item("precovenda") <> tbInicio.Rows(i)("precovenda") Then
                    verifica_alteracao = True
                    Exit For
                End If
            End With
        Next

    End Function

End Class
