' Form that runs a period-versus-comparison-period query grouped by "grupo" and "categoria",
' optionally limited to chosen stores, and shows the result in GridView1. On load,
' carregar_dataset fills the store, group and category lookup tables, either by calling the
' functions directly or through the web service client, depending on wc_tipoacesso.
' SimpleButton5_Click validates the store choice with verifica_combo_loja, runs the query the same
' two ways, and binds the "grupocategoria" table. definir_exibicao_colunas then applies one of
' three column layouts: value, quantity, or a user layout saved by salvar_layout_grid.
' wn_tipoatual remembers the last layout chosen, so each new query reapplies it.
Partial Public Class frmEvrovia
    Inherits DevExpress.XtraEditors.XtraForm

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' The flag is merged into the class style when the window handle is created, so it
            ' takes effect before the form is first shown.
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return cp
        End Get
    End Property

    Private Sub frmEvrovia_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' If the lookup tables cannot be loaded, the form disposes itself instead of opening with
        ' empty combos.
        If carregar_dataset() = False Then
            Me.Dispose()
        Else
            dtInicio.DateTime = primeiro_dia(Today)
            dtFinal.DateTime = ultimo_dia(Today)

            ' The comparison start is the main start moved back one year with AddYears alone.
            dtInicioCompara.DateTime = dtInicio.DateTime.AddYears(-1)
            ' The comparison end is passed through ultimo_dia again after the shift, because
            ' AddYears keeps the day number and only clamps it (29 Feb becomes 28 Feb). The
            ' earlier year's end therefore comes from the same rule as the main end.
            dtFinalCompara.DateTime = ultimo_dia(dtFinal.DateTime.AddYears(-1))


            ' Value 2 is the mode in which no store list is sent, so the store combo starts
            ' disabled.
            optLoja.EditValue = 2
            cmbLoja.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Returns True only when all three lookup tables were fetched, were not reported empty by
    ''' tb_Vazia, and were bound. It clears the result rows and hides the grid first, so a failed
    ''' reload never leaves a stale result visible.
    ''' </summary>
    Public Function carregar_dataset() As Boolean
        tbLoja.Rows.Clear()
        tbGrupo.Rows.Clear()
        tbCategoria.Rows.Clear()

        DsConsultas.evrovia.Rows.Clear()
        Me.GridControl1.Visible = False

        Try
            exibir_aguardando()

            ' "D" makes the calls in-process, and any other value goes through the web service
            ' client. Both paths request the same three tables with the same arguments.
            If wc_tipoacesso = "D" Then
                tbLoja = dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
                tbGrupo = carrega_cadastro_padrao(wn_wregcliente, "grupo", "descricao")
                tbCategoria = carrega_cadastro_padrao(wn_wregcliente, "categoria", "ordem")
            Else
                Dim web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                web = criar_obj_web(0)
                tbLoja = web.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
                tbGrupo = web.carrega_cadastro_padrao(wn_wregcliente, "grupo", "descricao")
                tbCategoria = web.carrega_cadastro_padrao(wn_wregcliente, "categoria", "ordem")
            End If

            ' The waiting indicator is closed before any message, here and in the Catch, so an
            ' error box is not hidden behind it.
            fechar_aguardando()

            ' Or, not OrElse, so tb_Vazia is evaluated for all three tables even when the first is
            ' already empty.
            If tb_Vazia(tbLoja) Or tb_Vazia(tbGrupo) Or tb_Vazia(tbCategoria) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Binding sources are only assigned after the emptiness check, so combos never bind to
            ' a partial load.
            LojaBindingSource.DataSource = tbLoja
            GrupoBindingSource.DataSource = tbGrupo
            CategoriaBindingSource.DataSource = tbCategoria


            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub optLoja_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged
        ' Value 1 is the mode in which the checked stores are sent with the query, so only then is
        ' the combo editable.
        If optLoja.EditValue = 1 Then
            Me.cmbLoja.Enabled = True
        Else
            Me.cmbLoja.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Returns False only in mode 1 with nothing checked. In mode 2 the check is skipped entirely.
    ''' </summary>
    Public Function verifica_combo_loja() As Boolean

        If optLoja.EditValue = 2 Then Return True

        If cmbLoja.Properties.Items.GetCheckedValues.Count = 0 Then
            mensagem("Atenção!", "Selecione pelo menos uma loja.")
            cmbLoja.Focus()
            Return False
        End If

        ' When every store is checked, the form switches to mode 2 so no list is built. For
        ' example, with 5 items and 5 checked, optLoja becomes 2 and dtLoja stays empty.
        If cmbLoja.Properties.Items.Count = cmbLoja.Properties.Items.GetCheckedValues.Count Then
            optLoja.EditValue = 2
            cmbLoja.Enabled = False
            Return True
        End If



        Return True

    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' verifica_combo_loja may have switched optLoja to 2, so the mode test below reads the
        ' updated value.
        If verifica_combo_loja() = False Then Exit Sub
        ' A one-column table of store codes passed to the query. It has no rows in mode 2.
        Dim dtLoja As New DataTable("envio")
        dtLoja.Columns.Add("codigo", GetType(Integer))

        If optLoja.EditValue = 1 Then
            For index As Integer = 0 To cmbLoja.Properties.Items.GetCheckedValues.Count - 1
                Dim item = cmbLoja.Properties.Items.GetCheckedValues(index)
                dtLoja.Rows.Add()
                ' Rows(index) works because the table starts empty and one row is added per
                ' iteration, so the row number equals the loop index. Each checked value must
                ' convert to an integer, or CInt throws into the form's error handler.
                dtLoja.Rows(index)("codigo") = CInt(item.ToString)
            Next
        End If

        Dim wb_erro As Boolean = False
        ' All four dates are stripped of their time part before being sent, so the time shown in
        ' the editors does not affect the range.
        Dim dtInicio_ As Date = data_sem_hora(dtInicio.DateTime)
        Dim dtFinal_ As Date = data_sem_hora(dtFinal.DateTime)
        Dim dtInicioCompara_ As Date = data_sem_hora(dtInicioCompara.DateTime)
        Dim dtFinalCompara_ As Date = data_sem_hora(dtFinalCompara.DateTime)

        ' Clearing the old tables and hiding the grid means a failed query shows nothing rather
        ' than the previous result.
        ds.Tables.Clear()
        GridControl1.Visible = False

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                ds = dsConsultas_Evrovia(wn_wregcliente, dtInicio_, dtFinal_, dtInicioCompara_, dtFinalCompara_, dtLoja)
            Else
                Dim web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                web = criar_obj_web(0)
                ds = web.dsConsultas_Evrovia(wn_wregcliente, dtInicio_, dtFinal_, dtInicioCompara_, dtFinalCompara_, dtLoja)
            End If

            ' An answer with no tables is treated as failure. preencher_colunas and
            ' eliminar_linhas_vazias run only when tables exist.
            If ds.Tables.Count = 0 Then wb_erro = True


            If wb_erro = False Then
                preencher_colunas()
                eliminar_linhas_vazias()
            End If


            fechar_aguardando()

            If wb_erro = True Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If


            ' Only the "grupocategoria" table is bound. The grid columns named in
            ' definir_exibicao_colunas must exist in it.
            EvroviaBindingSource.DataSource = ds.Tables("grupocategoria")

            ' Reapplies the layout last picked with the Valor, Qtd or Usuario buttons.
            definir_exibicao_colunas(wn_tipoatual)

            GridControl1.Visible = True
            GridView1.ExpandAllGroups()

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try

    End Sub


    Private Sub cmdValor_Click(sender As Object, e As EventArgs) Handles cmdValor.Click
        ' Storing the mode makes the next query keep the value layout.
        wn_tipoatual = 1
        definir_exibicao_colunas(1)
    End Sub

    Private Sub cmdQtd_Click(sender As Object, e As EventArgs) Handles cmdQtd.Click
        wn_tipoatual = 2
        definir_exibicao_colunas(2)
    End Sub

    Private Sub cmdUsuario_Click(sender As Object, e As EventArgs) Handles cmdUsuario.Click
        'antes de carregar verifica se existe arquivo com as personalizações salvas
        Dim path As String
        ' Same folder and file name, Me.Name plus ".xml" under XML in the current directory, that
        ' mode 3 depends on. If the file is missing, wn_tipoatual is left unchanged.
        path = CurDir() & "\XML\" & Trim(Me.Name) & ".xml"
        Dim file As IO.FileInfo = New IO.FileInfo(path)

        If file.Exists = False Then
            mensagem("Atenção!", "Arquivo de layout não existe.")
            Exit Sub
        End If

        wn_tipoatual = 3
        definir_exibicao_colunas(3)
    End Sub

    Private Sub GroupControl8_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl8.CustomButtonClick
        ' Saves under Me.Name, the same key that carregar_layout_grid receives in mode 3.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    ''' <summary>
    ''' Always returns True. Values other than 1, 2 and 3 change nothing.
    ''' </summary>
    Public Function definir_exibicao_colunas(ByVal wn_tipo As Integer) As Boolean

        Select Case wn_tipo
            Case 1
                GridView1.Columns("grupo").Visible = True
                GridView1.Columns("categoria").Visible = True
                GridView1.Columns("pant1").Visible = True
                GridView1.Columns("patu1").Visible = True
                GridView1.Columns("vanterior").Visible = True
                GridView1.Columns("vatual").Visible = True
                GridView1.Columns("dif1").Visible = True
                GridView1.Columns("eanteriorcusto").Visible = True
                GridView1.Columns("eatualcusto").Visible = True
                GridView1.Columns("dif2").Visible = True
                GridView1.Columns("pant2").Visible = True
                GridView1.Columns("patu2").Visible = True
                GridView1.Columns("pedanterior").Visible = True
                GridView1.Columns("pedatual").Visible = True
                GridView1.Columns("pedposterior").Visible = True
                GridView1.Columns("pedfuturo").Visible = True
                GridView1.Columns("pedtotal").Visible = True
                GridView1.Columns("qtdatual").Visible = False
                GridView1.Columns("custoatual").Visible = False
                GridView1.Columns("qtdanterior").Visible = False
                GridView1.Columns("custoanterior").Visible = False
                GridView1.Columns("qtdestoquehoje").Visible = False
                GridView1.Columns("custoestoquehoje").Visible = False
                GridView1.Columns("qtdestoqueatual").Visible = False
                GridView1.Columns("qtdestoqueanterior").Visible = False
                GridView1.Columns("eanteriorvenda").Visible = False
                GridView1.Columns("eatualvenda").Visible = False
                GridView1.Columns("ehojevenda").Visible = False
                GridView1.Columns("dif3").Visible = False
                GridView1.Columns("dif4").Visible = False
                GridView1.Columns("pedanteriorqtd").Visible = False
                GridView1.Columns("pedatualqtd").Visible = False
                GridView1.Columns("pedposteriorqtd").Visible = False
                GridView1.Columns("pedfuturoqtd").Visible = False
                GridView1.Columns("pedtotalqtd").Visible = False

                GridView1.Columns("grupo").VisibleIndex = 0
                ' "categoria" is set to index 0 after "grupo", so it ends up leftmost. "grupo" is
                ' grouped below.
                GridView1.Columns("categoria").VisibleIndex = 0
                GridView1.Columns("pant1").VisibleIndex = 1
                GridView1.Columns("patu1").VisibleIndex = 2
                GridView1.Columns("vanterior").VisibleIndex = 3
                GridView1.Columns("vatual").VisibleIndex = 4
                GridView1.Columns("dif1").VisibleIndex = 5
                GridView1.Columns("eanteriorcusto").VisibleIndex = 6
                GridView1.Columns("eatualcusto").VisibleIndex = 7
                GridView1.Columns("dif2").VisibleIndex = 8
                GridView1.Columns("pant2").VisibleIndex = 9
                GridView1.Columns("patu2").VisibleIndex = 10
                GridView1.Columns("pedanterior").VisibleIndex = 11
                GridView1.Columns("pedatual").VisibleIndex = 12
                GridView1.Columns("pedposterior").VisibleIndex = 13
                GridView1.Columns("pedfuturo").VisibleIndex = 14
                GridView1.Columns("pedtotal").VisibleIndex = 15

                ' Group() runs on every call, so switching layouts keeps "grupo" as the grouping
                ' column, and the groups are expanded again afterward.
                GridView1.Columns("grupo").Group()

                GridView1.ExpandAllGroups()
            Case 2
                GridView1.Columns("grupo").Visible = True
                GridView1.Columns("categoria").Visible = True
                GridView1.Columns("pant1").Visible = False
                GridView1.Columns("patu1").Visible = False
                GridView1.Columns("vanterior").Visible = False
                GridView1.Columns("vatual").Visible = False
                GridView1.Columns("dif1").Visible = False
                GridView1.Columns("eanteriorcusto").Visible = False
                GridView1.Columns("eatualcusto").Visible = False
                GridView1.Columns("dif2").Visible = False
                GridView1.Columns("pant2").Visible = False
                GridView1.Columns("patu2").Visible = False
                GridView1.Columns("pedanterior").Visible = False
                GridView1.Columns("pedatual").Visible = False
                GridView1.Columns("pedposterior").Visible = False
                GridView1.Columns("pedfuturo").Visible = False
                GridView1.Columns("pedtotal").Visible = False
                ' The quantity layout hides every value and cost column and shows the quantity
                ' counterparts: sales, stock, the dif3 and dif4 differences and the order
                ' quantities.
                GridView1.Columns("qtdatual").Visible = True
                GridView1.Columns("custoatual").Visible = False
                GridView1.Columns("qtdanterior").Visible = True
                GridView1.Columns("custoanterior").Visible = False
                GridView1.Columns("qtdestoquehoje").Visible = False
                GridView1.Columns("custoestoquehoje").Visible = False
                GridView1.Columns("qtdestoqueatual").Visible = True
                GridView1.Columns("qtdestoqueanterior").Visible = True
                GridView1.Columns("eanteriorvenda").Visible = False
                GridView1.Columns("eatualvenda").Visible = False
                GridView1.Columns("ehojevenda").Visible = False
                GridView1.Columns("dif3").Visible = True
                GridView1.Columns("dif4").Visible = True
                GridView1.Columns("pedanteriorqtd").Visible = True
                GridView1.Columns("pedatualqtd").Visible = True
                GridView1.Columns("pedposteriorqtd").Visible = True
                GridView1.Columns("pedfuturoqtd").Visible = True
                GridView1.Columns("pedtotalqtd").Visible = True

                GridView1.Columns("grupo").VisibleIndex = 0
                ' As in the value layout, "categoria" is placed at index 0 last so it is the first
                ' visible column.
                GridView1.Columns("categoria").VisibleIndex = 0
                GridView1.Columns("qtdanterior").VisibleIndex = 1
                GridView1.Columns("qtdatual").VisibleIndex = 2
                GridView1.Columns("dif3").VisibleIndex = 3
                GridView1.Columns("qtdestoqueanterior").VisibleIndex = 4
                GridView1.Columns("qtdestoqueatual").VisibleIndex = 5
                GridView1.Columns("dif4").VisibleIndex = 6
                GridView1.Columns("pedanteriorqtd").VisibleIndex = 7
                GridView1.Columns("pedatualqtd").VisibleIndex = 8
                GridView1.Columns("pedposteriorqtd").VisibleIndex = 9
                GridView1.Columns("pedfuturoqtd").VisibleIndex = 10
                GridView1.Columns("pedtotalqtd").VisibleIndex = 11

                GridView1.Columns("grupo").Group()

                GridView1.ExpandAllGroups()
            Case 3
                ' Replaces the whole column setup with the saved user layout instead of setting
                ' columns one by one.
                carregar_layout_grid(GridView1, Me.Name)
        End Select

        Return True

    End Function

End Class
