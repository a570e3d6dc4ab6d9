' Lets the user filter stock by brand, store set and period, fetch a stock table, show it in
' GridView1, and hand chosen models back to the promotion form named by stPromocao.nomeform. The
' stock table comes either from a direct call when wc_tipoacesso is "D" or from the SOAP service.
' Load fills the lookup tables through carregar_dataset and sets the option defaults. The query
' button then turns those options into wn_codmarca, wn_codloja and tbEnvioLojas, the store list
' sent with the query. The duplicate checks and the selection link all read the calling form's
' table, so an unmatched nomeform makes them find nothing.
Imports DevExpress.XtraRichEdit.Commands.MultiThreaded
Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting.Native

Partial Public Class frmPR_ModelosEstoque
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Window class style flag that disables the window's close button; it is ORed into the class
    ''' style below.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

    ''' <summary>
    ''' Runs when the window handle is created, so the flag applies from the first display; the base
    ''' parameters are kept and only this style bit is added.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams
            myCp = MyBase.CreateParams

            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    ''' <summary>
    ''' The order matters: grid layout and option defaults come first, then the lookup load. If that
    ''' load fails, the form disposes itself before any button is enabled. A user tied to a store
    ''' (nonzero stUsuario.cod_loja) gets the store filter fixed to that store and locked.
    ''' </summary>
    Private Sub frmPR_ModelosEstoque_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        carregar_layout_grid(Me.GridView1, Me.Name)

        wn_codmarca = 0
        wn_codloja = 0
        wn_cor = 0

        optMarca.EditValue = 1
        LookUpEdit1.Enabled = True

        optLoja.EditValue = 2
        cmbLoja.Enabled = False

        wn_filtroloja = 0
        wn_filtromarca = 0

        ' Option 2 is the grouped view; the query sets wl_coragrupada to True for it.
        optDetalhado.EditValue = 2

        dtInicio.DateTime = Today.AddMonths(-1)
        dtFinal.DateTime = Today

        lblMarkupMedio.Text = ""
        lblMarkupMedioEfetivo.Text = ""

        wl_coragrupada = False
        tbestoque_por_marca.Rows.Clear()

        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        Else
            liberar_bloquear_botoes(NavBarControl1)

            ' The codigo column is added only once, so loading the form again does not fail on a
            ' duplicate column; the rows are rebuilt for each query.
            If Me.tbEnvioLojas.Columns.Count = 0 Then
                Me.tbEnvioLojas.Columns.Add("codigo", GetType(Integer))
            End If
            Me.tbEnvioLojas.Rows.Clear()

            If stUsuario.cod_loja <> 0 Then
                optLoja.EditValue = 1
                optLoja.Enabled = False
                cmbLoja.Enabled = False
                cmbLoja.EditValue = stUsuario.cod_loja
                cmbLoja.Text = find_dataset(dsTabelas.Tables("loja"), "codigo", "fantasia", stUsuario.cod_loja)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the current period into stPegaData and shows the date dialog modally. The new dates
    ''' are taken back only when the dialog set confirma, so cancelling leaves both dates untouched.
    ''' </summary>
    Private Sub GroupControl2_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl2.CustomButtonClick
        stPegaData.inicio = dtInicio.DateTime
        stPegaData.final = dtFinal.DateTime
        stPegaData.confirma = False

        ' Disposing the default instance first makes ShowDialog open a fresh dialog each time.
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()

        If stPegaData.confirma = True Then
            dtInicio.DateTime = stPegaData.inicio
            dtFinal.DateTime = stPegaData.final
        End If
    End Sub

    ''' <summary>
    ''' Queues seven lookup requests in tbCarrega and loads them in one call, either directly or
    ''' through the web service. It returns False and shows the error when nothing comes back or any
    ''' step throws.
    ''' </summary>
    Public Function carregar_dataset() As Boolean
        Dim tbCarrega As New dsApoio.TabelasSelectDataTable

        inserir_pedido_select(tbCarrega, "marca", "marca", "*", "", 0, "", 0, "descricao", "", "")
        inserir_pedido_select(tbCarrega, "loja", "loja", "codigo,fantasia,siglaloja,prefixo_parcelamento", "ativoretaguarda", 1, "", 0, "fantasia", "", "")
        inserir_pedido_select(tbCarrega, "grupo", "grupo", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbCarrega, "genero", "genero", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbCarrega, "categoria", "categoria", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbCarrega, "subcategoria", "subcategoria", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbCarrega, "colecao", "colecao", "*", "", 0, "", 0, "codigo", "", "")

        ' Old tables are cleared before the load.
        Me.dsTabelas.Tables.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                Me.dsTabelas = carrega_lista_tabelas(wn_wregcliente, tbCarrega)
            Else
                Dim svc As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                svc = Rotinas.criar_obj_web(0)

                Me.dsTabelas = svc.carrega_lista_tabelas(wn_wregcliente, tbCarrega)
            End If
            fechar_aguardando()
            ' An empty dataset is treated as a server failure.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                LojaBindingSource.DataSource = dsTabelas.Tables("loja")
                MarcaBindingSource.DataSource = dsTabelas.Tables("marca")
                GrupoBindingSource.DataSource = dsTabelas.Tables("grupo")
                GeneroBindingSource.DataSource = dsTabelas.Tables("genero")
                CategoriaBindingSource.DataSource = dsTabelas.Tables("categoria")
                SubcategoriaBindingSource.DataSource = dsTabelas.Tables("subcategoria")
                ColecaoBindingSource.DataSource = dsTabelas.Tables("colecao")

                ' Preselects the first brand; with an empty brand table, Rows(0) throws and the
                ' Catch returns False.
                LookUpEdit1.EditValue = dsTabelas.Tables("marca").Rows(0)("codigo")

                Return True
            End If
        Catch ex As Exception
            ' Hides the waiting indicator on the error path as well, since the exception skipped
            ' the normal close.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Query button: validates the store choice, turns the options into brand and store codes,
    ''' builds tbEnvioLojas and binds the resulting stock table to the grid.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        If stUsuario.cod_loja = 0 Then
            If verifica_combo_loja() = False Then
                Exit Sub
            End If
        End If

        ' Brand 0 and store 0 mean no filter, unless an option below sets a code.
        wn_codmarca = 0
        wn_filtromarca = 0
        wn_codloja = 0
        If optMarca.EditValue = 1 Then
            wn_codmarca = LookUpEdit1.EditValue
            wn_filtromarca = wn_codmarca
        End If

        If stUsuario.cod_loja <> 0 Then
            wn_codloja = stUsuario.cod_loja
            wn_filtroloja = stUsuario.cod_loja
        Else
            ' One checked store is sent as its own code, while several are flagged with -1 and
            ' listed in tbEnvioLojas. For example, stores 3 and 7 checked give wn_codloja -1 and
            ' rows 3 and 7. Only store 5 checked gives wn_codloja 5 and a single row 5.
            If optLoja.EditValue = 1 Then
                If cmbLoja.Properties.Items.GetCheckedValues().Count = 1 Then
                    Me.wn_codloja = cmbLoja.Properties.Items.GetCheckedValues.Item(0)
                    Me.wn_filtroloja = cmbLoja.Properties.Items.GetCheckedValues.Item(0)
                Else
                    Me.wn_codloja = -1
                    Me.wn_filtroloja = -1
                End If
            End If
        End If

        Me.tbEnvioLojas.Rows.Clear()
        If wn_codloja = -1 Then
            For x = 0 To cmbLoja.Properties.Items.GetCheckedValues.Count - 1
                Dim oItem As Object = cmbLoja.Properties.Items.GetCheckedValues.Item(x)
                Me.tbEnvioLojas.Rows.Add()
                Me.tbEnvioLojas.Rows(x)("codigo") = CInt(oItem.ToString)
                oItem = Nothing
            Next
        Else
            ' With wn_codloja at 0 the table stays empty, and that is how "all stores" is sent.
            If wn_codloja <> 0 Then
                Me.tbEnvioLojas.Rows.Add()
                Me.tbEnvioLojas.Rows(0)("codigo") = Me.wn_codloja
            End If
        End If

        ' Option 1 requests detailed lines; any other value sends Detalha_Linhas as False.
        wn_cor = optDetalhado.EditValue

        Dim Detalha_Linhas As Boolean = False
        If optDetalhado.EditValue = 1 Then
            Detalha_Linhas = True
        End If

        Me.tbestoque_por_marca.Rows.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                Me.tbestoque_por_marca = dsCR_Estoque_Geral_CompletoNovo(wn_wregcliente, Detalha_Linhas, wn_codmarca, 0, tbEnvioLojas)
            Else
                Dim svc As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                svc = Rotinas.criar_obj_web(5)

                Me.tbestoque_por_marca = svc.dsCR_Estoque_Geral_CompletoNovo(wn_wregcliente, Detalha_Linhas, wn_codmarca, 0, tbEnvioLojas)
            End If
            fechar_aguardando()

            ' An empty result stops here with an error, before the binding source is updated.
            If tb_Vazia(tbestoque_por_marca) = True Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            Me.lblMarkupMedioEfetivo.Text = ""

            Select Case Me.optDetalhado.EditValue

                Case 1
                    wl_coragrupada = False
                Case 2
                    wl_coragrupada = True

            End Select
            ' The returned table lacks these columns, so they are added to each fresh result.
            Me.tbestoque_por_marca.Columns.Add("mesano", GetType(String))
            Me.tbestoque_por_marca.Columns.Add("datarecebepedido", GetType(Date))
            For i = 0 To tbestoque_por_marca.Rows.Count - 1
                With tbestoque_por_marca.Rows(i)
                    .Item("mesano") = "VAZIO"
                    ' mesano stays "VAZIO" when dtrecebeult is null or not a date; otherwise it
                    ' gets the month-year text from retorna_mes_ano.
                    If IsDBNull(.Item("dtrecebeult")) = False Then
                        If IsDate(.Item("dtrecebeult")) Then
                            .Item("mesano") = retorna_mes_ano(.Item("dtrecebeult"), True, True)
                        End If
                    End If
                End With
            Next

            ' Accepting changes marks the filled mesano values as unchanged before the grid binds
            ' to the table.
            Me.tbestoque_por_marca.AcceptChanges()
            Me.EstoquegeralnovoBindingSource.DataSource = tbestoque_por_marca

            ' The average markup is the ratio of the two column summaries, guarded against a zero
            ' divisor. For example, totals of 1500 in GridColumn3 and 1000 in GridColumn2 show
            ' 1.50, written in the current culture's number format.
            If Me.GridView1.Columns.Item("GridColumn2").SummaryItem.SummaryValue = 0 Then
                Me.lblMarkupMedio.Text = "0,00"
            Else
                Me.lblMarkupMedio.Text = Format((Me.GridView1.Columns.Item("GridColumn3").SummaryItem.SummaryValue / Me.GridView1.Columns.Item("GridColumn2").SummaryItem.SummaryValue), "n2")
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True at once for the all-stores option and blocks with a message when no store is
    ''' checked. When every item is checked, it switches to the all-stores option and disables the
    ''' list, so the query then sends an empty store list.
    ''' </summary>
    Public Function verifica_combo_loja() As Boolean
        If optLoja.EditValue = 2 Then
            Return True
        Else
            Select Case True
                Case cmbLoja.Properties.Items.GetCheckedValues().Count = 0
                    mensagem("Atenção!", "Selecione pelo menos uma loja.")
                    cmbLoja.Focus()
                    Return False
                Case Me.cmbLoja.Properties.Items.Count = cmbLoja.Properties.Items.GetCheckedValues().Count
                    optLoja.EditValue = 2
                    cmbLoja.Enabled = False
                    Return True
                Case Else
                    Return True
            End Select
        End If
    End Function

    ''' <summary>
    ''' The brand lookup is editable only under option 1, the single-brand filter.
    ''' </summary>
    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optMarca.SelectedIndexChanged
        If optMarca.EditValue = 1 Then
            LookUpEdit1.Enabled = True
        Else
            LookUpEdit1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The store checklist is editable only under option 1; option 2 means all stores.
    ''' </summary>
    Private Sub RadioGroup2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged
        If optLoja.EditValue = 1 Then
            cmbLoja.Enabled = True
        Else
            cmbLoja.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' When selecionar_modelo returns True, this accepts pending changes on the calling form's
    ''' table named by stPromocao.nomeform and disposes this form. Otherwise it asks for at least
    ''' one model.
    ''' </summary>
    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If selecionar_modelo() = True Then
            Select Case stPromocao.nomeform
                Case "frmPR_EditarLista"
                    frmPR_EditarLista.dsPromo.Tables("pr_modelos").AcceptChanges()
                Case "frmPR_EditarListaBrinde"
                    frmPR_EditarListaBrinde.dsPromo.Tables("pr_modelosbrinde").AcceptChanges()
                Case "frmPR_ComboListaProdutos"
                    frmPR_ComboListaProdutos.tbCombo.AcceptChanges()
            End Select
            Me.Dispose()
        Else
            mensagem("Atenção!", "Selecione pelo menos um modelo.")
        End If
    End Sub

    ''' <summary>
    ''' Returns True as soon as any selected grid row's codigo_modelo already appears as cod_modelo
    ''' in the calling form's table. It returns False when nothing is selected or nomeform matches
    ''' none of the three forms.
    ''' </summary>
    Public Function modelo_ja_incluido() As Boolean
        Dim wl_modelo_incluido As Boolean = False
        For x = 0 To Me.GridView1.RowCount - 1
            If Me.GridView1.IsRowSelected(x) Then
                ' GetDataSourceRowIndex maps the visible row to its table row, so a sorted or
                ' filtered grid still reads the right model.
                With tbestoque_por_marca.Rows(Me.GridView1.GetDataSourceRowIndex(x))
                    Select Case stPromocao.nomeform

                        Case "frmPR_EditarLista"
                            For i = 0 To frmPR_EditarLista.dsPromo.Tables("pr_modelos").Rows.Count - 1
                                If .Item("codigo_modelo") = frmPR_EditarLista.dsPromo.Tables("pr_modelos").Rows(i)("cod_modelo") Then
                                    wl_modelo_incluido = True
                                    Exit For
                                End If
                            Next

                        Case "frmPR_EditarListaBrinde"
                            For i = 0 To frmPR_EditarListaBrinde.dsPromo.Tables("pr_modelosbrinde").Rows.Count - 1
                                If .Item("codigo_modelo") = frmPR_EditarListaBrinde.dsPromo.Tables("pr_modelosbrinde").Rows(i)("cod_modelo") Then
                                    wl_modelo_incluido = True
                                    Exit For
                                End If
                            Next

                        Case "frmPR_ComboListaProdutos"
                            For i = 0 To frmPR_ComboListaProdutos.tbCombo.Rows.Count - 1
                                If .Item("codigo_modelo") = frmPR_ComboListaProdutos.tbCombo.Rows(i)("cod_modelo") Then
                                    wl_modelo_incluido = True
                                    Exit For
                                End If
                            Next

                    End Select
                End With
            End If
            ' Stops scanning the grid after the first match found.
            If wl_modelo_incluido = True Then
                Exit For
            End If
        Next
        Return wl_modelo_incluido
    End Function

    ''' <summary>
    ''' The same check for one model code, a linear scan of the calling form's table that stops at
    ''' the first match; an unmatched nomeform gives False.
    ''' </summary>
    Public Function modelo_ja_incluido_pelo_codigo(wn_codigomodelo As Integer) As Boolean
        Dim wl_modelo_incluido As Boolean = False
        Select Case stPromocao.nomeform
            Case "frmPR_EditarLista"
                For i = 0 To frmPR_EditarLista.dsPromo.Tables("pr_modelos").Rows.Count - 1
                    If wn_codigomodelo = frmPR_EditarLista.dsPromo.Tables("pr_modelos").Rows(i)("cod_modelo") Then
                        wl_modelo_incluido = True
                        Exit For
                    End If
                Next

            Case "frmPR_EditarListaBrinde"
                For i = 0 To frmPR_EditarListaBrinde.dsPromo.Tables("pr_modelosbrinde").Rows.Count - 1
                    If wn_codigomodelo = frmPR_EditarListaBrinde.dsPromo.Tables("pr_modelosbrinde").Rows(i)("cod_modelo") Then
                        wl_modelo_incluido = True
                        Exit For
                    End If
                Next

            Case "frmPR_ComboListaProdutos"
                For i = 0 To frmPR_ComboListaProdutos.tbCombo.Rows.Count - 1
                    If wn_codigomodelo = frmPR_ComboListaProdutos.tbCombo.Rows(i)("cod_modelo") Then
                        wl_modelo_incluido = True
                        Exit For
                    End If
                Next

        End Select
        Return wl_modelo_incluido
    End Function

End Class
