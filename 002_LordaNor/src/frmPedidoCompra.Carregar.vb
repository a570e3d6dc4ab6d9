' Builds the purchase order form: it loads every lookup table and the order itself from a web
' service, then fills or adjusts the order header and sets which controls can be seen or edited.
' The load handler first calls carrega_dataset, which is either the local service or the cloud
' client depending on wc_tipoacesso. Only if that succeeds does it read the tables it returned.
' dsPedCompra, wc_novonumeropedido and the stPedido settings are shared by all three methods.
' retorna_ultimo_pedido writes the next order number into header row 0, so it needs the load to
' have finished first.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid
Imports LordaNor.Rotinas
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars.Docking2010

Partial Public Class frmPedidoCompra
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Steps run in a fixed order: load data, seed the order type list, create or read the header,
    ''' set the new, view-only or existing screen state, then turn an order based on a store into a
    ''' new one.
    ''' </summary>
    Private Sub frmPedidoCompra_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'carrega layout do grid
        carregar_layout_grid(Me.GridView2, Me.Name)
        ' The suffix "_4" gives the second grid its own saved layout key, so the two grids do not
        ' overwrite each other's layout.
        carregar_layout_grid(Me.GridView4, Me.Name & "_4")

        optTipoGrade.EditValue = 1

        LabelControl1.Text = stFornecedor.fantasia

        'carrega o dataset e as tabelas
        If carrega_dataset() Then

            'carrega o combo "oportunidade"
            DsCompra.tipo_pedido.Rows.Clear()
            ' The table was just cleared, so the rows are filled by index 0 and 1. Codes 1 and 2
            ' are the values later given to cmbOportunidade: 2 when the order is an opportunity
            ' and 1 otherwise.
            DsCompra.tipo_pedido.Rows.Add()
            DsCompra.tipo_pedido.Rows(0)("codigo") = 1
            DsCompra.tipo_pedido.Rows(0)("descricao") = "PADRÃO"
            DsCompra.tipo_pedido.Rows.Add()
            DsCompra.tipo_pedido.Rows(1)("codigo") = 2
            DsCompra.tipo_pedido.Rows(1)("descricao") = "OPORTUNIDADE"

            Dim wc_data_entrega_defult As Date
            ' AddMonths clamps to the last valid day. For example, January 31 becomes the last day
            ' of February.
            wc_data_entrega_defult = Today.AddMonths(1)

            '---------------------------------------
            'verifica se a oportunidade esta cadastrada, se nao, nao exibe o campo no pedido
            '---------------------------------------
            If dsPedCompra.Tables("parametros").Rows(0).Item("oportunidade_markup") = 0 Then
                ' The order type frame appears only when the oportunidade_markup parameter is not
                ' zero.
                fraTipo.Visible = False
            Else
                fraTipo.Visible = True
            End If


            ' A code of 0 means a new order. The added row becomes Rows(0), which every later step
            ' reads as the header, provided the server returned no header row for code 0.
            If stPedido.codigo = 0 Then ' verifica se e um novo pedido
                dsPedCompra.Tables("Pedcompra").Rows.Add()
                With dsPedCompra.Tables("Pedcompra").Rows(0)
                    .Item("codigo") = 0
                    .Item("usuario") = stUsuario.codigo
                    .Item("cod_fornecedor") = stFornecedor.codigo
                    .Item("dtemissao") = Today
                    .Item("dtentrega") = wc_data_entrega_defult
                    ' Uses the first payment form. An empty Formapagto table would raise an error
                    ' here.
                    .Item("cod_formapagto") = dsPedCompra.Tables("Formapagto").Rows(0).Item("codigo")
                    .Item("cod_status") = dsPedCompra.Tables("Parametros").Rows(0).Item("StatusInicialPedCompra")
                    ' The value comes from carrega_dataset. It is the last number plus one, or an
                    ' empty string when the last number was not numeric.
                    .Item("codigopedido") = wc_novonumeropedido
                    .Item("desc1") = 0
                    .Item("desc2") = 0
                    .Item("desc3") = 0
                    .Item("desc4") = 0
                    .Item("desc5") = 0
                    .Item("obs") = ""
                    .Item("cod_statusrecebe") = 1
                    .Item("tolerancia_minimo") = dsPedCompra.Tables("Parametros").Rows(0).Item("tcompraminimo")
                    .Item("tolerancia_maximo") = dsPedCompra.Tables("Parametros").Rows(0).Item("tcompramaximo")

                    ' A buyer is filled in only when exactly one exists. With zero or several
                    ' buyers the field stays null for the user to choose.
                    If dsPedCompra.Tables("Comprador").Rows.Count = 1 Then
                        .Item("cod_comprador") = dsPedCompra.Tables("Comprador").Rows(0).Item("codigo")
                    Else
                        .Item("cod_comprador") = DBNull.Value
                    End If


                End With
                cmbOportunidade.EditValue = DBNull.Value

            Else
                ' For an existing order, the order's supplier overwrites stFornecedor.codigo. The
                ' label above already shows stFornecedor.fantasia from before this point.
                stFornecedor.codigo = dsPedCompra.Tables("Pedcompra").Rows(0).Item("cod_fornecedor")
                If dsPedCompra.Tables("Pedcompra").Rows(0).Item("oportunidade") = True Then
                    cmbOportunidade.EditValue = 2
                Else
                    cmbOportunidade.EditValue = 1
                End If

                ' Once oportunidade_ok is set, the order type can no longer be changed.
                If dsPedCompra.Tables("Pedcompra").Rows(0).Item("oportunidade_ok") = True Then
                    cmbOportunidade.Enabled = False
                Else
                    cmbOportunidade.Enabled = True
                End If


            End If

            ComboBoxEdit1.Text = "A"
            ' carrega_dataset already rejected an empty Grade table, so Rows(0) exists here.
            LookUpEdit8.EditValue = dsPedCompra.Tables("Grade").Rows(0).Item("codigo")

            With dsPedCompra.Tables("Pedcompra").Rows(0)
                ' Shows the five discount columns as one text. For a new order all five are 0.
                ButtonEdit1.Text = exibe_bonificacao(.Item("desc1"), .Item("desc2"), .Item("desc3"), .Item("desc4"), .Item("desc5"))
            End With

            ' Saving is disabled for orders with status 3.
            If dsPedCompra.Tables("Pedcompra").Rows(0).Item("cod_status") = 3 Then
                navSalvar.Enabled = False
            Else
                navSalvar.Enabled = True
            End If

            'exibe total de pares da cor
            GridView2.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
            ' Group footers are always shown and then every group is collapsed, so the grid first
            ' shows only the per-color totals.
            GridView2.CollapseAllGroups()


            'inicialmente deixa cor, tamanho e qtde sem permissão para alterar o tiem, pois so permite alterar se for pedido novo
            If stPedido.codigo = 0 Then
                GridView2.Columns("qtde").OptionsColumn.AllowEdit = True
                GridView2.Columns("qtde").OptionsColumn.AllowFocus = True
            Else
                GridView2.Columns("qtde").OptionsColumn.AllowEdit = False
                GridView2.Columns("qtde").OptionsColumn.AllowFocus = False
            End If

            ' Three screen states exist. A new order shows details, expanded panes and all item
            ' actions. A view-only order shows details but collapses the panes and blocks price
            ' change. An existing editable order hides the details.
            If stPedido.codigo = 0 Then ' verifica se a grade ja foi incluida, neste caso, mantenho os detalhes fechado
                fraDatas.Visible = True
                fraFornecedor.Visible = True
                navDetalhes.Caption = "Ocultar Detalhes"
                NavBarControl3.OptionsNavPane.NavPaneState = DevExpress.XtraNavBar.NavPaneState.Expanded
                NavBarControl2.OptionsNavPane.NavPaneState = DevExpress.XtraNavBar.NavPaneState.Expanded
                navAlterarPreco.Enabled = True
                navUsarUltimoModelo.Visible = True
                navExcluirItem.Enabled = True


            Else
                If stPedido.somentevisualizar = True Then
                    fraDatas.Visible = True
                    fraFornecedor.Visible = True
                    navDetalhes.Caption = "Ocultar Detalhes"
                    NavBarControl3.OptionsNavPane.NavPaneState = DevExpress.XtraNavBar.NavPaneState.Collapsed
                    NavBarControl2.OptionsNavPane.NavPaneState = DevExpress.XtraNavBar.NavPaneState.Collapsed
                    navAlterarPreco.Enabled = False
                    navUsarUltimoModelo.Visible = False
                Else
                    fraDatas.Visible = False
                    fraFornecedor.Visible = False
                    navDetalhes.Caption = "Exibir Detalhes"
                    NavBarControl3.OptionsNavPane.NavPaneState = DevExpress.XtraNavBar.NavPaneState.Collapsed
                    NavBarControl2.OptionsNavPane.NavPaneState = DevExpress.XtraNavBar.NavPaneState.Collapsed
                    navAlterarPreco.Enabled = False
                    navUsarUltimoModelo.Visible = True
                End If
                ' Deleting items is possible only on a new order. The store-based block below does
                ' not turn it back on.
                navExcluirItem.Enabled = False
            End If

            ' View-only mode hides save, add model and price change, whatever state they got
            ' above.
            navSalvar.Visible = Not stPedido.somentevisualizar
            navIncluirModelo.Visible = Not stPedido.somentevisualizar
            navAlterarPreco.Visible = Not stPedido.somentevisualizar

            'chama a rotina que exibe o ordenador 
            ordenar_grid()

            ' The loaded order is copied as a new one. Because stPedido.codigo becomes 0 only
            ' after the existing-order setup has run, this block re-enables price change, details
            ' and quantity editing itself.
            If stPedido.baseloja = True Then 'significa que o cadastro e baseado em um pedido de loja
                stPedido.codigo = 0

                With dsPedCompra.Tables("Pedcompra").Rows(0)

                    ' Each item loses its code and gets recebido 0 and a balance equal to its
                    ' quantity. For example, qtde 12 gives saldo 12. Each item is also assigned to
                    ' the base store.
                    For i = 0 To dsPedCompra.Tables("Pedcompra_item").Rows.Count - 1
                        With dsPedCompra.Tables("Pedcompra_item").Rows(i)
                            .Item("codigo") = DBNull.Value
                            .Item("recebido") = 0
                            .Item("saldo") = .Item("qtde")
                            .Item("cod_loja") = stPedido.baselojacodigo
                        End With
                    Next
                    ' AcceptChanges makes the new values the rows' original values and marks the
                    ' rows Unchanged.
                    dsPedCompra.Tables("Pedcompra_item").AcceptChanges()

                    .Item("codigo") = 0
                    .Item("usuario") = stUsuario.codigo
                    .Item("dtemissao") = Today
                    .Item("cod_status") = dsPedCompra.Tables("Parametros").Rows(0).Item("StatusInicialPedCompra")
                    .Item("codigopedido") = wc_novonumeropedido
                    .Item("recebido") = 0
                    ' The header gets the same reset as the items: nothing received, and the
                    ' balance equals the header quantity.
                    .Item("saldo") = .Item("qtde")
                    .AcceptChanges()
                End With

                navAlterarPreco.Enabled = True

                'inicialmente deixa cor, tamanho e qtde sem permissão para alterar o tiem, pois so permite alterar se for pedido novo
                fraDatas.Visible = True
                fraFornecedor.Visible = True
                navDetalhes.Caption = "Ocultar Detalhes"

                GridView2.Columns("qtde").OptionsColumn.AllowEdit = True
                GridView2.Columns("qtde").OptionsColumn.AllowFocus = True

            End If
        Else
            ' If loading failed, the form is disposed and not shown.
            Me.Dispose()
        End If


    End Sub

    Private Sub GroupControl8_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles GroupControl8.CustomButtonClick


        ' The group's custom button refreshes the order number from the last order on the server.
        retorna_ultimo_pedido()


    End Sub

    ''' <summary>
    ''' Returns False if the server cannot be reached or reports a failure. Otherwise it returns
    ''' True after it has tried to set the next order number.
    ''' </summary>
    Public Function retorna_ultimo_pedido() As Boolean
        Dim wc_retorno As Boolean = True
        Dim retorno As DataTable = New DataTable()
        ' "D" calls WebServiceLocal directly. Any other value calls the cloud SOAP client that
        ' criar_obj_web(0) returns.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                retorno = WebServiceLocal.frmPedidos_retorna_ultimo_pedido(wn_wregcliente)

            Catch ex As Exception
                wc_retorno = False
            Finally
                ' Finally closes the waiting indicator even when the call throws.
                fechar_aguardando()
            End Try
        Else

            Try
                exibir_aguardando()
                Dim wsNuvem As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                wsNuvem = criar_obj_web(0)
                retorno = wsNuvem.frmPedidos_retorna_ultimo_pedido(wn_wregcliente)
            Catch ex As Exception
                wc_retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wc_retorno = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        'verifica retorno

        If retorno.Rows(0).Item("vf") = False Then
            ' A false vf in the first row means the server rejected the request, and its mensagem
            ' column is shown to the user.
            erro_comum(retorno.Rows(0).Item("mensagem"))
            Return False
        End If

        If retorno.Rows.Count <> 0 Then
            ' A numeric last number is incremented and written to the header; for example "153"
            ' becomes 154. A non-numeric value is kept as it is and the header is left unchanged.
            wc_novonumeropedido = retorno.Rows(0).Item("codigopedido")
            If IsNumeric(retorno.Rows(0).Item("codigopedido")) Then
                wc_novonumeropedido = CInt(wc_novonumeropedido) + 1
                dsPedCompra.Tables("Pedcompra").Rows(0).Item("codigopedido") = wc_novonumeropedido
            End If


        End If
        Return True

    End Function

    ''' <summary>
    ''' Replaces dsPedCompra with the server's full dataset for stPedido.codigo and rebinds every
    ''' binding source. Returns False when the dataset is empty, has no size grade, or any step
    ''' throws.
    ''' </summary>
    Public Function carrega_dataset() As Boolean

        ' The old tables are cleared before the dataset object is replaced by the service result.
        dsPedCompra.Tables.Clear()

        DsCompra.grade_letra.Rows.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsPedCompra = WebServiceLocal.frmComprasCarregPedidoCompleto(wn_wregcliente, stPedido.codigo)
            Else
                Dim wsNuvem As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                wsNuvem = criar_obj_web(0)
                dsPedCompra = wsNuvem.frmComprasCarregPedidoCompleto(wn_wregcliente, stPedido.codigo)
            End If

            ' The indicator is closed here on success. The Catch closes it on failure.
            fechar_aguardando()

            If dsPedCompra.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' A size grade is required because the form later reads Grade row 0 without any check.
            If dsPedCompra.Tables("Grade").Rows.Count = 0 Then
                mensagem("Atenção!", "Para fazer pedidos de compra, deve ser cadastrada pelo menos uma grade de tamanhos.")
                Return False
            End If

            'forca para ja exibir o novo codigo
            If dsPedCompra.Tables("NumeroPedido").Rows.Count <> 0 Then
                ' If NumeroPedido has no rows, wc_novonumeropedido keeps its earlier value, and
                ' that earlier value is incremented next.
                wc_novonumeropedido = dsPedCompra.Tables("NumeroPedido").Rows(0).Item("codigopedido")
            End If
            If IsNumeric(wc_novonumeropedido) = True Then
                ' For example, "87" becomes 88. A non-numeric or empty value becomes "", which
                ' leaves a new order without a number.
                wc_novonumeropedido = CInt(wc_novonumeropedido) + 1
            Else
                wc_novonumeropedido = ""
            End If


            'atribui as tabelas a cada datasource
            CorBindingSource.DataSource = dsPedCompra.Tables("Cor")
            ' Every binding source is pointed again at the new dataset's tables, because the
            ' dataset object itself was replaced.
            TamanhoBindingSource.DataSource = dsPedCompra.Tables("Tamanho")
            LojaBindingSource.DataSource = dsPedCompra.Tables("Loja")
            GradeBindingSource.DataSource = dsPedCompra.Tables("Grade")
            FormapagtoBindingSource.DataSource = dsPedCompra.Tables("Formapagto")
            PedcomprastatusBindingSource.DataSource = dsPedCompra.Tables("Pedcompra_status")
            ModelocorBindingSource.DataSource = dsPedCompra.Tables("Modelo_cor")
            ModeloBindingSource.DataSource = dsPedCompra.Tables("Modelo")
            parametrosBindingSource.DataSource = dsPedCompra.Tables("Parametros")
            PedcompraBindingSource.DataSource = dsPedCompra.Tables("Pedcompra")
            pedcompra_itemBindingSource.DataSource = dsPedCompra.Tables("Pedcompra_item")
            GeneroBindingSource.DataSource = dsPedCompra.Tables("Genero")
            CategoriaBindingSource.DataSource = dsPedCompra.Tables("Categoria")
            CompradorBindingSource.DataSource = dsPedCompra.Tables("Comprador")
            ' The auxiliary grade source uses tbGradeAux, not a table from the server dataset.
            gradeauxBindingSource.DataSource = tbGradeAux
            GrupoBindingSource.DataSource = dsPedCompra.Tables("grupo")
            MarcaBindingSource.DataSource = dsPedCompra.Tables("marca")
            ' Selects the first brand. An empty marca table throws, and the Catch below turns that
            ' into a False result.
            cmdMarca.EditValue = dsPedCompra.Tables("marca").Rows(0).Item("codigo")

            Return True

        Catch ex As Exception
            fechar_aguardando()
            ' Any exception, including a failed connection, shows its message and makes the load
            ' handler dispose the form.
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

End Class
