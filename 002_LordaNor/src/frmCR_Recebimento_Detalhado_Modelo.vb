' A Windows form that reports received purchase-order items, summed by brand, model, cost price
' and sale price, with an optional single-store filter and an optional receipt-date range. On load
' it restores the grid layout, sets defaults and fetches the active store list. If that fetch
' fails, the form disposes itself. The query button describes a SELECT as a set of DataTables,
' sends it through the local or back-office web service according to wc_tipoacesso, binds the
' returned table and fills the markup column row by row. The two radio groups decide which of the
' store and date filters reach the query.
Imports DevExpress.XtraPrinting
Public Class frmCR_Recebimento_Detalhado_Modelo

    ''' <summary>
    ''' Win32 class style CS_NOCLOSE (0x200); OR-ing it into ClassStyle disables the window's close
    ''' button, so the form is left through navSair instead.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = 512

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim myCp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property
    ''' <summary>
    ''' Active-store list that backs the store lookup; it is replaced on each load.
    ''' </summary>
    Private tbLoja_resumo As New DataTable
    ''' <summary>
    ''' Result of the last query, bound to the grid through RecebimentodetalhadoBindingSource.
    ''' </summary>
    Private tbRecebimento_detalhado As New DataTable

    Private Sub frmCR_Recebimento_Detalhado_Modelo_Load(sender As Object, e As EventArgs) Handles Me.Load

        carregar_layout_grid(GridView1, Me.Name)

        ' Defaults to all stores (value 2), so the lookup stays disabled until the user picks the
        ' single-store option.
        RadioGroup2.EditValue = 2
        LookUpEdit2.Enabled = False

        ' Defaults to the current month, with the date filter switched on (RadioGroup3 = 1).
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)
        RadioGroup3.EditValue = 1
        dtInicio.Enabled = True
        dtFinal.Enabled = True

        tbRecebimento_detalhado.Rows.Clear()

        ' Without a store list the form can't run its store filter, so a failed load closes it
        ' before it is shown.
        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

    End Sub

    Private Sub GroupControl4_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl4.CustomButtonClick
        stPegaData.inicio = dtInicio.DateTime
        stPegaData.final = dtFinal.DateTime
        stPegaData.confirma = False
        ' Disposing the default instance makes ShowDialog build a fresh dialog, which starts from
        ' the dates just placed in stPegaData.
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()
        ' The dates are copied back only when the dialog sets confirma, so cancelling leaves both
        ' pickers as they were.
        If stPegaData.confirma = True Then
            dtInicio.DateTime = stPegaData.inicio
            dtFinal.DateTime = stPegaData.final
        End If
    End Sub
    ''' <summary>
    ''' Fetches the active stores and binds them to the lookup. It returns False on an empty result
    ''' or any exception, after closing the wait indicator and showing the error.
    ''' </summary>
    Function carregar_dataset() As Boolean

        tbLoja_resumo.Rows.Clear()

        Try

            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                'webservice local
                tbLoja_resumo = WebServiceLocal.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            Else
                'webservice retaguarda
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbLoja_resumo = ws.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            End If

            fechar_aguardando()

            If tb_Vazia(tbLoja_resumo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            LojaBindingSource.DataSource = tbLoja_resumo
            ' Preselects the first store, so the lookup already holds a code if the user switches
            ' to the single-store filter.
            LookUpEdit2.EditValue = tbLoja_resumo.Rows(0)("codigo")

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        ' Defaults that let the query cover everything: store 0 adds no store condition, and the
        ' wide date span admits every receipt when the date filter is off.
        Dim nCodigoLoja As Integer = 0
        Dim nCodigoLoja_ate As Integer = 99999
        ' Day and month are both 1, so the text parses to the same date whether the culture reads
        ' it as day/month or month/day.
        Dim dtInicio_filtro As Date = CDate("01/01/1980")
        Dim dtFinal_filtro As Date = CDate("01/01/2075")

        If RadioGroup2.EditValue = 1 Then
            nCodigoLoja = LookUpEdit2.EditValue
            nCodigoLoja_ate = LookUpEdit2.EditValue
        End If

        If RadioGroup3.EditValue = 1 Then
            dtInicio_filtro = dtInicio.DateTime
            dtFinal_filtro = dtFinal.DateTime
        End If

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim grupo As New DataTable("group")
        tabelas_SELECT_criar(tabelas, campos, join, where, order, grupo)

        tabelas_SELECT_inserirtabela(tabelas, "pedcompra_recebeitens", "pedcompra_recebeitens", 0)
        ' Received quantities are summed per group; markup is returned as a zero placeholder and
        ' filled in after the rows arrive.
        tabelas_SELECT_inserircampos(campos, "pedcompra_recebeitens", "sum(pedcompra_recebeitens.recebido) as qtde_total")
        tabelas_SELECT_inserircampos(campos, "pedcompra_recebeitens", "marca.descricao as marca_descricao")
        tabelas_SELECT_inserircampos(campos, "pedcompra_recebeitens", "modelo.descricao as modelo_descricao")

        tabelas_SELECT_inserircampos(campos, "pedcompra_recebeitens", "pedcompra_recebeitens.precocusto")
        tabelas_SELECT_inserircampos(campos, "pedcompra_recebeitens", "pedcompra_recebeitens.precovenda")
        tabelas_SELECT_inserircampos(campos, "pedcompra_recebeitens", "CAST(0 AS decimal) AS markup")

        tabelas_SELECT_inserirjoin(join, "pedcompra_recebeitens", "inner join pedcompra_recebecabec on pedcompra_recebeitens.cod_recebecabec=pedcompra_recebecabec.codigo")
        tabelas_SELECT_inserirjoin(join, "pedcompra_recebeitens", "inner join produto on pedcompra_recebeitens.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(join, "pedcompra_recebeitens", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(join, "pedcompra_recebeitens", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(join, "pedcompra_recebeitens", "inner join marca on modelo.cod_marca=marca.codigo")
        tabelas_SELECT_inserirjoin(join, "pedcompra_recebeitens", "inner join pedcompra on pedcompra_recebecabec.cod_pedcompra=pedcompra.codigo")


        ' Both bounds are always sent. With the date option off they are the wide defaults above.
        tabelas_SELECT_inserirwhere(where, "pedcompra_recebeitens", "pedcompra_recebecabec.data", "Date", 0, dtInicio_filtro, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(where, "pedcompra_recebeitens", "pedcompra_recebecabec.data", "Date", 0, dtFinal_filtro, "", 0, False, "<=")
        ' The store condition is added only for a nonzero code, i.e. only when RadioGroup2 is 1.
        If nCodigoLoja <> 0 Then tabelas_SELECT_inserirwhere(where, "pedcompra_recebeitens", "pedcompra_recebecabec.cod_loja", "Int", nCodigoLoja, Today, "", 0, False, "=")

        tabelas_SELECT_inserirgroup(grupo, "pedcompra_recebeitens", "marca.descricao")
        tabelas_SELECT_inserirgroup(grupo, "pedcompra_recebeitens", "modelo.descricao")
        tabelas_SELECT_inserirgroup(grupo, "pedcompra_recebeitens", "pedcompra_recebeitens.precocusto")
        tabelas_SELECT_inserirgroup(grupo, "pedcompra_recebeitens", "pedcompra_recebeitens.precovenda")
        ' The order code is a grouping key but not a selected column, so the same model and prices
        ' received under two different orders come back as two separate rows.
        tabelas_SELECT_inserirgroup(grupo, "pedcompra_recebeitens", "pedcompra.codigopedido")

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                'webservice local
                tbRecebimento_detalhado = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, grupo)
            Else
                'webservice retaguarda
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbRecebimento_detalhado = ws.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, grupo)
            End If
            fechar_aguardando()
            ' An empty result is reported as a failure, and the grid keeps whatever it showed
            ' before.
            If tb_Vazia(tbRecebimento_detalhado) Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If



            RecebimentodetalhadoBindingSource.DataSource = tbRecebimento_detalhado

            For i = 0 To (tbRecebimento_detalhado.Rows.Count - 1)
                Dim dr1 As DataRow = tbRecebimento_detalhado.Rows(i)
                ' Markup is computed only when cost is nonzero and the sale price also converts to
                ' True (nonzero). Other rows keep the 0 from the query.
                If dr1.Item("precocusto") <> 0 And dr1.Item("precovenda") Then
                    ' Sale price over cost, rounded to two places; for example 150 / 60 gives 2.5.
                    dr1.Item("markup") = Math.Round(dr1.Item("precovenda") / dr1.Item("precocusto"), 2)
                End If
            Next

            ' Marks the markup edits as committed, so the table carries no pending row changes
            ' after the fill.
            tbRecebimento_detalhado.AcceptChanges()

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The store lookup is usable only in single-store mode (value 1), and only in that mode is its
    ''' value read by the query.
    ''' </summary>
    Private Sub RadioGroup2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup2.SelectedIndexChanged
        If RadioGroup2.EditValue = 1 Then
            LookUpEdit2.Enabled = True
        Else
            LookUpEdit2.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' The date pickers are enabled only when the date filter is on; otherwise the query uses the
    ''' wide default range.
    ''' </summary>
    Private Sub RadioGroup3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup3.SelectedIndexChanged
        If RadioGroup3.EditValue = 1 Then
            dtInicio.Enabled = True
            dtFinal.Enabled = True
        Else
            dtInicio.Enabled = False
            dtFinal.Enabled = False
        End If
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Prints or previews the grid as currently laid out and filtered, under the given report
        ' title.
        botao_imprimir(GridControl1, GridView1, "Recebimento Detalahdo por Modelo", True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Stores the grid layout under the form's name, the same key carregar_layout_grid reads on
        ' load.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub

End Class
