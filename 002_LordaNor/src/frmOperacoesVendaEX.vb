''' <summary>
''' A form that queries sales operations for one store over a date range and shows them in a grid.
''' On load it restores the grid layout saved under the form's name, sets default filters, and
''' fetches the employee, payment-group and active-store lookup tables. If that fetch fails, the
''' form disposes itself before being shown. Both loads use the same source switch: a direct call
''' when wc_tipoacesso is "D", otherwise the retaguarda SOAP service built by criar_obj_web. The
''' query button fills tbVenda, which backs the grid, and the nav links then show details for the
''' selected row, print the grid, or close the form.
''' </summary>
Public Class frmOperacoesVendaEX

    Dim dsTabelas As DataSet = New DataSet
    Public tbVenda As DataTable = New DataTable

    ''' <summary>
    ''' This class style removes the window's close button, so the form can only be closed through
    ''' navSair.
    ''' </summary>
    Const CP_NOCLOSE_BUTTON As Integer = &H200

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return cp
        End Get
    End Property

    Private Sub frmOperacoesVenda_Load(sender As Object, e As EventArgs) Handles Me.Load
        carregar_layout_grid(GridView1, Me.Name)

        optTipo.EditValue = 1

        dtInicio.EditValue = Today
        dtFinal.EditValue = Today

        RadioGroup1.EditValue = 2
        LookUpEdit1.Enabled = False

        ' The rows are emptied so the grid starts blank until a query runs.
        tbVenda.Rows.Clear()

        If carregar_dataset() = False Then
            Me.Dispose()
        End If
    End Sub

    Function carregar_dataset() As Boolean
        Dim st_lista As dsApoio.TabelasSelectDataTable = New dsApoio.TabelasSelectDataTable

        inserir_pedido_select(st_lista, "func_cadastro", "func_cadastro", "codigo,nome", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(st_lista, "venda_pagtogrupo", "venda_pagtogrupo", "*", "", 0, "", 0, "descricao", "", "")
        inserir_pedido_select(st_lista, "loja", "loja", "codigo,fantasia,siglaloja,prefixo_parcelamento", "ativoretaguarda", 1, "", 0, "fantasia", "", "")

        dsTabelas.Tables.Clear()

        Try
            exibir_aguardando()
            ' "D" selects the direct call; any other value goes through the web service.
            If wc_tipoacesso = "D" Then
                dsTabelas = carrega_lista_tabelas(wn_wregcliente, st_lista)
            Else
                Dim wws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wws = criar_obj_web(0)
                dsTabelas = wws.carrega_lista_tabelas(wn_wregcliente, st_lista)
            End If
            fechar_aguardando()

            ' An empty dataset means the server returned no tables, so nothing is bound and the
            ' caller disposes the form.
            If (dsTabelas.Tables.Count = 0) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")

                Return False
            End If

            LojaresumoBindingSource.DataSource = dsTabelas.Tables("loja")
            VendapagtogrupoBindingSource.DataSource = dsTabelas.Tables("venda_pagtogrupo")

            ' Each lookup defaults to the first row. An empty store or payment-group table throws
            ' here; the exception is caught below, reported, and the function returns False.
            LookUpEdit2.EditValue = dsTabelas.Tables("loja").Rows(0).Item("codigo")
            LookUpEdit1.EditValue = dsTabelas.Tables("venda_pagtogrupo").Rows(0).Item("codigo")

            FunccadastroBindingSource.DataSource = dsTabelas.Tables("func_cadastro")

            Return True

        Catch ex As Exception
            ' The wait indicator is closed here too, because an exception skips the call that
            ' follows the fetch.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        ' Option 1 means filter by payment group. Any other choice disables the picker, and the
        ' query then sends group 0.
        If RadioGroup1.EditValue = 1 Then
            LookUpEdit1.Enabled = True
        Else
            LookUpEdit1.Enabled = False
        End If
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim wd_inicio, wd_final As DateTime
        Dim li_grupo, li_dias As Integer

        wd_inicio = primeira_hora(dtInicio.DateTime)
        wd_final = ultima_hora(dtFinal.DateTime)

        li_grupo = 0

        ' DateDiff counts day boundaries between the start of the first day and the end of the
        ' last. A single day gives 0, and an end 121 days after the start gives 121, which is
        ' rejected.
        li_dias = DateDiff(DateInterval.Day, wd_inicio, wd_final)

        If li_dias > 120 Then
            mensagem("Atenção!", "Período máximo para consulta é de 120 dias.")
            Exit Sub
        End If

        If RadioGroup1.EditValue = 1 Then
            li_grupo = LookUpEdit1.EditValue
        End If

        stEscolherForma.codigoloja = LookUpEdit2.EditValue

        ' Clearing the table that is still bound empties the grid. If the new result is empty,
        ' that cleared table stays bound and the grid stays empty.
        tbVenda.Rows.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbVenda = dsCaixa_operacoes_vendaEX(wn_wregcliente, wd_inicio, wd_final, stEscolherForma.codigoloja, li_grupo, optTipo.EditValue)
            Else
                Dim wws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wws = criar_obj_web(0)
                tbVenda = wws.dsCaixa_operacoes_vendaEX(wn_wregcliente, wd_inicio, wd_final, stEscolherForma.codigoloja, li_grupo, optTipo.EditValue)
            End If
            fechar_aguardando()

            If tb_Vazia(tbVenda) Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            OperacoesvendaBindingSource.DataSource = tbVenda
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try

    End Sub

    Private Sub navDetalhes_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDetalhes.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If


        ' The name is set before ShowDialog, so it is already in place when the modal detail
        ' dialog opens.
        wc_nomeform = Me.Name

        frmListagemCaixaDetalheVendaEX.ShowDialog()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The print title uses short-date format "d" for both dates and the store's displayed
        ' text.
        botao_imprimir(GridControl1, GridView1, "Operações de Venda - De: " + Format(dtInicio.DateTime, "d") + " até " + Format(dtFinal.DateTime, "d") + " - Loja: " + LookUpEdit2.Text, False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()

    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Layouts are keyed by Me.Name, the same key that restores them on load.
        salvar_layout_grid(GridView1, Me.Name, True)

    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)

    End Sub
End Class
