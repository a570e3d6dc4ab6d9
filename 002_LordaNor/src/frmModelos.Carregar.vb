' Loads and sets up the model list form. On load it restores the grid layout, sizes and centres
' the form, and fetches the lookup tables into dsTabelas, which are bound to the filter editors.
' It then shows or hides ribbon commands according to the stModelo flags. Data comes from
' WebServiceLocal when the access type is "D", and from a SOAP client otherwise.
' filtrar_fornecedor makes the same choice when it replaces tbmodelo with the chosen supplier's
' models. The model grid starts empty, so rows appear only after filtrar_fornecedor runs.
Imports DevExpress.Data.Filtering
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Filtering
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports LordaNor.TabelasNV

Partial Public Class frmModelos
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmModelos_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Rotinas.carregar_layout_grid(GridView1, Me.Name)

        Me.Size = New System.Drawing.Point(VariaveisPublicas.wn_widthform, VariaveisPublicas.wn_heightform)
        Me.CenterToParent()

        ' If the lookup load fails, the form is disposed and Load exits before any ribbon command
        ' is configured.
        If carregar_basicos() = False Then
            Me.Dispose()
            Exit Sub
        End If

        optCodigo.EditValue = 1

        Dim wlBool As Boolean = True

        wlBool = carregar_filtro_inicial()

        ' carregar_filtro_inicial always returns True, so the Else branch is the path taken.
        If wlBool = False Then
            Me.Dispose()
        Else

            ' The select button depends only on botao_selecionar, independently of the
            ' selection-only flag checked next.
            If VariaveisPublicas.stModelo.botao_selecionar = True Then
                cmdSelecionarProduto.Visibility = BarItemVisibility.Always
            Else
                cmdSelecionarProduto.Visibility = BarItemVisibility.Never
            End If

            ' padronizacao
            If VariaveisPublicas.stModelo.so_botao_selecionar = True Then

                ' Selection-only mode hides the editing, stock and photo commands plus the list
                ' and price pages, leaving selection as the remaining action.
                cmdNovoProduto.Visibility = BarItemVisibility.Never
                cmdEditarProduto.Visibility = BarItemVisibility.Never
                cmdEstoque.Visibility = BarItemVisibility.Never
                cmdFotos.Visibility = BarItemVisibility.Never

                ' visao lista / padronizacao
                RibbonPage2.Visible = False
                ribPrecos.Visible = False
                navLayout.Visibility = BarItemVisibility.Never
                suOutrasOpcoes.Visibility = BarItemVisibility.Never
            Else

                cmdNovoProduto.Visibility = BarItemVisibility.Always
                cmdEditarProduto.Visibility = BarItemVisibility.Always
                cmdEstoque.Visibility = BarItemVisibility.Always
                cmdFotos.Visibility = BarItemVisibility.Always

                RibbonPage2.Visible = True
                ribPrecos.Visible = True
                navLayout.Visibility = BarItemVisibility.Always
                suOutrasOpcoes.Visibility = BarItemVisibility.Always

                'Preco atacado
                If verificar_uso_atacado() Then
                    cmdPrecoAtacado.Visibility = BarItemVisibility.Always
                Else
                    cmdPrecoAtacado.Visibility = BarItemVisibility.Never
                End If
            End If

        End If

        ' Applied to RibbonControl1 after all the visibility choices above.
        Rotinas.liberar_bloquear_botoes_ribbon(RibbonControl1)

        ' The size-correction command is shown only to the user whose description is "VELMEREX".
        If VariaveisPublicas.stUsuario.descricao = "VELMEREX" Then
            cmdCorrecaoTamanhos.Visibility = BarItemVisibility.Always
        Else
            cmdCorrecaoTamanhos.Visibility = BarItemVisibility.Never
        End If

    End Sub

    ''' <summary>
    ''' Scans the stores and stops at the first row whose atacado_usar is True. An empty lojas table
    ''' returns False.
    ''' </summary>
    Function verificar_uso_atacado() As Boolean

        verificar_uso_atacado = False

        For iLoja As Integer = 0 To dsTabelas.Tables("lojas").Rows.Count - 1

            With dsTabelas.Tables("lojas").Rows(iLoja)

                If .Item("atacado_usar") = True Then
                    verificar_uso_atacado = True
                    Exit For
                End If

            End With

        Next

    End Function

    ''' <summary>
    ''' Fetches the lookup tables, binds them and sets the default filter values. It returns False
    ''' when no tables arrive or when any step throws. Both failure paths close the wait indicator
    ''' first.
    ''' </summary>
    Function carregar_basicos() As Boolean

        Try

            exibir_aguardando()

            If VariaveisPublicas.wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.frmModelos_CarregaBasico(VariaveisPublicas.wn_wregcliente, 1)
            Else
                Dim tcWebService As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                tcWebService = Rotinas.criar_obj_web(0)
                dsTabelas = tcWebService.frmModelos_CarregaBasico(VariaveisPublicas.wn_wregcliente, 1)
            End If

            fechar_aguardando()

            ' A dataset with zero tables is treated as a server failure, before any binding is
            ' touched.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            MarcaBindingSource.DataSource = dsTabelas.Tables("marca")
            CategoriaBindingSource.DataSource = dsTabelas.Tables("categoria")
            SubcategoriaBindingSource.DataSource = dsTabelas.Tables("subcategoria")
            GeneroBindingSource.DataSource = dsTabelas.Tables("genero")
            ColecaoBindingSource.DataSource = dsTabelas.Tables("colecao")
            GrupoBindingSource.DataSource = dsTabelas.Tables("grupo")
            CorBindingSource.DataSource = dsTabelas.Tables("cor")
            FornecedorBindingSource.DataSource = dsTabelas.Tables("fornecedor")
            lojaBindingSource.DataSource = dsTabelas.Tables("lojas")

            ' Rows(0) expects marca and fornecedor to have at least one row. An empty table
            ' throws, which the Catch turns into a False result.
            LookUpEdit1.EditValue = dsTabelas.Tables("marca").Rows(0)("codigo")
            ' A cod_fornecedorfiltrar of 0 means no preset supplier. For example, 0 selects the
            ' first supplier row's codigo, while 15 preselects supplier code 15.
            If VariaveisPublicas.stModelo.cod_fornecedorfiltrar = 0 Then
                cmbFornecedor.EditValue = dsTabelas.Tables("fornecedor").Rows(0)("codigo")
            Else
                cmbFornecedor.EditValue = VariaveisPublicas.stModelo.cod_fornecedorfiltrar
            End If

            cmbStatus.Properties.Items.Clear()
            cmbStatus.Properties.Items.Add("ATIVOS")
            cmbStatus.Properties.Items.Add("INATIVOS")
            cmbStatus.Properties.Items.Add("AMBOS")
            cmbStatus.SelectedItem = "ATIVOS"

            ' Clearing the columns first lets the method run again without re-adding codigo or
            ' descricao raising a duplicate-column error.
            If tbRegime.Columns.Count <> 0 Then
                tbRegime.Columns.Clear()
            End If
            tbRegime.Columns.Add("codigo", GetType(Integer))
            tbRegime.Columns.Add("descricao", GetType(String))

            ' The two rows are addressed by index 0 and 1 in insertion order, giving regime codes
            ' 1 and 2.
            tbRegime.Rows.Add()
            tbRegime.Rows(0)("codigo") = 1
            tbRegime.Rows(0)("descricao") = "NORMAL"
            tbRegime.Rows.Add()
            tbRegime.Rows(1)("codigo") = 2
            tbRegime.Rows(1)("descricao") = "SUBSTITUIÇÃO TRIBUTÁRIA"
            RegimeentradaBindingSource.DataSource = tbRegime

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Binds the grid to an emptied tbmodelo so the form opens with no models listed. It always
    ''' returns True.
    ''' </summary>
    Function carregar_filtro_inicial() As Boolean

        tbmodelo.Rows.Clear()

        ModeloBindingSource.DataSource = tbmodelo

        Return True

    End Function

    ''' <summary>
    ''' variaveis_status runs before the request, which sends wl_ativo1 and wl_ativo2 along with the
    ''' supplier in cmbFornecedor.
    ''' </summary>
    Function filtrar_fornecedor() As Boolean

        variaveis_status()

        tbmodelo.Rows.Clear()

        Try

            exibir_aguardando()

            If VariaveisPublicas.wc_tipoacesso = "D" Then
                ' The service returns a new table that replaces tbmodelo. The binding source must
                ' therefore be pointed at it again below, or the grid would stay on the cleared
                ' old table.
                tbmodelo = WebServiceLocal.dsProduto_modelo_fornecedor(VariaveisPublicas.wn_wregcliente, cmbFornecedor.EditValue, wl_ativo1, wl_ativo2)
            Else
                Dim tcWebService As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                tcWebService = Rotinas.criar_obj_web(0)
                tbmodelo = tcWebService.dsProduto_modelo_fornecedor(VariaveisPublicas.wn_wregcliente, cmbFornecedor.EditValue, wl_ativo1, wl_ativo2)
            End If

            fechar_aguardando()

            ' An empty result is reported as an error and returns False before rebinding.
            If Rotinas.tb_Vazia(tbmodelo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ModeloBindingSource.DataSource = tbmodelo
            Return True

        Catch ex As Exception
            ' The wait indicator is closed here too, so an exception does not leave it open.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

End Class
