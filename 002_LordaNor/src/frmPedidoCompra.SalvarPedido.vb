' Handles the editing and saving of a purchase order whose header and items live in dsPedCompra,
' plus a size grid table (DsCompra.grade_letra) filled from a product's sizes or from sizes picked
' in a dialog. Data calls go to local functions when wc_tipoacesso is "D" and otherwise to the
' retaguarda SOAP service built by criar_obj_web(0). Saving runs in a fixed order: validation, a
' duplicate-number check for new orders, header totals and status taken from the item grid, then
' item rows without a codigo are sent to frmPedidoCompra_salvar. Module-level state (stPedido,
' stModelo, stConfirma, wl_confirma, wl_alterou_bonificacao) passes results between this form and
' its modal dialogs.
Imports System.ComponentModel
Imports System.Math
Imports LordaNor.webLordaNorRetaguarda
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI.XRDesignPanel
Imports DevExpress.XtraGrid.Views
Imports DevExpress.Utils

Partial Public Class frmPedidoCompra
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click

        ' s is declared but not used; t walks the fetched size rows and i searches grade_letra for
        ' a matching size.
        Dim t, s, i As Integer
        Dim wl_encontrou_coluna As Boolean
        Dim wn_indice_grade_letra As Integer

        tbGradeAux.Rows.Clear()

        Try

            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                ' The size list comes for the product chosen in LookUpEdit8, either from a local
                ' call or from the web service; either result replaces tbGradeAux entirely.
                tbGradeAux = dsProduto_gradeaux(wn_wregcliente, LookUpEdit8.EditValue)

            Else

                Dim objtbl As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objtbl = criar_obj_web(0)
                tbGradeAux = objtbl.dsProduto_gradeaux(wn_wregcliente, LookUpEdit8.EditValue)
            End If

            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Exit Sub
        End Try

        For t = 0 To tbGradeAux.Rows.Count - 1
            With tbGradeAux.Rows(t)

                wl_encontrou_coluna = False
                wn_indice_grade_letra = 0
                ' Linear search by cod_tamanho, so each size has at most one row; a size already
                ' in grade_letra reuses its row instead of adding a duplicate.
                For i = 0 To DsCompra.grade_letra.Rows.Count - 1
                    If .Item("cod_tamanho") = DsCompra.grade_letra.Rows(i).Item("cod_tamanho") Then
                        wl_encontrou_coluna = True
                        wn_indice_grade_letra = i
                        Exit For
                    End If
                Next i

                If Not wl_encontrou_coluna Then
                    DsCompra.grade_letra.Rows.Add()
                    wn_indice_grade_letra = DsCompra.grade_letra.Rows.Count - 1

                    DsCompra.grade_letra.Rows(wn_indice_grade_letra).Item("ordem") = .Item("ordem")
                    DsCompra.grade_letra.Rows(wn_indice_grade_letra).Item("cod_tamanho") = .Item("cod_tamanho")
                    DsCompra.grade_letra.Rows(wn_indice_grade_letra).Item("tamanho") = .Item("descricao")

                End If

                ' The quantity goes into the column named "campo" plus the trimmed ComboBoxEdit1
                ' text, e.g. text " 3" writes column campo3. Loading a second product for another
                ' combo value therefore fills another column of the same size rows.
                DsCompra.grade_letra.Rows(wn_indice_grade_letra).Item("campo" & Trim(ComboBoxEdit1.Text)) = .Item("qtde")

            End With
        Next t
    End Sub

    Private Sub SimpleButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton8.Click
        Dim i As Integer
        ' Runs from the last row back, because Delete removes Added rows from the collection at
        ' once and a forward loop would skip rows. AcceptChanges then drops the rows marked
        ' Deleted, leaving the table empty.
        For i = DsCompra.grade_letra.Rows.Count - 1 To 0 Step -1
            With DsCompra.grade_letra.Rows(i)
                .Delete()
            End With

        Next i

        DsCompra.grade_letra.AcceptChanges()
    End Sub

    Private Sub SimpleButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton6.Click
        ' wn_linhadev maps the focused grid row to its table index. AcceptChanges makes the delete
        ' final, so no Deleted row stays in grade_letra.
        If Not linha_valida(GridView1) Then Exit Sub
        DsCompra.grade_letra.Rows(wn_linhadev(GridView1)).Delete()
        DsCompra.grade_letra.AcceptChanges()
    End Sub

    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click

        Dim i, t As Integer
        Dim wl_encontrou_coluna As Boolean
        tbTamanhoAux.Rows.Clear()
        ' The dialog is modal, so the loop below only sees the sizes in tbTamanhoAux once it
        ' closes; an empty table ends the handler with no change.
        frmTamanhoEscolher.ShowDialog()

        If tbTamanhoAux.Rows.Count = 0 Then Exit Sub

        For i = 0 To tbTamanhoAux.Rows.Count - 1
            ' The flag starts True and is cleared when the size is already present, so True here
            ' means the size is new and must be added.
            wl_encontrou_coluna = True
            For t = 0 To DsCompra.grade_letra.Rows.Count - 1
                With DsCompra.grade_letra.Rows(t)
                    If .Item("cod_tamanho") = tbTamanhoAux.Rows(i).Item("codigo") Then
                        wl_encontrou_coluna = False
                        Exit For
                    End If
                End With
            Next t

            If wl_encontrou_coluna Then
                DsCompra.grade_letra.Rows.Add()

                With DsCompra.grade_letra.Rows(DsCompra.grade_letra.Rows.Count - 1)
                    ' A newly added size gets quantity 1 in the column for the current
                    ' ComboBoxEdit1 text; sizes already present keep their values.
                    .Item("campo" & Trim(ComboBoxEdit1.Text)) = 1
                    .Item("cod_tamanho") = tbTamanhoAux.Rows(i).Item("codigo")
                    .Item("tamanho") = tbTamanhoAux.Rows(i).Item("descricao")
                    .Item("ordem") = tbTamanhoAux.Rows(i).Item("ordem")

                End With


            End If


        Next i
    End Sub

    ''' <summary>
    ''' Returns the header status to store on save. A new order (codigo 0) takes
    ''' StatusInicialPedCompra from the Parametros table, and a stored status of 0 stays 0.
    ''' Otherwise it is 2 when every non-deleted item has qtde equal to recebido and 1 as soon as
    ''' one differs. Example: items 10/10 and 5/3 give 1; an empty table gives 2.
    ''' </summary>
    Function status_pedido(ByVal tb As DataTable) As Integer

        Dim i As Integer

        Dim wn_problemas As Integer

        If stPedido.codigo = 0 Then
            status_pedido = dsPedCompra.Tables("Parametros").Rows(0).Item("StatusInicialPedCompra")
            Exit Function
        End If

        ' Reads the header's current cod_status, so salvar_pedido must call this before it
        ' overwrites that column.
        If dsPedCompra.Tables("Pedcompra").Rows(0).Item("cod_status") = 0 Then
            status_pedido = 0
            Exit Function
        End If

        wn_problemas = 2
        For i = 0 To tb.Rows.Count - 1
            With tb.Rows(i)

                If .RowState = DataRowState.Deleted Then Continue For
                If .Item("qtde") <> .Item("recebido") Then
                    wn_problemas = 1
                    Exit For
                End If

            End With

        Next i

        status_pedido = wn_problemas


    End Function

    ''' <summary>
    ''' wl_confirma is cleared before the dialog so only a confirmation from frmBonificacao triggers
    ''' the update. The edit text is rebuilt from the five discounts on the header row.
    ''' </summary>
    Private Sub ButtonEdit1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles ButtonEdit1.ButtonClick

        wl_confirma = False
        frmBonificacao.ShowDialog()

        If wl_confirma Then

            With dsPedCompra.Tables("Pedcompra").Rows(0)
                ButtonEdit1.Text = exibe_bonificacao(.Item("desc1"), .Item("desc2"), .Item("desc3"), .Item("desc4"), .Item("desc5"))

                ' With no items in the grid there are no prices to recompute, so the question is
                ' not asked.
                If GridView2.RowCount = 0 Then Exit Sub

                If confirma("Bonificação", "Deseja atualizar os preços de acordo com a nova Bonificação ?") Then
                    exibir_aguardando()
                    calcular_precocusto_bonificacao()
                    fechar_aguardando()

                End If
            End With

        End If


    End Sub

    ''' <summary>
    ''' Recomputes each item's precocusto from its precocustobruto using the five discounts of the
    ''' header row (Rows(0)), not of the item. For an order that already has a code, it also sets
    ''' wl_alterou_bonificacao, which makes salvar_pedido send a nonzero coefficient. Always returns
    ''' True.
    ''' </summary>
    Public Function calcular_precocusto_bonificacao() As Boolean

        Dim i As Integer

        For i = 0 To dsPedCompra.Tables("Pedcompra_item").Rows.Count - 1

            With dsPedCompra.Tables("Pedcompra").Rows(0)

                If .RowState = DataRowState.Deleted Then Continue For

                If stPedido.codigo <> 0 Then wl_alterou_bonificacao = True

                dsPedCompra.Tables("Pedcompra_item").Rows(i).Item("precocusto") = calcula_bonificacao(dsPedCompra.Tables("Pedcompra_item").Rows(i).Item("precocustobruto"), .Item("desc1"), .Item("desc2"), .Item("desc3"), .Item("desc4"), .Item("desc5"))

            End With


        Next i

        Return True

    End Function

    ''' <summary>
    ''' GetDataSourceRowIndex turns the grid handle into the table index, which matters when the
    ''' grid is sorted or grouped. saldo holds the last accepted quantity: typing 12 sets saldo to
    ''' 12, and a later 0 is rejected and qtde goes back to 12.
    ''' </summary>
    Private Sub GridView2_RowUpdated(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView2.RowUpdated
        With dsPedCompra.Tables("Pedcompra_item").Rows(GridView2.GetDataSourceRowIndex(e.RowHandle))

            If .Item("qtde") = 0 Then
                mensagem("Atenção!", "Não pode haver produtos com quantidade zero.")
                .Item("qtde") = .Item("saldo")

            Else
                .Item("saldo") = .Item("qtde")
            End If
        End With


    End Sub

    Private Sub navSalvar_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked

        ' The form is disposed only after a successful save; on any failure salvar_pedido has
        ' already told the user and the form stays open.
        If salvar_pedido() Then Me.Dispose()


    End Sub

    ''' <summary>
    ''' Returns False after showing a message on the first rule that fails, and sets focus on the
    ''' matching field where one is named. Delivery date, buyer and order type are checked only for
    ''' a new order (codigo 0).
    ''' </summary>
    Function consiste_campos() As Boolean

        If IsDBNull(TextEdit1.Text) Then
            mensagem("Atenção!", "Informe o número do pedido.")
            Return False

        End If

        ' The trimmed text is written back to the field, so an entry of only spaces counts as
        ' empty.
        TextEdit1.Text = Trim(TextEdit1.Text)

        If TextEdit1.Text = "" Then
            mensagem("Atenção!", "Informe o número do pedido.")
            Return False
        End If

        ' Counts all rows of the item table, whatever their row state.
        If dsPedCompra.Tables("Pedcompra_item").Rows.Count = 0 Then
            mensagem("Atenção!", "Antes de salvar o pedido, inclua os itens.")
            Return False
        End If

        If stPedido.codigo = 0 Then
            If dsPedCompra.Tables("Pedcompra").Rows(0).Item("dtentrega") < Today Then
                mensagem("Atenção!", "Data de Entrega não pode ser menor que hoje.")
                DateEdit2.Focus()
                Return False
            End If

            If IsDBNull(dsPedCompra.Tables("Pedcompra").Rows(0).Item("cod_comprador")) Then
                mensagem("Atenção!", "Selecione o Comprador.")
                LookUpEdit2.Focus()
                Return False
            End If

            If fraTipo.Visible Then
                ' When the type frame is shown, both a null value and any negative value count as
                ' no selection.
                If IsDBNull(cmbOportunidade.EditValue) Then
                    mensagem("Atenção!", "Selecione o Tipo de Pedido.")
                    cmbOportunidade.Focus()
                    Return False


                ElseIf cmbOportunidade.EditValue < 0 Then
                    mensagem("Atenção!", "Selecione o Tipo de Pedido.")
                    cmbOportunidade.Focus()
                    Return False

                End If


            End If

        End If

        Return True

    End Function
    ''' <summary>
    ''' Saves the order and returns True on success, storing the code returned by the server in
    ''' stPedido.codigo and setting stPedido.confirma. Every failure path shows a message and
    ''' returns False.
    ''' </summary>
    Function salvar_pedido() As Boolean

        Dim i As Integer
        Dim vl_coeficiente As Single
        Dim tb(1) As DataTable
        Dim wl_vf As Boolean

        ' Commits any pending edit in the bound header fields so the checks below read the values
        ' just typed.
        PedcompraBindingSource.EndEdit()

        If consiste_campos() = False Then
            Return False
        End If

        ' Only a new order is checked against existing order numbers; an existing order keeps its
        ' number.
        If stPedido.codigo = 0 Then
            Dim wl_encontrou As Boolean = False
            Dim wc_msg As String = ""

            Try

                exibir_aguardando()

                If wc_tipoacesso = "D" Then
                    wl_encontrou = verifica_pedido_existe(wn_wregcliente, dsPedCompra.Tables("Pedcompra").Rows(0).Item("codigopedido"))

                Else

                    Dim objtbl As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    objtbl = criar_obj_web(0)
                    wl_encontrou = objtbl.verifica_pedido_existe(wn_wregcliente, dsPedCompra.Tables("Pedcompra").Rows(0).Item("codigopedido"))
                End If

                fechar_aguardando()

            Catch ex As Exception
                fechar_aguardando()
                erro_comum(ex.Message)
                Return False

            End Try

            If wl_encontrou Then

                mensagem("Atenção!", "Este número de pedido já foi utilizado.")
                Return False

            End If
        End If


        If Not confirma("Salvar", "Pode salvar pedido de compra ?") Then
            Return False
        End If

        ' The coefficient stays 0 unless an existing order had its discounts changed, as flagged
        ' by calcular_precocusto_bonificacao.
        vl_coeficiente = 0
        If stPedido.codigo <> 0 Then
            If wl_alterou_bonificacao Then
                With dsPedCompra.Tables("Pedcompra").Rows(0)
                    vl_coeficiente = coeficiente_bonificacao(.Item("desc1"), .Item("desc2"), .Item("desc3"), .Item("desc4"), .Item("desc5"))
                End With
            End If
        End If

        Try
            Dim wd_dtentrega As Date

            wd_dtentrega = dsPedCompra.Tables("Pedcompra").Rows(0).Item("dtentrega")

            ' Header totals come from the summary values of GridView2 columns, so they are
            ' whatever the grid currently sums; the catch message below asks the user to remove
            ' grid filters when this step fails.
            dsPedCompra.Tables("Pedcompra").Rows(0).Item("vltotal") = GridView2.Columns("GridColumn1").SummaryItem.SummaryValue
            dsPedCompra.Tables("Pedcompra").Rows(0).Item("qtde") = GridView2.Columns("qtde").SummaryItem.SummaryValue
            dsPedCompra.Tables("Pedcompra").Rows(0).Item("recebido") = GridView2.Columns("recebido").SummaryItem.SummaryValue
            dsPedCompra.Tables("Pedcompra").Rows(0).Item("saldo") = GridView2.Columns("saldo").SummaryItem.SummaryValue
            dsPedCompra.Tables("Pedcompra").Rows(0).Item("cod_status") = status_pedido(dsPedCompra.Tables("Pedcompra_item"))


            ' The delivery window spans the two spin values around the delivery date: delivery on
            ' the 10th with minimum 3 and maximum 5 gives dtminimo on the 7th and dtmaximo on the
            ' 15th.
            dsPedCompra.Tables("Pedcompra").Rows(0).Item("dtminimo") = wd_dtentrega.AddDays(spMinimo.Value * -1)
            dsPedCompra.Tables("Pedcompra").Rows(0).Item("dtmaximo") = wd_dtentrega.AddDays(spMaximo.Value)

            dsPedCompra.Tables("Pedcompra").Rows(0).Item("dtemissao") = data12(dsPedCompra.Tables("Pedcompra").Rows(0).Item("dtemissao"))
            dsPedCompra.Tables("Pedcompra").Rows(0).Item("dtentrega") = data12(dsPedCompra.Tables("Pedcompra").Rows(0).Item("dtentrega"))

            ' oportunidade is False when the type frame is hidden or the type value is 1, and True
            ' for any other value.
            If Not fraTipo.Visible Then
                dsPedCompra.Tables("Pedcompra").Rows(0).Item("oportunidade") = False

            Else
                If cmbOportunidade.EditValue = 1 Then
                    dsPedCompra.Tables("Pedcompra").Rows(0).Item("oportunidade") = False
                Else
                    dsPedCompra.Tables("Pedcompra").Rows(0).Item("oportunidade") = True
                End If
            End If

            ' Marks the header row unchanged before it is passed to the save call.
            dsPedCompra.Tables("Pedcompra").AcceptChanges()

        Catch ex As Exception
            mensagem("Atenção!", "Elimine qualquer filtro feito no grid de dados." & vbCrLf & vbCrLf & "O erro gerado foi: " & Err.Description)
            Return False

        End Try

        tb(0) = New DataTable("itens")
        ' The copy keeps the row states of the item table, so deleting its rows does not touch the
        ' grid's own data.
        tb(0) = dsPedCompra.Tables("Pedcompra_item").Copy

        ' Only item rows whose codigo is DBNull remain in the table sent to the server; rows that
        ' already have a codigo are removed. The backward loop keeps indexes valid as rows are
        ' removed.
        For i = tb(0).Rows.Count - 1 To 0 Step -1
            With tb(0).Rows(i)

                If Not IsDBNull(.Item("codigo")) Then
                    .Delete()
                End If
            End With
        Next i

        tb(0).AcceptChanges()

        wl_vf = True
        ' wl_vf turns False on any exception from either call path, and the wait indicator is
        ' closed in Finally whatever happens.
        tb(1) = New DataTable
        If wc_tipoacesso = "D" Then


            Try

                exibir_aguardando()
                tb(1) = frmPedidoCompra_salvar(wn_wregcliente, dsPedCompra.Tables("Pedcompra"), tb(0), dsPedCompra.Tables("Modelo"), vl_coeficiente)

            Catch ex As Exception
                wl_vf = False

            Finally
                fechar_aguardando()

            End Try


        Else

            Try
                exibir_aguardando()

                Dim objtbl As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objtbl = criar_obj_web(0)
                tb(1) = objtbl.frmPedidoCompra_salvar(wn_wregcliente, dsPedCompra.Tables("Pedcompra"), tb(0), dsPedCompra.Tables("Modelo"), vl_coeficiente)

            Catch ex As Exception
                wl_vf = False

            Finally
                fechar_aguardando()

            End Try
        End If


        ' A thrown exception is always reported as a server connection failure, whatever its
        ' cause.
        If Not wl_vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' The server answers with one row whose vf column tells whether the save worked; on False
        ' its mensagem text is shown.
        If tb(1).Rows(0).Item("vf") = False Then
            erro_comum(tb(1).Rows(0).Item("mensagem"))
            Return False
        End If

        ' Storing the new code turns later saves of this form into saves of an existing order,
        ' which skips the checks kept for new orders.
        stPedido.codigo = tb(1).Rows(0).Item("codigo")
        stPedido.confirma = True


        Return True

    End Function

    Private Sub navIncluirModelo_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluirModelo.LinkClicked



        ' These fields configure frmModelos before it opens: selection allowed and the list
        ' filtered by the current supplier.
        stModelo.confirma = False
        stModelo.botao_selecionar = True
        stModelo.so_botao_selecionar = False
        stModelo.cod_fornecedorfiltrar = stFornecedor.codigo

        frmModelos.ShowDialog()
        If stModelo.confirma Then
            ' confirma is cleared again so the check after the grade dialog reflects only that
            ' dialog, not the model choice.
            stModelo.confirma = False
            stPedido.usouchamadaultimo = False

            ' optTipoGrade value 1 opens the store grade dialog; any other value opens the free
            ' grade dialog.
            If optTipoGrade.EditValue = 1 Then
                frmGradeLoja.ShowDialog()

            Else
                frmCompraGradeLivre.ShowDialog()

            End If

            If stModelo.confirma Then
                GridView2.CollapseAllGroups()
                ordenar_grid()
            End If

        End If


    End Sub

    Private Sub navUsarUltimoModelo_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navUsarUltimoModelo.LinkClicked
        ' Stops when stPedido.ultimomodelousado is 0, meaning no model is stored.
        If stPedido.ultimomodelousado = 0 Then
            mensagem("Atenção!", "Não existe modelo armazenado para uso.")
            Exit Sub
        End If

        stModelo.confirma = False
        ' Unlike the include path, this sets usouchamadaultimo to True and skips frmModelos before
        ' opening the same grade dialogs.
        stPedido.usouchamadaultimo = True

        If optTipoGrade.EditValue = 1 Then
            frmGradeLoja.ShowDialog()

        Else
            frmCompraGradeLivre.ShowDialog()

        End If


        If stModelo.confirma Then
            GridView2.CollapseAllGroups()
            ordenar_grid()
        End If


    End Sub

    Private Sub navAlterarPreco_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterarPreco.LinkClicked

        If GridView2.RowCount = 0 Then Exit Sub

        stModeloCor.confirma = False
        ' The form name and current discount text are placed in stPedido before the selection
        ' dialog opens; the price dialog opens only if a model color was confirmed.
        stPedido.formulario = Me.Name
        stPedido.bonificacao = ButtonEdit1.Text
        frmSelecionaModeloCorPedcompra.ShowDialog()

        If stModeloCor.confirma Then

            wl_confirma = False
            frmAlteraPrecoPedcompra.ShowDialog()


        End If

    End Sub

    Private Sub navImpirmirGrid_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImpirmirGrid.LinkClicked
        ' Prints GridControl2 and GridView2 with a title made of "Pedido " and the order number.
        botao_imprimir(GridControl2, GridView2, "Pedido " + TextEdit1.Text, True)
    End Sub

    Private Sub navDetalhes_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDetalhes.LinkClicked
        ' The link caption is the only record of the toggle state, so the two captions must match
        ' these strings exactly.
        If navDetalhes.Caption = "Ocultar Detalhes" Then
            fraDatas.Visible = False
            fraFornecedor.Visible = False
            navDetalhes.Caption = "Exibir Detalhes"

        Else
            fraDatas.Visible = True
            fraFornecedor.Visible = True
            navDetalhes.Caption = "Ocultar Detalhes"

        End If
    End Sub

    Private Sub navExcluirItem_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluirItem.LinkClicked
        If Not linha_valida(GridView2) Then Exit Sub

        Dim wn_cod_modelo, wn_cod_modelocor As Integer
        Dim i As Integer

        wn_cod_modelo = 0
        wn_cod_modelocor = 0

        ' The model and color codes come from the focused item row; the descriptions are looked up
        ' by code for the dialog texts.
        With dsPedCompra.Tables("Pedcompra_item").Rows(wn_linhadev(GridView2))

            wn_cod_modelo = .Item("cod_modelo")
            wn_cod_modelocor = .Item("cod_modelocor")

        End With

        Dim wc_modelo, wc_modlo_cor As String

        wc_modelo = find_dataset(dsPedCompra.Tables("modelo"), "codigo", "descricao", wn_cod_modelo)
        wc_modlo_cor = find_dataset(dsPedCompra.Tables("modelo_cor"), "codigo", "cor_aux", wn_cod_modelocor)

        stConfirma.titulo = "Escluir Itens"
        stConfirma.corpo = "Selecione o Item que deseja excluir - Referência: " & wc_modelo
        stConfirma.botao1 = "Todas Cores da Referência"
        stConfirma.botao2 = "Apenas Cor " & wc_modlo_cor
        stConfirma.botao3 = "Cancelar"

        frmConfirmaOpcoes.ShowDialog()

        ' Option 1 removes every item of the model, option 2 every item with the same model color
        ' code, and option 3 or any other answer leaves the items unchanged. Each removal asks for
        ' confirmation first.
        Select Case stConfirma.retorno
            Case 1
                If Not confirma("Atenção!", "Pode excluir a referência " & wc_modelo & " ?") Then
                    Exit Sub
                End If

                ' Backward loop so removing rows does not shift the indexes still to visit;
                ' AcceptChanges then drops the deleted rows from the table.
                For i = dsPedCompra.Tables("Pedcompra_item").Rows.Count - 1 To 0 Step -1
                    With dsPedCompra.Tables("Pedcompra_item").Rows(i)
                        If .Item("cod_modelo") = wn_cod_modelo Then
                            .Delete()
                        End If
                    End With
                Next i

                dsPedCompra.Tables("Pedcompra_item").AcceptChanges()

            Case 2
                If Not confirma("Atenção!", "Pode excluir a cor " & wc_modlo_cor & " ?") Then
                    Exit Sub
                End If

                For i = dsPedCompra.Tables("Pedcompra_item").Rows.Count - 1 To 0 Step -1
                    With dsPedCompra.Tables("Pedcompra_item").Rows(i)
                        If .Item("cod_modelocor") = wn_cod_modelocor Then
                            .Delete()
                        End If
                    End With
                Next i

                dsPedCompra.Tables("Pedcompra_item").AcceptChanges()


            Case 3

        End Select



    End Sub

    Private Sub navSair_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form discards every unsaved change in its datasets.
        If confirma("Sair", "Pode sair sem salvar o pedido ?") Then
            Me.Dispose()
        End If
    End Sub

End Class
