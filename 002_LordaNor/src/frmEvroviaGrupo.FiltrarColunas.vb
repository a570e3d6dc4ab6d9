' Lets the user compare per-group sales, stock and order figures for a chosen period against a
' comparison period, which defaults to one year earlier, either for all stores or for a checked
' subset of them. On load, the store and group lookup tables come from either a local service
' object or a SOAP client, depending on the access type, and are bound to their editors; if that
' load fails, the form is disposed. The search button sends the dates and the chosen store codes
' and receives a DataSet into the shared ds field. It then merges that DataSet's tables into the
' grupocategoria rows by group code and binds the result to the grid. Which columns are shown is
' driven by wn_tipoatual: a value view, a quantity view, or a layout saved to and loaded from an
' XML file.
Partial Public Class frmEvroviaGrupo
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' ORs the CP_NOCLOSE_BUTTON flag into the class style built by the base XtraForm; the property
    ''' is read each time the window handle is created, so the flag applies to every handle the form
    ''' gets.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim baseParams = MyBase.CreateParams
            baseParams.ClassStyle = baseParams.ClassStyle Or _
                        CP_NOCLOSE_BUTTON

            Return baseParams
        End Get
    End Property

    Private Sub frmEvroviaGrupo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Dispose ends the form when the lookup tables could not be loaded; carregar_dataset has
        ' already shown the error by then.
        If Not carregar_dataset() Then
            Me.Dispose()
        Else
            Me.dtInicio.DateTime = Rotinas.primeiro_dia(Today)
            Me.dtFinal.DateTime = Rotinas.ultimo_dia(Today)
            Me.dtInicioCompara.DateTime = Me.dtInicio.DateTime.AddYears(-1)
            ' AddYears(-1) clamps a 29 February end date to the 28th, so the shifted date goes
            ' back through ultimo_dia, the same routine that produced dtFinal.
            Me.dtFinalCompara.DateTime = Rotinas.ultimo_dia(Me.dtFinal.DateTime.AddYears(-1))
            ' Option 2 is the all-stores mode: the store combo stays disabled and the query later
            ' sends no store codes.
            Me.optLoja.EditValue = 2
            Me.cmbLoja.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Reloads the store and group lookup tables and binds them to their BindingSources. It returns
    ''' False, after showing an error, when either table is empty or any call throws. It also clears
    ''' the evrovia table and hides the grid, so a reload never leaves old results visible.
    ''' </summary>
    Public Function carregar_dataset() As Boolean
        tbLoja.Rows.Clear()
        tbGrupo.Rows.Clear()

        Me.DsConsultas.evrovia.Rows.Clear()
        Me.GridControl1.Visible = False

        Try
            Call Rotinas.exibir_aguardando()
            ' Access type "D" calls WebServiceLocal directly; any other value goes through the
            ' SOAP client returned by criar_obj_web(0), and both paths must return tables of the
            ' same shape.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbLoja = WebServiceLocal.dsCadastros_loja_resumo_ativasretaguarda(VariaveisPublicas.wn_wregcliente)
                tbGrupo = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "grupo", "descricao")
            Else
                Dim wsc As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsc = Rotinas.criar_obj_web(0)
                tbLoja = wsc.dsCadastros_loja_resumo_ativasretaguarda(VariaveisPublicas.wn_wregcliente)
                tbGrupo = wsc.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "grupo", "descricao")
            End If
            ' The waiting indicator is closed before any message is shown, both here and in the
            ' Catch block, so it never sits over an error dialog.
            Call Rotinas.fechar_aguardando()

            ' Or evaluates both checks; what counts as empty is decided by tb_Vazia.
            If Rotinas.tb_Vazia(tbLoja) Or
               Rotinas.tb_Vazia(tbGrupo) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                Me.LojaBindingSource.DataSource = tbLoja
                Me.GrupoBindingSource.DataSource = tbGrupo
            End If

            Return True
        Catch ex As Exception
            Call Rotinas.fechar_aguardando()
            Call Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' EditValue 1 means a chosen subset of stores and enables the checked combo; any other value
    ''' disables it.
    ''' </summary>
    Private Sub optLoja_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged
        If Me.optLoja.EditValue = 1 Then
            Me.cmbLoja.Enabled = True
        Else
            Me.cmbLoja.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Validates the store choice before a query. All-stores mode passes at once. In subset mode,
    ''' zero checked stores fails with a message and moves focus to the combo. Checking every store
    ''' is folded back into mode 2, so the query sends an empty store table instead of every code:
    ''' with 5 items and 5 checked the mode becomes 2, while 3 of 5 stays in mode 1.
    ''' </summary>
    Public Function verifica_combo_loja() As Boolean
        If Me.optLoja.EditValue = 2 Then
            Return True
        End If

        If Me.cmbLoja.Properties.Items.GetCheckedValues.Count = 0 Then
            Call Rotinas.mensagem("Atenção!", "Selecione pelo menos uma loja.")
            Me.cmbLoja.Focus()
            Return False
        Else
            If Me.cmbLoja.Properties.Items.Count = Me.cmbLoja.Properties.Items.GetCheckedValues.Count Then
                Me.optLoja.EditValue = 2
                Me.cmbLoja.Enabled = False
                Return True
            Else
                Return True
            End If
        End If
    End Function

    ''' <summary>
    ''' Runs the comparison query. It validates the store choice, builds the store table and four
    ''' date-only bounds, and calls the service. It then merges and prunes the returned tables,
    ''' binds grupocategoria and re-applies the current column mode.
    ''' </summary>
    Private Sub SimpleButton5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SimpleButton5.Click
        If Not verifica_combo_loja() Then
            Exit Sub
        End If

        Dim wt_lojas As New DataTable("envio")
        wt_lojas.Columns.Add("codigo", GetType(Integer))
        Dim dtIn, dtFn, dtRe, dtRf As Date
        Dim wb_erro As Boolean

        ' Only subset mode fills wt_lojas; in all-stores mode the table is sent with its codigo
        ' column and no rows.
        If Me.optLoja.EditValue = 1 Then
            For I = 0 To Me.cmbLoja.Properties.Items.GetCheckedValues.Count - 1
                Dim item = Me.cmbLoja.Properties.Items.GetCheckedValues(I)
                ' Rows(I) is the row just added because wt_lojas starts empty and gains exactly
                ' one row per pass; each checked value must convert to Integer through CInt, or
                ' the Click handler throws before the Try.
                wt_lojas.Rows.Add()
                wt_lojas.Rows(I)("codigo") = CInt(item.ToString)
                item = Nothing
            Next
        End If
        wb_erro = False

        ' All four bounds are passed through data_sem_hora before being sent to the service.
        dtIn = Rotinas.data_sem_hora(Me.dtInicio.DateTime)
        dtFn = Rotinas.data_sem_hora(Me.dtFinal.DateTime)
        dtRe = Rotinas.data_sem_hora(Me.dtInicioCompara.DateTime)
        dtRf = Rotinas.data_sem_hora(Me.dtFinalCompara.DateTime)

        ' Old tables are dropped and the grid hidden before the call, so a failure leaves no stale
        ' results on screen.
        ds.Tables.Clear()
        Me.GridControl1.Visible = False
        Try
            Call Rotinas.exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                ds = WebServiceLocal.dsConsultas_EvroviaGrupo(VariaveisPublicas.wn_wregcliente,
                                                              dtIn, dtFn, dtRe, dtRf, wt_lojas)
            Else
                Dim wsc As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsc = Rotinas.criar_obj_web(0)
                ds = wsc.dsConsultas_EvroviaGrupo(VariaveisPublicas.wn_wregcliente,
                                                  dtIn, dtFn, dtRe, dtRf, wt_lojas)
            End If

            ' A DataSet with no tables counts as failure: the merge is skipped and a generic error
            ' is shown after the waiting indicator closes.
            If ds.Tables.Count = 0 Then
                wb_erro = True
            End If

            If wb_erro = False Then
                ' The merge and eliminar_linhas_vazias both work on the freshly received ds; any
                ' exception in either, such as a group code with no matching row, lands in the
                ' Catch below.
                Call preencher_colunas()

                eliminar_linhas_vazias()
            End If
            Call Rotinas.fechar_aguardando()

            If wb_erro Then
                Call Rotinas.erro_comum("Não foi possível processar consulta.")
                Exit Sub
            Else
                Me.EvroviaBindingSource.DataSource = ds.Tables("grupocategoria")
                ' wn_tipoatual holds the last view picked with the Valor, Qtd or Usuario buttons,
                ' so a new query keeps that column set.
                Call definir_exibicao_colunas(wn_tipoatual)
                Me.GridControl1.Visible = True
            End If
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
        End Try
    End Sub

    Private Sub cmdValor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdValor.Click
        ' The mode is stored before it is applied, so later queries re-apply the value view.
        wn_tipoatual = 1
        Call definir_exibicao_colunas(1)
    End Sub

    Private Sub cmdQtd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdQtd.Click
        wn_tipoatual = 2
        Call definir_exibicao_colunas(2)
    End Sub

    Private Sub cmdUsuario_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUsuario.Click
        ' The layout path is built from the process's current directory rather than the
        ' executable's folder, plus the form name; mode 3 is set only when that file exists, so a
        ' missing file leaves wn_tipoatual unchanged.
        Dim wc_caminho As String = CurDir() & "\XML\" & Trim(Me.Name) & ".xml"
        Dim fi As New System.IO.FileInfo(wc_caminho)

        If fi.Exists = False Then
            Call Rotinas.mensagem("Atenção!", "Arquivo de layout não existe.")
        Else
            wn_tipoatual = 3
            Call definir_exibicao_colunas(3)
        End If
    End Sub

    Private Sub GroupControl8_CustomButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl8.CustomButtonClick
        ' Saves GridView1's current layout under the form name; definir_exibicao_colunas(3) loads
        ' it back.
        Call Rotinas.salvar_layout_grid(Me.GridView1, Me.Name, True)
    End Sub

