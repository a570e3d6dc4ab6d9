' A detailed purchase-order report form. On load it sets default filters and fetches lookup tables
' (brands, stores, buyers, payment terms and their day entries), either through WebServiceLocal or
' through a SOAP client, depending on wc_tipoacesso. The search button describes a grouped SELECT
' in six DataTables and sends it to the server. It then fills the computed columns (markup,
' average payment days, balance) row by row and binds the result to the grid. The payment-day
' table loaded at startup is shared state that retorna_media_pagamento reads for every result row,
' so the search depends on carregar_dataset having succeeded. The radio groups only toggle which
' filter editors are enabled.
Partial Public Class frmCR_Compras_Detalhado
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Adds the CP_NOCLOSE_BUTTON flag to the window class style when the handle is created, so the
    ''' window gets no close button and must be closed by the form's own controls.
    ''' </summary>
    Protected Overloads Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property
    ''' <summary>
    ''' Filter defaults are set before carregar_dataset runs, so its preselection of the lookups is
    ''' not overwritten. If loading fails, the form disposes itself during Load.
    ''' </summary>
    Private Sub frmCR_Estoque_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call carregar_layout_grid(GridView1, Name)
        ' Value 2 leaves the brand filter off, because SimpleButton5_Click reads LookUpEdit1 only
        ' when RadioGroup1 is 1. The store filter below works the same way.
        RadioGroup1.EditValue = 2
        LookUpEdit1.Enabled = False
        RadioGroup2.EditValue = 2
        LookUpEdit2.Enabled = False
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)
        RadioGroup3.EditValue = 1
        dtInicio.Enabled = True
        dtFinal.Enabled = True
        tbRecebimento_detalhado.Rows.Clear()
        ' optData 1 makes the search filter on pedcompra.dtemissao, which matches the frame
        ' caption set next. Any other value filters on dtentrega.
        optData.EditValue = 1
        fraPeriodo.Text = "Período de Emissão"
        If Not carregar_dataset() Then
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Passes the current range through the shared stPegaData structure and clears confirma. The
    ''' editors are updated only if the picker sets confirma to True before closing.
    ''' </summary>
    Private Sub fraPeriodo_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraPeriodo.CustomButtonClick

        stPegaData.inicio = dtInicio.DateTime
        stPegaData.final = dtFinal.DateTime
        stPegaData.confirma = False
        ' Disposing the default instance first means the next reference to frmPegaDataCompleta
        ' creates a fresh form, so no earlier state carries into the dialog.
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()
        If stPegaData.confirma Then
            dtInicio.DateTime = stPegaData.inicio
            dtFinal.DateTime = stPegaData.final

        End If

    End Sub
    ''' <summary>
    ''' Returns True only when all five lookup tables come back with rows and the binding sources
    ''' are set. The form's Load handler disposes the form on False.
    ''' </summary>
    Function carregar_dataset() As Boolean
        tbMarca.Rows.Clear()
        tbLoja_resumo.Rows.Clear()
        tbComprador.Rows.Clear()
        tbFormapagto.Rows.Clear()
        tbFormapagtodias.Rows.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" calls WebServiceLocal directly. Any other value goes through the
            ' SOAP client returned by criar_obj_web(0), which replaces the instance created on the
            ' declaration line.
            If wc_tipoacesso = "D" Then
                tbMarca = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
                tbLoja_resumo = WebServiceLocal.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
                tbComprador = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "comprador", "codigo")
                tbFormapagto = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "formapagto", "codigo")
                tbFormapagtodias = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "formapagto_dias", "codigo")
            Else
                Dim cli As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                cli = criar_obj_web(0)
                tbMarca = cli.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
                tbLoja_resumo = cli.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
                tbComprador = cli.carrega_cadastro_padrao(wn_wregcliente, "comprador", "codigo")
                tbFormapagto = cli.carrega_cadastro_padrao(wn_wregcliente, "formapagto", "codigo")
                tbFormapagtodias = cli.carrega_cadastro_padrao(wn_wregcliente, "formapagto_dias", "codigo")
            End If
            fechar_aguardando()
            ' Any empty table aborts before binding. The check also guarantees that the Rows(0)
            ' reads below find a row in tbMarca and tbLoja_resumo.
            If tb_Vazia(tbMarca) Or tb_Vazia(tbLoja_resumo) Or tb_Vazia(tbComprador) Or tb_Vazia(tbFormapagto) Or tb_Vazia(tbFormapagtodias) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carregar_dataset = False
                Exit Function
            End If
            MarcaBindingSource.DataSource = tbMarca
            LojaBindingSource.DataSource = tbLoja_resumo
            CompradorBindingSource.DataSource = tbComprador
            FormapagtoBindingSource.DataSource = tbFormapagto
            ' Preselects the first brand and store, so enabling either filter yields a usable code
            ' without the user picking one.
            LookUpEdit1.EditValue = tbMarca.Rows(0)("codigo")
            LookUpEdit2.EditValue = tbLoja_resumo.Rows(0)("codigo")
            carregar_dataset = True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            carregar_dataset = False
        End Try
    End Function
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        Dim cod_loja As Integer = 0
        Dim cod_marca As Integer = 0

        ' Both literals have day and month equal to 01, so the string-to-Date conversion gives the
        ' same result under either day/month order. These defaults never reach the query, because
        ' the date WHERE is added only when RadioGroup3 is 1.
        Dim dtinicio2 As Date = "01/01/1980"
        Dim dtFinal2 As Date = "01/01/2075"
        ' A code of 0 means no filter, because the WHERE clauses below are added only for nonzero
        ' codes.
        If RadioGroup2.EditValue = 1 Then
            cod_loja = LookUpEdit2.EditValue
        End If
        If RadioGroup1.EditValue = 1 Then
            cod_marca = LookUpEdit1.EditValue
        End If
        If RadioGroup3.EditValue = 1 Then
            dtinicio2 = dtInicio.DateTime
            dtFinal2 = dtFinal.DateTime
        End If
        Dim tabelas_w As New DataTable("tabelas")
        Dim campos_w As New DataTable("campos")
        Dim join_w As New DataTable("join")
        Dim where_w As New DataTable("where")
        Dim order_w As New DataTable("order")
        Dim group_w As New DataTable("group")
        ' Creates the structure of the six description tables that the insert calls below fill and
        ' the server turns into a query. order_w receives no entries here.
        Call tabelas_SELECT_criar(tabelas_w, campos_w, join_w, where_w, order_w, group_w)

        Call tabelas_SELECT_inserirtabela(tabelas_w, "pedcompra_item", "pedcompra_item", 0)
        ' The quantity is the only aggregate. Every other real column selected here is repeated in
        ' group_w, so the sum is per store, model, price, order, buyer and payment-term
        ' combination.
        Call tabelas_SELECT_inserircampos(campos_w, "pedcompra_item", "isnull(sum(pedcompra_item.qtde),0) as qtde_total")
        Call tabelas_SELECT_inserircampos(campos_w, "pedcompra_item", "pedcompra_item.cod_loja")

        Call tabelas_SELECT_inserircampos(campos_w, "pedcompra_item", "marca.descricao as marca_descricao")
        Call tabelas_SELECT_inserircampos(campos_w, "pedcompra_item", "modelo.descricao as modelo_descricao")
        Call tabelas_SELECT_inserircampos(campos_w, "pedcompra_item", "modelo.codigo as codigo_modelo")
        Call tabelas_SELECT_inserircampos(campos_w, "pedcompra_item", "modelo.picmscompra")
        Call tabelas_SELECT_inserircampos(campos_w, "pedcompra_item", "genero.descricao as genero_descricao")
        Call tabelas_SELECT_inserircampos(campos_w, "pedcompra_item", "grupo.descricao as grupo_descricao")
        Call tabelas_SELECT_inserircampos(campos_w, "pedcompra_item", "pedcompra_item.precocusto")
        Call tabelas_SELECT_inserircampos(campos_w, "pedcompra_item", "pedcompra_item.precovenda")
        Call tabelas_SELECT_inserircampos(campos_w, "pedcompra_item", "pedcompra.dtemissao as data")
        Call tabelas_SELECT_inserircampos(campos_w, "pedcompra_item", "pedcompra.dtentrega")
        Call tabelas_SELECT_inserircampos(campos_w, "pedcompra_item", "pedcompra.codigopedido")
        Call tabelas_SELECT_inserircampos(campos_w, "pedcompra_item", "pedcompra.cod_comprador")
        Call tabelas_SELECT_inserircampos(campos_w, "pedcompra_item", "pedcompra.cod_formapagto")
        ' These constant columns exist only so the returned table has slots for client-side
        ' values. qtdrecebida and qtdcancelada stay 0 in this code, and auxmedia and custorecebido
        ' are not filled here.
        Call tabelas_SELECT_inserircampos(campos_w, "pedcompra_item", "CAST(0 AS decimal) AS markup")
        Call tabelas_SELECT_inserircampos(campos_w, "pedcompra_item", "CAST(0 AS decimal) AS mediarecebimento")
        Call tabelas_SELECT_inserircampos(campos_w, "pedcompra_item", "CAST(0 AS decimal) AS auxmedia")
        Call tabelas_SELECT_inserircampos(campos_w, "pedcompra_item", "CAST(0 AS int) AS qtdrecebida")
        Call tabelas_SELECT_inserircampos(campos_w, "pedcompra_item", "CAST(0 AS decimal) AS custorecebido")
        Call tabelas_SELECT_inserircampos(campos_w, "pedcompra_item", "CAST(0 AS int) AS qtdcancelada")
        Call tabelas_SELECT_inserircampos(campos_w, "pedcompra_item", "CAST(0 AS int) AS qtdsaldo")

        ' All joins are inner, so an item whose product, colour-model, model, brand, genre or
        ' group has no matching row is dropped from the report.
        Call tabelas_SELECT_inserirjoin(join_w, "pedcompra_item", "inner join pedcompra on pedcompra_item.cod_pedcompra=pedcompra.codigo")
        Call tabelas_SELECT_inserirjoin(join_w, "pedcompra_item", "inner join produto on pedcompra_item.cod_produto=produto.codigo")
        Call tabelas_SELECT_inserirjoin(join_w, "pedcompra_item", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        Call tabelas_SELECT_inserirjoin(join_w, "pedcompra_item", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        Call tabelas_SELECT_inserirjoin(join_w, "pedcompra_item", "inner join marca on modelo.cod_marca=marca.codigo ")

        Call tabelas_SELECT_inserirjoin(join_w, "pedcompra_item", "inner join genero on modelo.cod_genero=genero.codigo ")
        Call tabelas_SELECT_inserirjoin(join_w, "pedcompra_item", "inner join grupo on modelo.cod_grupo=grupo.codigo ")

        ' Both bounds use >= and <=, so the start and end dates are inclusive, applied to the
        ' issue or delivery date according to optData.
        If RadioGroup3.EditValue = 1 Then
            If optData.EditValue = 1 Then
                Call tabelas_SELECT_inserirwhere(where_w, "pedcompra_item", "pedcompra.dtemissao", "Date", 0, dtinicio2, "", 0, False, ">=")
                Call tabelas_SELECT_inserirwhere(where_w, "pedcompra_item", "pedcompra.dtemissao", "Date", 0, dtFinal2, "", 0, False, "<=")
            Else
                Call tabelas_SELECT_inserirwhere(where_w, "pedcompra_item", "pedcompra.dtentrega", "Date", 0, dtinicio2, "", 0, False, ">=")
                Call tabelas_SELECT_inserirwhere(where_w, "pedcompra_item", "pedcompra.dtentrega", "Date", 0, dtFinal2, "", 0, False, "<=")
            End If
        End If
        If cod_loja <> 0 Then
            Call tabelas_SELECT_inserirwhere(where_w, "pedcompra_item", "pedcompra_item.cod_loja", "Int", cod_loja, Today, "", 0, False, "=")
        End If
        If cod_marca <> 0 Then
            Call tabelas_SELECT_inserirwhere(where_w, "pedcompra_item", "modelo.cod_marca", "Int", cod_marca, Today, "", 0, False, "=")
        End If
        ' The grouping must list each non-aggregated column selected above. The CAST constants
        ' need no entry because they are not column references.
        Call tabelas_SELECT_inserirgroup(group_w, "pedcompra_item", "pedcompra_item.cod_loja")

        Call tabelas_SELECT_inserirgroup(group_w, "pedcompra_item", "marca.descricao")
        Call tabelas_SELECT_inserirgroup(group_w, "pedcompra_item", "modelo.descricao")
        Call tabelas_SELECT_inserirgroup(group_w, "pedcompra_item", "modelo.codigo")
        Call tabelas_SELECT_inserirgroup(group_w, "pedcompra_item", "modelo.picmscompra")
        Call tabelas_SELECT_inserirgroup(group_w, "pedcompra_item", "genero.descricao")
        Call tabelas_SELECT_inserirgroup(group_w, "pedcompra_item", "grupo.descricao")
        Call tabelas_SELECT_inserirgroup(group_w, "pedcompra_item", "pedcompra_item.precocusto")
        Call tabelas_SELECT_inserirgroup(group_w, "pedcompra_item", "pedcompra_item.precovenda")
        Call tabelas_SELECT_inserirgroup(group_w, "pedcompra_item", "pedcompra.dtemissao")
        Call tabelas_SELECT_inserirgroup(group_w, "pedcompra_item", "pedcompra.dtentrega")
        Call tabelas_SELECT_inserirgroup(group_w, "pedcompra_item", "pedcompra.codigopedido")
        Call tabelas_SELECT_inserirgroup(group_w, "pedcompra_item", "pedcompra.cod_comprador")
        Call tabelas_SELECT_inserirgroup(group_w, "pedcompra_item", "pedcompra.cod_formapagto")

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbRecebimento_detalhado = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas_w, campos_w, where_w, join_w, order_w, group_w)
            Else
                Dim Cli As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                Cli = criar_obj_web(0)
                tbRecebimento_detalhado = Cli.select_tabelas_padrao_unica(wn_wregcliente, tabelas_w, campos_w, where_w, join_w, order_w, group_w)
            End If
            ' An empty result, including a filter that simply matched nothing, is reported as a
            ' failed query, and no grid rebinding happens.
            If tb_Vazia(tbRecebimento_detalhado) Then
                fechar_aguardando()
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If
            For i As Integer = 0 To tbRecebimento_detalhado.Rows.Count - 1
                With tbRecebimento_detalhado.Rows(i)
                    ' Markup is sale price over cost, rounded to 2 places. For example, cost 50
                    ' and sale 80 give 1.6. Rows with zero cost keep the 0 placeholder.
                    If .Item("precocusto") <> 0 And .Item("precovenda") Then
                        .Item("markup") = Math.Round(.Item("precovenda") / .Item("precocusto"), 2)
                    End If
                    .Item("mediarecebimento") = retorna_media_pagamento(.Item("cod_formapagto"))
                    ' With received and cancelled quantities still 0, the balance currently equals
                    ' qtde_total.
                    .Item("qtdsaldo") = .Item("qtde_total") - .Item("qtdrecebida") - .Item("qtdcancelada")

                End With
            Next
            ' Marks the rows unchanged, so the client-side values are not seen as pending edits by
            ' anything checking row state.
            tbRecebimento_detalhado.AcceptChanges()
            RecebimentodetalhadoBindingSource.DataSource = tbRecebimento_detalhado
            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Averages the qtde values of every tbFormapagtodias row whose cod_formapagto matches. For
    ''' example, rows 30 and 45 give 75 / 2 = 37.5, since / on integers yields a fractional result.
    ''' With no matching rows it returns 0 instead of dividing by zero.
    ''' </summary>
    Public Function retorna_media_pagamento(ByVal wn_codigo As Integer) As Single
        Dim wn_divisor As Integer = 0
        Dim wn_result As Integer = 0
        Dim media As Single = 0

        For i As Integer = 0 To tbFormapagtodias.Rows.Count - 1
            With tbFormapagtodias.Rows(i)

                If .Item("cod_formapagto") = wn_codigo Then
                    wn_result += .Item("qtde")
                    wn_divisor = wn_divisor + 1
                End If

            End With
        Next
        If wn_divisor <> 0 Then media = wn_result / wn_divisor

        retorna_media_pagamento = media
    End Function

    ''' <summary>
    ''' Only the editor's Enabled state changes here. The search itself decides filtering from
    ''' RadioGroup1's value.
    ''' </summary>
    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        If RadioGroup1.EditValue = 1 Then
            LookUpEdit1.Enabled = True
        Else

            LookUpEdit1.Enabled = False
        End If

    End Sub
    Private Sub RadioGroup2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup2.SelectedIndexChanged
        If RadioGroup2.EditValue = 1 Then
            LookUpEdit2.Enabled = True
        Else
            LookUpEdit2.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Disabling the date editors keeps their values. The search ignores them because it checks
    ''' RadioGroup3, not Enabled.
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


End Class
