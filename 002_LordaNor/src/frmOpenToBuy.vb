''' <summary>
''' Builds an open-to-buy grid of stock, sales and pending orders per group and category for a
''' chosen date, covering either all stores or only the checked ones. On load it fills the store,
''' group and category lookup tables from WebServiceLocal or a SOAP client, depending on
''' wc_tipoacesso, and disposes itself if that fails. The query button fetches a DataSet whose
''' "grupocategoria" table becomes the grid's rows. preencher_colunas folds the other returned
''' tables into it, then eliminar_linhas_vazias derives projections and drops all-zero rows.
''' wn_tipoatual remembers the value, quantity or saved-layout view so it is reapplied after each
''' query and named in the print header.
''' </summary>
Public Class frmOpenToBuy
    ''' <summary>
    ''' Lookup tables for the store checklist, groups and categories; carregar_dataset replaces them
    ''' with server results and binds them.
    ''' </summary>
    Dim tbLoja As New DataTable
    Dim tbGrupo As New DataTable
    Dim tbCategoria As New DataTable
    ''' <summary>
    ''' Result of the last query; the merge, lookup and cleanup functions read and write its tables
    ''' by name, so they only work after SimpleButton3_Click has assigned it.
    ''' </summary>
    Dim ds As New DataSet
    ''' <summary>
    ''' Current column view: 1 value, 2 quantity, 3 saved layout. It starts at 1, so the first query
    ''' shows value columns.
    ''' </summary>
    Dim wn_tipoatual As Integer = 1
    ''' <summary>
    ''' Win32 CS_NOCLOSE class style bit; OR-ed into the class style below, it disables the window's
    ''' close button, so SimpleButton1 is how the form gets closed.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    Protected Overloads Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Private Sub frmOpenToBuy_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' If any lookup load fails, the form disposes itself at once instead of opening with empty
        ' combos.
        If Not carregar_dataset() Then
            Me.Dispose()
        Else
            Me.dtInicio.DateTime = Today
            ' Option 2 means all stores, so the store checklist starts disabled; option 1 enables
            ' it through optLoja_SelectedIndexChanged.
            Me.optLoja.EditValue = 2
            Me.cmbLoja.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when all three lookup tables come back with rows; on an empty table or an
    ''' exception it closes the wait indicator, shows the error and returns False.
    ''' </summary>
    Public Function carregar_dataset() As Boolean
        ' Clearing rows and hiding the grid first means a failed reload leaves no stale lookup or
        ' result data on screen.
        tbLoja.Rows.Clear()
        tbGrupo.Rows.Clear()
        tbCategoria.Rows.Clear()
        Me.DsConsultas.open.Rows.Clear()
        Me.GridControl1.Visible = False
        Try
            exibir_aguardando()
            ' Access type "D" calls WebServiceLocal directly; any other value goes through the
            ' SOAP client from criar_obj_web(0), asking for the same three tables with the same
            ' arguments.
            If wc_tipoacesso = "D" Then
                tbLoja = WebServiceLocal.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
                tbGrupo = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "grupo", "descricao")
                tbCategoria = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "categoria", "ordem")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbLoja = ws.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
                tbGrupo = ws.carrega_cadastro_padrao(wn_wregcliente, "grupo", "descricao")
                tbCategoria = ws.carrega_cadastro_padrao(wn_wregcliente, "categoria", "ordem")
            End If
            fechar_aguardando()
            ' Or evaluates all three checks, and any single empty table fails the whole load.
            If tb_Vazia(tbLoja) Or tb_Vazia(tbGrupo) Or tb_Vazia(tbCategoria) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carregar_dataset = False
                Exit Function
            End If
            Me.LojaBindingSource.DataSource = tbLoja
            Me.GrupoBindingSource.DataSource = tbGrupo
            Me.CategoriaBindingSource.DataSource = tbCategoria
            carregar_dataset = True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            carregar_dataset = False
        End Try
    End Function

    Private Sub optLoja_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optLoja.SelectedIndexChanged
        If Me.optLoja.EditValue = 1 Then
            Me.cmbLoja.Enabled = True
        Else
            Me.cmbLoja.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Runs the query: checks the store choice, calls dsConsultas_Open, merges the returned tables
    ''' into "grupocategoria", binds it and reapplies the current view; errors from any step are
    ''' shown after the wait indicator closes.
    ''' </summary>
    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        ' The time part is stripped so only the reference day is sent.
        Dim wd_data As Date = data_sem_hora(Me.dtInicio.DateTime)
        Dim wl_erro As Boolean = False
        Dim wn_loja As Integer = 0
        ' wn_loja is 1 when the user picked specific stores and 0 for all stores; it is sent
        ' together with the store table.
        If Me.optLoja.EditValue = 1 Then wn_loja = 1
        Dim tb_loja As New DataTable("lojas")
        tb_loja.Columns.Add("codigo", GetType(Integer))
        If wn_loja = 1 Then
            If Me.cmbLoja.Properties.Items.GetCheckedValues.Count = 0 Then
                mensagem("Atenção!", "Selecione pelo menos uma loja.")
                Me.cmbLoja.Focus()
                Exit Sub
            End If
            ' Codes are listed only when some, but not all, stores are checked; with every store
            ' checked the table stays empty while wn_loja is still 1.
            If Me.cmbLoja.Properties.Items.GetCheckedValues.Count <> Me.cmbLoja.Properties.Items.Count Then
                For wn_contador As Integer = 0 To Me.cmbLoja.Properties.Items.GetCheckedValues.Count - 1
                    With Me.cmbLoja.Properties.Items.GetCheckedValues.Item(wn_contador)
                        ' The table starts empty and rows are added in loop order, so
                        ' Rows(wn_contador) is the row just added.
                        tb_loja.Rows.Add()
                        tb_loja.Rows(wn_contador)("codigo") = CInt(.ToString)
                    End With
                Next
            End If
        End If
        ds.Tables.Clear()
        Me.GridControl1.Visible = False
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ds = WebServiceLocal.dsConsultas_Open(wn_wregcliente, wd_data, wn_loja, tb_loja)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                ds = ws.dsConsultas_Open(wn_wregcliente, wd_data, wn_loja, tb_loja)
            End If
            ' Only an empty DataSet counts as a processing failure; a missing named table instead
            ' raises an exception inside the merge steps, which the Catch reports.
            If ds.Tables.Count = 0 Then wl_erro = True
            If Not wl_erro Then
                ' Order matters: captions come first, preencher_colunas then fills raw totals, and
                ' eliminar_linhas_vazias computes the derived columns from those totals.
                nome_das_colunas()
                preencher_colunas()
                eliminar_linhas_vazias()
            End If
            fechar_aguardando()
            If wl_erro Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If
            ' Binding happens after the merge so the grid shows finished rows, and wn_tipoatual
            ' keeps the user's last chosen view across queries.
            Me.OpenBindingSource.DataSource = ds.Tables("grupocategoria")
            definir_exibicao_colunas(wn_tipoatual)
            Me.GridControl1.Visible = True
            Me.GridView1.ExpandAllGroups()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    Private Sub cmdValor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdValor.Click
        ' Storing the mode before applying it lets later queries and the print header follow the
        ' same view.
        wn_tipoatual = 1
        definir_exibicao_colunas(1)
    End Sub

    Private Sub cmdQtd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdQtd.Click
        wn_tipoatual = 2
        definir_exibicao_colunas(2)
    End Sub

    Private Sub cmdUsuario_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUsuario.Click
        ' The layout path is the XML folder under the current directory plus the form name.
        Dim wc_arquivo As String = CurDir() & "\XML\" & Trim(Me.Name) & ".xml"
        Dim longo As New IO.FileInfo(wc_arquivo)
        ' When the file is missing, wn_tipoatual is left unchanged and the previous view stays in
        ' effect.
        If Not longo.Exists Then
            mensagem("Atenção!", "Arquivo de layout não existe.")
        Else
            wn_tipoatual = 3
            definir_exibicao_colunas(3)
        End If
    End Sub

    Private Sub GroupControl8_CustomButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl8.CustomButtonClick
        ' Saves the grid layout under the form name, the same key carregar_layout_grid reads in
        ' view 3.
        salvar_layout_grid(Me.GridView1, Me.Name, True)
    End Sub

    Public Function nome_das_colunas() As Boolean
        ' Both labels use the reference month; the previous one keeps that month and lowers the
        ' year by one. Because & binds looser than -, a year Y is decremented as a number before
        ' concatenation, not appended as text.
        Dim wc_mes_atual As String = mes_abreviado(Month(Me.dtInicio.DateTime)) & "/" & Year(Me.dtInicio.DateTime)
        Dim wc_mes_anterior As String = mes_abreviado(Month(Me.dtInicio.DateTime)) & "/" & Year(Me.dtInicio.DateTime) - 1
        ' Value and quantity columns get matching captions, since only one of the two sets is
        ' visible at a time.
        GridView1.Columns("eatualcusto").Caption = "Estoque " & Format(Me.dtInicio.DateTime, "d")
        GridView1.Columns("vatual").Caption = "Venda Acumulada " & wc_mes_atual
        GridView1.Columns("vanterior").Caption = "Venda Real " & wc_mes_anterior
        GridView1.Columns("vprojetada").Caption = "Venda Projetada " & wc_mes_atual
        GridView1.Columns("pedidos").Caption = "Pedidos Pendentes + Atrasados"
        GridView1.Columns("eatualcusto2").Caption = "Estoque Final " & wc_mes_atual
        GridView1.Columns("eanteriorcusto").Caption = "Estoque Final " & wc_mes_anterior
        GridView1.Columns("cancelarcomprar").Caption = "Cancelar ou Comprar"
        '
        GridView1.Columns("eatualqtd").Caption = "Estoque " & Format(Me.dtInicio.DateTime, "d")
        GridView1.Columns("vatualqtd").Caption = "Venda Acumulada " & wc_mes_atual
        GridView1.Columns("vanteriorqtd").Caption = "Venda Real " & wc_mes_anterior
        GridView1.Columns("vprojetadaqtd").Caption = "Venda Projetada " & wc_mes_atual
        GridView1.Columns("pedidosqtd").Caption = "Pedidos Pendentes + Atrasados"
        GridView1.Columns("eatualqtd2").Caption = "Estoque Final " & wc_mes_atual
        GridView1.Columns("eanteriorqtd").Caption = "Estoque Final " & wc_mes_anterior
        GridView1.Columns("cancelarcomprarqtd").Caption = "Cancelar ou Comprar"
        Return True
    End Function

    ''' <summary>
    ''' Shows either the value columns (1) or the quantity columns (2), or loads the saved layout
    ''' (3); any other value changes nothing and still returns True.
    ''' </summary>
    Public Function definir_exibicao_colunas(ByVal wn_tipo As Integer) As Boolean
        Select Case wn_tipo
            Case 1 ' valor
                GridView1.Columns("grupo").Visible = True
                GridView1.Columns("categoria").Visible = True
                GridView1.Columns("eatualcusto").Visible = True
                GridView1.Columns("vatual").Visible = True
                GridView1.Columns("vanterior").Visible = True
                GridView1.Columns("vprojetada").Visible = True
                GridView1.Columns("pedidos").Visible = True
                GridView1.Columns("eatualcusto2").Visible = True
                GridView1.Columns("eanteriorcusto").Visible = True
                GridView1.Columns("cancelarcomprar").Visible = True
                'qtd
                GridView1.Columns("eatualqtd").Visible = False
                GridView1.Columns("vatualqtd").Visible = False
                GridView1.Columns("vanteriorqtd").Visible = False
                GridView1.Columns("vprojetadaqtd").Visible = False
                GridView1.Columns("pedidosqtd").Visible = False
                GridView1.Columns("eatualqtd2").Visible = False
                GridView1.Columns("eanteriorqtd").Visible = False
                GridView1.Columns("cancelarcomprarqtd").Visible = False
                'Definindo a ordem de visualizacao
                GridView1.Columns("grupo").VisibleIndex = 0
                GridView1.Columns("categoria").VisibleIndex = 0
                GridView1.Columns("eatualcusto").VisibleIndex = 1
                GridView1.Columns("vatual").VisibleIndex = 2
                GridView1.Columns("vanterior").VisibleIndex = 3
                GridView1.Columns("vprojetada").VisibleIndex = 4
                GridView1.Columns("pedidos").VisibleIndex = 5
                GridView1.Columns("eatualcusto2").VisibleIndex = 6
                GridView1.Columns("eanteriorcusto").VisibleIndex = 7
                GridView1.Columns("cancelarcomprar").VisibleIndex = 8
                'Deixando as hierarquias agrupadas
                GridView1.Columns("grupo").Group()
                Me.GridView1.ExpandAllGroups()
            Case 2 ' qtd
                GridView1.Columns("grupo").Visible = True
                GridView1.Columns("categoria").Visible = True
                GridView1.Columns("eatualcusto").Visible = False
                GridView1.Columns("vatual").Visible = False
                GridView1.Columns("vanterior").Visible = False
                GridView1.Columns("vprojetada").Visible = False
                GridView1.Columns("pedidos").Visible = False
                GridView1.Columns("eatualcusto2").Visible = False
                GridView1.Columns("eanteriorcusto").Visible = False
                GridView1.Columns("cancelarcomprar").Visible = False
                'qtd
                GridView1.Columns("eatualqtd").Visible = True
                GridView1.Columns("vatualqtd").Visible = True
                GridView1.Columns("vanteriorqtd").Visible = True
                GridView1.Columns("vprojetadaqtd").Visible = True
                GridView1.Columns("pedidosqtd").Visible = True
                GridView1.Columns("eatualqtd2").Visible = True
                GridView1.Columns("eanteriorqtd").Visible = True
                GridView1.Columns("cancelarcomprarqtd").Visible = True
                'Definindo a ordem de visualizacao
                GridView1.Columns("grupo").VisibleIndex = 0
                GridView1.Columns("categoria").VisibleIndex = 0
                GridView1.Columns("eatualqtd").VisibleIndex = 1
                GridView1.Columns("vatualqtd").VisibleIndex = 2
                GridView1.Columns("vanteriorqtd").VisibleIndex = 3
                GridView1.Columns("vprojetadaqtd").VisibleIndex = 4
                GridView1.Columns("pedidosqtd").VisibleIndex = 5
                GridView1.Columns("eatualqtd2").VisibleIndex = 6
                GridView1.Columns("eanteriorqtd").VisibleIndex = 7
                GridView1.Columns("cancelarcomprarqtd").VisibleIndex = 8
                'Deixando as hierarquias agrupadas
                GridView1.Columns("grupo").Group()
                Me.GridView1.ExpandAllGroups()
            Case 3
                ' Restores the layout saved by the GroupControl8 button under the form name.
                carregar_layout_grid(Me.GridView1, Me.Name)
        End Select
        Return True
    End Function

    ''' <summary>
    ''' Merges the query's detail tables into "grupocategoria", finding each source row's target by
    ''' group and category code. Loop order matters: estoqueatual overwrites both current and
    ''' previous stock, and only afterwards do estoquecc1 and estoquecc2 subtract their adjustments.
    ''' Running those first would have their subtractions overwritten.
    ''' </summary>
    Public Function preencher_colunas() As Boolean
        Dim wn_indice, wn_coluna As Integer
        wn_indice = -1
        'estoque atual---------------------------------------------------------------
        For wn_coluna = 0 To ds.Tables("estoqueatual").Rows.Count - 1
            With ds.Tables("estoqueatual").Rows(wn_coluna)
                wn_indice = retornar_linha_tabela(wn_grupo:=!cod_grupo, wn_categoria:=!cod_categoria)
                acrescentar_valor(wn_linha:=wn_indice, wc_coluna:="eatualcusto", wl_somar:=False, wn_valor:=!totalcusto)
                acrescentar_valor(wn_linha:=wn_indice, wc_coluna:="eatualqtd", wl_somar:=False, wn_valor:=!totalquantidade)
                '
                acrescentar_valor(wn_linha:=wn_indice, wc_coluna:="eanteriorcusto", wl_somar:=False, wn_valor:=!totalcusto)
                acrescentar_valor(wn_linha:=wn_indice, wc_coluna:="eanteriorqtd", wl_somar:=False, wn_valor:=!totalquantidade)
            End With
        Next
        'estoquecc=ajuste----------------------------------------------------------------------
        For wn_coluna = 0 To ds.Tables("estoquecc1").Rows.Count - 1
            ' Subtractions act on whatever the cell holds, so a pair repeated in estoquecc1 is
            ' subtracted once per row, e.g. a current cost of 5000 with rows of 300 and 200 ends
            ' at 4500.
            wn_indice = retornar_linha_tabela(wn_grupo:=ds.Tables("estoquecc1").Rows(wn_coluna)("cod_grupo"), wn_categoria:=ds.Tables("estoquecc1").Rows(wn_coluna)("cod_categoria"))
            With ds.Tables("grupocategoria").Rows(wn_indice)
                !eatualcusto -= ds.Tables("estoquecc1").Rows(wn_coluna)("valorcusto")
                !eatualqtd -= ds.Tables("estoquecc1").Rows(wn_coluna)("quantidade")
            End With
        Next
        'estoquecc=antes da carga----------------------------------------------------------------------
        For wn_coluna = 0 To ds.Tables("estoquecc2").Rows.Count - 1
            wn_indice = retornar_linha_tabela(wn_grupo:=ds.Tables("estoquecc2").Rows(wn_coluna)("cod_grupo"), wn_categoria:=ds.Tables("estoquecc2").Rows(wn_coluna)("cod_categoria"))
            With ds.Tables("grupocategoria").Rows(wn_indice)
                !eanteriorcusto -= ds.Tables("estoquecc2").Rows(wn_coluna)("valorcusto")
                !eanteriorqtd -= ds.Tables("estoquecc2").Rows(wn_coluna)("quantidade")
            End With
        Next
        'vendas atual
        For wn_coluna = 0 To ds.Tables("vendasatual").Rows.Count - 1
            With ds.Tables("vendasatual").Rows(wn_coluna)
                wn_indice = retornar_linha_tabela(wn_grupo:=!cod_grupo, wn_categoria:=!cod_categoria)
                ' Sales and orders overwrite their cells; a pair absent from these tables keeps
                ' whatever value grupocategoria already held.
                acrescentar_valor(wn_linha:=wn_indice, wc_coluna:="vatual", wl_somar:=False, wn_valor:=!custototal)
                acrescentar_valor(wn_linha:=wn_indice, wc_coluna:="vatualqtd", wl_somar:=False, wn_valor:=!qtdvendida)
            End With
        Next
        'vendas anterior
        For wn_coluna = 0 To ds.Tables("vendasanterior").Rows.Count - 1
            With ds.Tables("vendasanterior").Rows(wn_coluna)
                wn_indice = retornar_linha_tabela(wn_grupo:=!cod_grupo, wn_categoria:=!cod_categoria)
                acrescentar_valor(wn_linha:=wn_indice, wc_coluna:="vanterior", wl_somar:=False, wn_valor:=!custototal)
                acrescentar_valor(wn_linha:=wn_indice, wc_coluna:="vanteriorqtd", wl_somar:=False, wn_valor:=!qtdvendida)
            End With
        Next
        'pedidos
        For wn_coluna = 0 To ds.Tables("tpedidos").Rows.Count - 1
            ' Orders are assigned directly rather than through acrescentar_valor, with the same
            ' overwrite effect.
            wn_indice = retornar_linha_tabela(wn_grupo:=ds.Tables("tpedidos").Rows(wn_coluna)("cod_grupo"), wn_categoria:=ds.Tables("tpedidos").Rows(wn_coluna)("cod_categoria"))
            With ds.Tables("grupocategoria").Rows(wn_indice)
                !pedidos = ds.Tables("tpedidos").Rows(wn_coluna)("totalpedido")
                !pedidosqtd = ds.Tables("tpedidos").Rows(wn_coluna)("totalpedidoqtd")
            End With
        Next
        Return True
    End Function

    ''' <summary>
    ''' Linear search returning the first row whose grupo and categoria both match, or -1 if none
    ''' does. Callers pass the result straight to Rows(), so an unmatched pair raises an exception
    ''' that SimpleButton3_Click's Catch shows.
    ''' </summary>
    Public Function retornar_linha_tabela(ByVal wn_grupo As Integer, ByVal wn_categoria As Integer) As Integer
        Dim wn_contador, wn_indice As Integer
        wn_indice = -1
        For wn_contador = 0 To ds.Tables("grupocategoria").Rows.Count - 1
            With ds.Tables("grupocategoria").Rows(wn_contador)
                If !grupo = wn_grupo And !categoria = wn_categoria Then
                    wn_indice = wn_contador
                    Exit For
                End If
            End With
        Next
        Return wn_indice
    End Function

    ''' <summary>
    ''' Values pass through Decimal here, so money keeps its cents. With wl_somar False the cell is
    ''' overwritten, so a repeated group/category pair in a source table keeps only its last value.
    ''' </summary>
    Public Function acrescentar_valor(ByVal wn_linha As Integer, ByVal wc_coluna As String, ByVal wl_somar As Boolean, ByVal wn_valor As Decimal) As Boolean
        ' wl_somar True adds to the existing cell instead; every caller in this class passes
        ' False.
        With ds.Tables("grupocategoria").Rows(wn_linha)
            If wl_somar Then
                .Item(wc_coluna) += wn_valor
            Else
                .Item(wc_coluna) = wn_valor
            End If
        End With
        Return True
    End Function

    ''' <summary>
    ''' Walks "grupocategoria" from the last row to the first, deleting all-zero rows and computing
    ''' projected and final columns for the rest. Going backwards keeps the indices of rows not yet
    ''' visited valid, even when Delete removes a row at once.
    ''' </summary>
    Public Function eliminar_linhas_vazias() As Boolean
        Dim wn_linha As Integer
        For wn_linha = ds.Tables("grupocategoria").Rows.Count - 1 To 0 Step -1
            ' Example: vanterior 1000 and vatual 400 give vprojetada 600. With eatualcusto 5000
            ' and pedidos 200, eatualcusto2 = 5000 - 600 + 200 = 4600, and against eanteriorcusto
            ' 4800, cancelarcomprar = -200. Quantity columns follow the same formulas.
            With ds.Tables("grupocategoria").Rows(wn_linha)
                ' Only value columns are tested, so a row whose values are all zero but whose
                ' quantities are not is still removed.
                If !vanterior = 0 And !vatual = 0 And !eanteriorcusto = 0 And !eatualcusto = 0 And !pedidos = 0 Then
                    .Delete()
                Else
                    !vprojetada = !vanterior - !vatual
                    !vprojetadaqtd = !vanteriorqtd - !vatualqtd
                    '
                    !eatualcusto2 = !eatualcusto - !vprojetada + !pedidos
                    !eatualqtd2 = !eatualqtd - !vprojetadaqtd + !pedidosqtd

                    !cancelarcomprar = !eatualcusto2 - !eanteriorcusto
                    !cancelarcomprarqtd = !eatualqtd2 - !eanteriorqtd
                End If
            End With
        Next wn_linha
        ' Commits the deletions so those rows leave the table before it is bound to the grid.
        ds.Tables("grupocategoria").AcceptChanges()
        Return True
    End Function

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        ' With print styles off, the printout uses the grid's on-screen appearance.
        Me.GridView1.OptionsPrint.UsePrintStyles = False
        ' The header is the network name label from frmInicial, a line naming the current view,
        ' and the reference date.
        Dim wc_cabecalho As String = frmInicial.lblNomeRede.Text
        Select Case wn_tipoatual
            Case 1
                wc_cabecalho = wc_cabecalho & vbCrLf & "Categoria por Valor"
            Case 2
                wc_cabecalho = wc_cabecalho & vbCrLf & "Categoria por Qtde"
            Case 3
                wc_cabecalho = wc_cabecalho & vbCrLf & "Categoria Customizado"
        End Select
        wc_cabecalho = wc_cabecalho & "  -  Data Referência: " & Format(Me.dtInicio.DateTime, "d")
        botao_imprimir(Me.GridControl1, Me.GridView1, wc_cabecalho, True)
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        ' Disposing closes the form, since the close button is disabled through CreateParams.
        Me.Dispose()
    End Sub
End Class