#Region "Rotinas "
    ''' <summary>
    ''' Sets which grid columns are shown and in what order. Mode 1 shows grupo plus 15 value,
    ''' stock-cost and order-value columns at indexes 0 to 15. Mode 2 shows grupo plus 11 quantity
    ''' columns at 0 to 11. Mode 3 hands everything to the saved layout. Any other number changes
    ''' nothing, and the result is always True.
    ''' </summary>
    Public Function definir_exibicao_colunas(ByVal wn_tipo As Integer) As Boolean
        Select Case wn_tipo
            Case 1
                Me.GridView1.Columns("grupo").Visible = True
                Me.GridView1.Columns("pant1").Visible = True
                Me.GridView1.Columns("patu1").Visible = True
                Me.GridView1.Columns("vanterior").Visible = True
                Me.GridView1.Columns("vatual").Visible = True
                Me.GridView1.Columns("dif1").Visible = True
                Me.GridView1.Columns("eanteriorcusto").Visible = True
                Me.GridView1.Columns("eatualcusto").Visible = True
                Me.GridView1.Columns("dif2").Visible = True
                Me.GridView1.Columns("pant2").Visible = True
                Me.GridView1.Columns("patu2").Visible = True
                Me.GridView1.Columns("pedanterior").Visible = True
                Me.GridView1.Columns("pedatual").Visible = True
                Me.GridView1.Columns("pedposterior").Visible = True
                Me.GridView1.Columns("pedfuturo").Visible = True
                Me.GridView1.Columns("pedtotal").Visible = True

                ' custoatual, custoanterior, qtdestoquehoje, custoestoquehoje and the three venda
                ' stock columns stay hidden in both fixed modes; only a saved layout can show
                ' them, even though preencher_colunas fills them.
                Me.GridView1.Columns("qtdatual").Visible = False
                Me.GridView1.Columns("custoatual").Visible = False

                Me.GridView1.Columns("qtdanterior").Visible = False
                Me.GridView1.Columns("custoanterior").Visible = False

                Me.GridView1.Columns("qtdestoquehoje").Visible = False
                Me.GridView1.Columns("custoestoquehoje").Visible = False

                Me.GridView1.Columns("qtdestoqueatual").Visible = False
                Me.GridView1.Columns("qtdestoqueanterior").Visible = False

                Me.GridView1.Columns("eanteriorvenda").Visible = False
                Me.GridView1.Columns("eatualvenda").Visible = False
                Me.GridView1.Columns("ehojevenda").Visible = False

                Me.GridView1.Columns("dif3").Visible = False
                Me.GridView1.Columns("dif4").Visible = False

                Me.GridView1.Columns("pedanteriorqtd").Visible = False
                Me.GridView1.Columns("pedatualqtd").Visible = False
                Me.GridView1.Columns("pedposteriorqtd").Visible = False
                Me.GridView1.Columns("pedfuturoqtd").Visible = False
                Me.GridView1.Columns("pedtotalqtd").Visible = False

                Me.GridView1.Columns("grupo").VisibleIndex = 0
                Me.GridView1.Columns("pant1").VisibleIndex = 1
                Me.GridView1.Columns("patu1").VisibleIndex = 2
                Me.GridView1.Columns("vanterior").VisibleIndex = 3
                Me.GridView1.Columns("vatual").VisibleIndex = 4
                Me.GridView1.Columns("dif1").VisibleIndex = 5
                Me.GridView1.Columns("eanteriorcusto").VisibleIndex = 6
                Me.GridView1.Columns("eatualcusto").VisibleIndex = 7
                Me.GridView1.Columns("dif2").VisibleIndex = 8
                Me.GridView1.Columns("pant2").VisibleIndex = 9
                Me.GridView1.Columns("patu2").VisibleIndex = 10
                Me.GridView1.Columns("pedanterior").VisibleIndex = 11
                Me.GridView1.Columns("pedatual").VisibleIndex = 12
                Me.GridView1.Columns("pedposterior").VisibleIndex = 13
                Me.GridView1.Columns("pedfuturo").VisibleIndex = 14
                Me.GridView1.Columns("pedtotal").VisibleIndex = 15
            Case 2
                Me.GridView1.Columns("grupo").Visible = True
                Me.GridView1.Columns("pant1").Visible = False
                Me.GridView1.Columns("patu1").Visible = False
                Me.GridView1.Columns("vanterior").Visible = False
                Me.GridView1.Columns("vatual").Visible = False
                Me.GridView1.Columns("dif1").Visible = False
                Me.GridView1.Columns("eanteriorcusto").Visible = False
                Me.GridView1.Columns("eatualcusto").Visible = False
                Me.GridView1.Columns("dif2").Visible = False
                Me.GridView1.Columns("pant2").Visible = False
                Me.GridView1.Columns("patu2").Visible = False
                Me.GridView1.Columns("pedanterior").Visible = False
                Me.GridView1.Columns("pedatual").Visible = False
                Me.GridView1.Columns("pedposterior").Visible = False
                Me.GridView1.Columns("pedfuturo").Visible = False
                Me.GridView1.Columns("pedtotal").Visible = False

                Me.GridView1.Columns("qtdatual").Visible = True
                Me.GridView1.Columns("custoatual").Visible = False

                Me.GridView1.Columns("qtdanterior").Visible = True
                Me.GridView1.Columns("custoanterior").Visible = False

                Me.GridView1.Columns("qtdestoquehoje").Visible = False
                Me.GridView1.Columns("custoestoquehoje").Visible = False

                Me.GridView1.Columns("qtdestoqueatual").Visible = True
                Me.GridView1.Columns("qtdestoqueanterior").Visible = True

                Me.GridView1.Columns("eanteriorvenda").Visible = False
                Me.GridView1.Columns("eatualvenda").Visible = False
                Me.GridView1.Columns("ehojevenda").Visible = False

                Me.GridView1.Columns("dif3").Visible = True
                Me.GridView1.Columns("dif4").Visible = True

                Me.GridView1.Columns("pedanteriorqtd").Visible = True
                Me.GridView1.Columns("pedatualqtd").Visible = True
                Me.GridView1.Columns("pedposteriorqtd").Visible = True
                Me.GridView1.Columns("pedfuturoqtd").Visible = True
                Me.GridView1.Columns("pedtotalqtd").Visible = True


                ' Places dif3 after the sold-quantity pair and dif4 after the stock-quantity pair,
                ' followed by the five order-quantity columns.
                Me.GridView1.Columns("grupo").VisibleIndex = 0


                Me.GridView1.Columns("qtdanterior").VisibleIndex = 1
                Me.GridView1.Columns("qtdatual").VisibleIndex = 2
                Me.GridView1.Columns("dif3").VisibleIndex = 3

                Me.GridView1.Columns("qtdestoqueanterior").VisibleIndex = 4
                Me.GridView1.Columns("qtdestoqueatual").VisibleIndex = 5
                Me.GridView1.Columns("dif4").VisibleIndex = 6


                Me.GridView1.Columns("pedanteriorqtd").VisibleIndex = 7
                Me.GridView1.Columns("pedatualqtd").VisibleIndex = 8
                Me.GridView1.Columns("pedposteriorqtd").VisibleIndex = 9
                Me.GridView1.Columns("pedfuturoqtd").VisibleIndex = 10
                Me.GridView1.Columns("pedtotalqtd").VisibleIndex = 11

            Case 3
                ' The setup is replaced by the layout saved with the GroupControl8 button.
                ' cmdUsuario checks that the file exists, but a query that re-applies mode 3 does
                ' not check again.
                Call Rotinas.carregar_layout_grid(Me.GridView1, Me.Name)
        End Select

        Return True
    End Function

    ''' <summary>
    ''' Fills grupocategoria rows, matched by group code, from the sales, stock and order tables.
    ''' A DBNull in any converted field throws.
    ''' </summary>
    Public Function preencher_colunas() As Boolean
        ' Each source row's group code is resolved with retornar_linha_tabela. A code missing from
        ' grupocategoria yields -1, which is handed to acrescentar_valor in the first three loops
        ' and makes Rows(-1) throw in the later ones.
        Dim wn_linha, wn_contador As Integer
        Dim dw As DataRow
        wn_linha = -1

        ' Current-period sales feed the atual columns and previous-period sales the anterior
        ' columns, one acrescentar_valor call per figure.
        For wn_contador = 0 To ds.Tables("vendasatual").Rows.Count - 1
            dw = ds.Tables("vendasatual").Rows(wn_contador)

            wn_linha = retornar_linha_tabela(CInt(dw("cod_grupo")))

            acrescentar_valor(wn_linha, "vatual", False, CDec(dw("valorvenda")))
            acrescentar_valor(wn_linha, "qtdatual", False, CDec(dw("qtdvendida")))
            acrescentar_valor(wn_linha, "custoatual", False, CDec(dw("custototal")))

            dw = Nothing
        Next wn_contador

        For wn_contador = 0 To ds.Tables("vendasanterior").Rows.Count - 1
            dw = ds.Tables("vendasanterior").Rows(wn_contador)

            wn_linha = retornar_linha_tabela(CInt(dw("cod_grupo")))
            acrescentar_valor(wn_linha, "vanterior", False, CDec(dw("valorvenda")))
            acrescentar_valor(wn_linha, "qtdanterior", False, CDec(dw("qtdvendida")))
            acrescentar_valor(wn_linha, "custoanterior", False, CDec(dw("custototal")))

            dw = Nothing
        Next wn_contador

        ' The same stock totals are written into three column sets: hoje, atual and anterior. The
        ' estoquecc1 and estoquecc2 loops below reduce only the atual and anterior sets, so this
        ' loop must run first, and the hoje set keeps the unreduced figure.
        For wn_contador = 0 To ds.Tables("estoqueatual").Rows.Count - 1
            dw = ds.Tables("estoqueatual").Rows(wn_contador)
            wn_linha = retornar_linha_tabela(CInt(dw("cod_grupo")))

            acrescentar_valor(wn_linha, "custoestoquehoje", False, CDec(dw("totalcusto")))
            acrescentar_valor(wn_linha, "qtdestoquehoje", False, CDec(dw("totalquantidade")))

            acrescentar_valor(wn_linha, "eatualcusto", False, CDec(dw("totalcusto")))
            acrescentar_valor(wn_linha, "qtdestoqueatual", False, CDec(dw("totalquantidade")))

            acrescentar_valor(wn_linha, "eanteriorcusto", False, CDec(dw("totalcusto")))
            acrescentar_valor(wn_linha, "qtdestoqueanterior", False, CDec(dw("totalquantidade")))

            acrescentar_valor(wn_linha, "eanteriorvenda", False, CDec(dw("totalvenda")))
            acrescentar_valor(wn_linha, "eatualvenda", False, CDec(dw("totalvenda")))
            acrescentar_valor(wn_linha, "ehojevenda", False, CDec(dw("totalvenda")))

            dw = Nothing
        Next wn_contador


        For wn_contador = 0 To ds.Tables("estoquecc1").Rows.Count - 1
            wn_linha = retornar_linha_tabela(CInt(ds.Tables("estoquecc1").Rows(wn_contador)("cod_grupo")))

            dw = ds.Tables("grupocategoria").Rows(wn_linha)

            ' The subtraction is late-bound on the cell values. For example, eatualcusto at 1000
            ' after the stock loop with valorcusto 200 here leaves 800, while custoestoquehoje
            ' stays 1000; several estoquecc1 rows for one group each subtract.
            dw("eatualcusto") = dw("eatualcusto") - ds.Tables("estoquecc1").Rows(wn_contador)("valorcusto")
            dw("qtdestoqueatual") = dw("qtdestoqueatual") - ds.Tables("estoquecc1").Rows(wn_contador)("quantidade")

            dw("eatualvenda") = dw("eatualvenda") - ds.Tables("estoquecc1").Rows(wn_contador)("valorvenda")
            dw = Nothing
        Next wn_contador

        For wn_contador = 0 To ds.Tables("estoquecc2").Rows.Count - 1
            wn_linha = retornar_linha_tabela(CInt(ds.Tables("estoquecc2").Rows(wn_contador)("cod_grupo")))

            dw = ds.Tables("grupocategoria").Rows(wn_linha)
            ' estoquecc2 reduces the anterior stock set the same way and leaves the atual set
            ' untouched.
            dw("eanteriorcusto") = dw("eanteriorcusto") - ds.Tables("estoquecc2").Rows(wn_contador)("valorcusto")
            dw("qtdestoqueanterior") = dw("qtdestoqueanterior") - ds.Tables("estoquecc2").Rows(wn_contador)("quantidade")

            dw("eanteriorvenda") = dw("eanteriorvenda") - ds.Tables("estoquecc2").Rows(wn_contador)("valorvenda")
            dw = Nothing
        Next wn_contador

        For wn_contador = 0 To ds.Tables("tpedanterior").Rows.Count - 1
            wn_linha = retornar_linha_tabela(CInt(ds.Tables("tpedanterior").Rows(wn_contador)("cod_grupo")))

            dw = ds.Tables("grupocategoria").Rows(wn_linha)

            ' Order totals are assigned, not accumulated: if a group appears twice in tpedanterior
            ' the last row wins, and a group with no row keeps whatever its column already held.
            dw("pedanterior") = ds.Tables("tpedanterior").Rows(wn_contador)("totalpedido")
            dw("pedanteriorqtd") = ds.Tables("tpedanterior").Rows(wn_contador)("totalpedidoqtd")

            dw = Nothing
        Next wn_contador

        For wn_contador = 0 To ds.Tables("tpedatual").Rows.Count - 1
            wn_linha = retornar_linha_tabela(CInt(ds.Tables("tpedatual").Rows(wn_contador)("cod_grupo")))

            dw = ds.Tables("grupocategoria").Rows(wn_linha)

            dw("pedatual") = ds.Tables("tpedatual").Rows(wn_contador)("totalpedido")
            dw("pedatualqtd") = ds.Tables("tpedatual").Rows(wn_contador)("totalpedidoqtd")

            dw = Nothing
        Next wn_contador

        For wn_contador = 0 To ds.Tables("tpedposterior").Rows.Count - 1
            wn_linha = retornar_linha_tabela(CInt(ds.Tables("tpedposterior").Rows(wn_contador)("cod_grupo")))

            dw = ds.Tables("grupocategoria").Rows(wn_linha)

            dw("pedposterior") = ds.Tables("tpedposterior").Rows(wn_contador)("totalpedido")
            dw("pedposteriorqtd") = ds.Tables("tpedposterior").Rows(wn_contador)("totalpedidoqtd")

            dw = Nothing
        Next wn_contador

        For wn_contador = 0 To ds.Tables("tpedfuturo").Rows.Count - 1
            wn_linha = retornar_linha_tabela(CInt(ds.Tables("tpedfuturo").Rows(wn_contador)("cod_grupo")))

            dw = ds.Tables("grupocategoria").Rows(wn_linha)

            ' tpedfuturo is the last table merged; pedtotal and pedtotalqtd are never written by
            ' this method.
            dw("pedfuturo") = ds.Tables("tpedfuturo").Rows(wn_contador)("totalpedido")
            dw("pedfuturoqtd") = ds.Tables("tpedfuturo").Rows(wn_contador)("totalpedidoqtd")

            dw = Nothing
        Next wn_contador

        ' Always returns True, so failures surface only as exceptions caught by the query handler.
        Return True
    End Function

    ''' <summary>
    ''' Scans grupocategoria linearly for the first row whose grupo equals the code and returns its
    ''' index, or -1 when none matches; it is called once per source row, so the merge costs about
    ''' source rows times group rows comparisons.
    ''' </summary>
    Public Function retornar_linha_tabela(ByVal wn_grupo As Integer) As Integer
        Dim occ As Integer
        Dim wn_linha As Integer = -1

        For occ = 0 To ds.Tables("grupocategoria").Rows.Count - 1
            Dim dw As DataRow = ds.Tables("grupocategoria").Rows(occ)

            ' Exit For keeps the first match, so a duplicate group code in grupocategoria leaves
            ' its later copies unused.
            If dw("grupo") = wn_grupo Then
                wn_linha = occ
                Exit For
            End If

            dw = Nothing
        Next occ

        Return wn_linha
    End Function
#End Region
End Class
