' Loads the automation settings from the first row of tbParametros into the form's controls and
' lets the user keep two ordered store lists, tbLojaAtende for order handling and tbLojaTransfere
' for transfers, with add, remove and move up/down buttons. Stores are picked through
' frmMP_AutoSelecionaLojaAtende, which reports back through stLoja.confirma and stLoja.codigo.
' Each new store is checked against the priority store and both lists so that one store code has
' only one configuration. The move functions store the original row index in the shared field
' wn_reg_move, and the button handlers read it to refocus the moved row.
Imports DevExpress.Utils.Svg
Imports DevExpress.XtraBars.Docking2010

Partial Public Class frmConfiguraAutomatizacao
    Inherits DevExpress.XtraEditors.XtraForm

#Region "carga inicial"
    ''' <summary>
    ''' Reads every setting from row 0 of tbParametros, so both tbParametros and tbComputadores must
    ''' hold at least one row or Rows(0) throws. The two computer columns fall back to the first
    ''' computer's code when null, while the priority store and channel fall back to 0. The function
    ''' returns True on every path that completes.
    ''' </summary>
    Public Function preencher_campos() As Boolean
        If IsDBNull(tbParametros.Rows(0)("computador_sincronizacao")) Then
            cmbComputador.EditValue = tbComputadores.Rows(0)("codigo")
        Else
            cmbComputador.EditValue = tbParametros.Rows(0)("computador_sincronizacao")
        End If
        If IsDBNull(tbParametros.Rows(0)("computador_estoque")) Then
            cmbComputadorEstoque.EditValue = tbComputadores.Rows(0)("codigo")
        Else
            cmbComputadorEstoque.EditValue = tbParametros.Rows(0)("computador_estoque")
        End If
        optauto_prioridade.EditValue = tbParametros.Rows(0)("auto_prioridade")
        If IsDBNull(tbParametros.Rows(0)("auto_codlojaprioridade")) Then
            ' A value of 0 here means no priority store, and verifica_codigo_existe and
            ' verifica_loja_duplicada both skip the priority check when the combo holds 0.
            cmbLojaPrioridade.EditValue = 0
        Else
            cmbLojaPrioridade.EditValue = tbParametros.Rows(0)("auto_codlojaprioridade")
        End If
        optauto_confirmaprioridade.EditValue = tbParametros.Rows(0)("auto_confirmaprioridade")
        optauto_emiteprioridade.EditValue = tbParametros.Rows(0)("auto_emiteprioridade")
        optauto_direcionapedido.EditValue = tbParametros.Rows(0)("auto_direcionapedido")
        optauto_redirecinar_recusas.EditValue = tbParametros.Rows(0)("auto_redirecinar_recusas")
        optauto_direcionaatende.EditValue = tbParametros.Rows(0)("auto_direcionaatende")
        optauto_direcionatransfere.EditValue = tbParametros.Rows(0)("auto_direcionatransfere")
        spQtdEmissaoPrioridade.Value = tbParametros.Rows(0)("auto_qtdemissaoprioridade")
        spQtdEmissaoAtende.Value = tbParametros.Rows(0)("auto_qtdemissaoatende")
        optauto_fulfillment.EditValue = tbParametros.Rows(0)("auto_fulfillment")
        optcancelamentofullautomatico.EditValue = tbParametros.Rows(0)("cancelamentofullautomatico")
        spdiasbuscacancelamentofull.Value = tbParametros.Rows(0)("diasbuscacancelamentofull")
        optEstoqueAutomatico.EditValue = tbParametros.Rows(0)("EstoqueAutomatico")
        optPedidosEntreLojas.EditValue = tbParametros.Rows(0)("PedidosEntreLojas")
        optenviosmspedidointerno.EditValue = tbParametros.Rows(0)("enviosmspedidointerno")
        txtmsgsmspedidointerno.Text = tbParametros.Rows(0)("msgsmspedidointerno")
        spMargemPadraoLojas.Value = tbParametros.Rows(0)("MargemPadraoLojas")
        spMargemDiferenciadaLojas.Value = tbParametros.Rows(0)("MargemDiferenciadaLojas")
        If IsDBNull(tbParametros.Rows(0)("CanalLojas")) Then
            cmbCanalLojas.EditValue = 0
        Else
            cmbCanalLojas.EditValue = tbParametros.Rows(0)("CanalLojas")
        End If
        ' Sets the frame directly from the stored flag so that on load it matches the rule
        ' optPedidosEntreLojas_SelectedIndexChanged applies when the user changes the option.
        fraPedidosLojas.Enabled = tbParametros.Rows(0)("PedidosEntreLojas")
        ' Shows the machine name that both custom button handlers look up in tbComputadores.
        lblEsteComputador.Text = stUsuario.maquina
        Return True
    End Function
#End Region
#Region "botões inserção"
    ''' <summary>
    ''' Finds the tbComputadores row whose nome equals the current machine name and takes its
    ''' codigo. A result of 0 counts as not found, so the combo keeps its previous value and only a
    ''' message is shown.
    ''' </summary>
    Private Sub fraComputador_CustomButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraComputador.CustomButtonClick
        Dim wn_codigo As Integer = Rotinas.find_dataset_string_int(tbComputadores, "nome", "codigo", stUsuario.maquina)
        If wn_codigo = 0 Then
            mensagem("Atenção!", "Computador não encontrado.")
        Else
            cmbComputador.EditValue = wn_codigo
        End If
    End Sub
    ''' <summary>
    ''' Works like the synchronisation computer button but fills the stock computer combo.
    ''' </summary>
    Private Sub fraComputadorEstoque_CustomButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraComputadorEstoque.CustomButtonClick
        Dim wn_codigo As Integer = Rotinas.find_dataset_string_int(tbComputadores, "nome", "codigo", stUsuario.maquina)
        If wn_codigo = 0 Then
            mensagem("Atenção!", "Computador não encontrado.")
        Else
            cmbComputadorEstoque.EditValue = wn_codigo
        End If
    End Sub
#End Region
#Region "habilita fração prioridade"
    ''' <summary>
    ''' The option's EditValue is used as a Boolean, so turning order routing off disables the store
    ''' list, priority and refusal frames together.
    ''' </summary>
    Private Sub optauto_direcionapedido_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optauto_direcionapedido.SelectedIndexChanged
        fraDirecionaLojas.Enabled = optauto_direcionapedido.EditValue
        fraDirecionaPrioridade.Enabled = optauto_direcionapedido.EditValue
        fraRecusas.Enabled = optauto_direcionapedido.EditValue
    End Sub
    Private Sub optPedidosEntreLojas_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optPedidosEntreLojas.SelectedIndexChanged
        fraPedidosLojas.Enabled = optPedidosEntreLojas.EditValue
    End Sub
#End Region
#Region "lojas atende"
    ''' <summary>
    ''' The dialog result is reset first so that closing the selection form without confirming
    ''' leaves stLoja.confirma False and nothing is added. A store already used as the priority
    ''' store or present in either list is rejected, with verifica_codigo_existe showing the
    ''' message.
    ''' </summary>
    Private Sub cmdIncluiAtendimento_Click(sender As Object, e As EventArgs) Handles cmdIncluiAtendimento.Click
        stLoja.confirma = False
        frmMP_AutoSelecionaLojaAtende.ShowDialog()
        If stLoja.confirma = False Then Return
        If verifica_codigo_existe(stLoja.codigo) = True Then Return
        Dim dr As DataRow
        Dim wn_ordem As Integer = 0
        ' Finds the highest existing ordem so the new row goes to the end. For example, orders 1,
        ' 2 and 5 give a new ordem of 6, and an empty table gives 1.
        For wn_cont As Integer = 0 To tbLojaAtende.Rows.Count - 1
            dr = tbLojaAtende.Rows(wn_cont)
            If dr("ordem") > wn_ordem Then wn_ordem = dr("ordem")
            dr = Nothing
        Next
        ' Rows.Add() with no arguments appends a row and the With block fills it. The new store
        ' starts with rodizio 0 and both automatic flags off.
        tbLojaAtende.Rows.Add()
        With tbLojaAtende.Rows(tbLojaAtende.Rows.Count - 1)
            .Item("cod_loja") = stLoja.codigo
            .Item("ordem") = wn_ordem + 1
            .Item("rodizio") = 0
            .Item("auto_confirma") = False
            .Item("auto_emitenf") = False
        End With
        ' Commits the added row in the DataTable's change tracking, so its RowState becomes
        ' Unchanged rather than Added.
        tbLojaAtende.AcceptChanges()
    End Sub
    ''' <summary>
    ''' The same index from wn_linhadev(GridView1) is used to look up the store's fantasia name for
    ''' the confirmation and to delete the row. Delete followed by AcceptChanges removes the row
    ''' from Rows at once. The other rows keep their ordem values, so deleting ordem 2 from 1, 2, 3
    ''' leaves 1, 3, and the next addition still gets max + 1.
    ''' </summary>
    Private Sub cmdExcluiAtendimento_Click(sender As Object, e As EventArgs) Handles cmdExcluiAtendimento.Click
        If Not Rotinas.linha_valida(GridView1) Then Return
        Dim wc_fantasia As String = Rotinas.find_dataset(tbLojaTodas, "codigo", "fantasia", tbLojaAtende.Rows(wn_linhadev(GridView1))("cod_loja"))
        If Rotinas.confirma("Excluir", "Confirma exclusão da loja de atendimento: " & wc_fantasia & " ?") = False Then Return
        tbLojaAtende.Rows(wn_linhadev(GridView1)).Delete()
        tbLojaAtende.AcceptChanges()
    End Sub
    ''' <summary>
    ''' The focused row handle is passed straight to move_para_cima_grid1 as an index into
    ''' tbLojaAtende.Rows. This is why reordering is refused while a filter is active, since the
    ''' handle would then count only the visible rows. After a successful move, focus goes to
    ''' wn_reg_move - 1, the row the store now sits in.
    ''' </summary>
    Private Sub cmdAtendeCima_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAtendeCima.Click
        If GridView1.RowCount = 0 Then Return
        If GridView1.FocusedRowHandle < 0 Then Return
        If GridView1.ActiveFilter.Count <> 0 Then
            mensagem("Atenção!", "Para ordenar não deve haver nenhum tipo de filtro.")
        Else
            Dim wn_reg_atual As Integer = GridView1.FocusedRowHandle
            If move_para_cima_grid1(wn_reg_atual) = True Then GridView1.FocusedRowHandle = wn_reg_move - 1
        End If
    End Sub
    ''' <summary>
    ''' Same checks as moving up, but focus follows the store down to wn_reg_move + 1.
    ''' </summary>
    Private Sub cmdAtendeBaixo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAtendeBaixo.Click
        If GridView1.RowCount = 0 Then Return
        If GridView1.FocusedRowHandle < 0 Then Return
        If GridView1.ActiveFilter.Count <> 0 Then
            mensagem("Atenção!", "Para ordenar não deve haver nenhum tipo de filtro.")
        Else
            Dim wn_reg_atual As Integer = GridView1.FocusedRowHandle
            If move_para_baixo_grid1(wn_reg_atual) = True Then GridView1.FocusedRowHandle = wn_reg_move + 1
        End If
    End Sub
    ''' <summary>
    ''' Moves a store up by swapping cod_loja, auto_confirma and auto_emitenf between row wn_linha
    ''' and the row above. ordem and rodizio stay with the position, so the order numbers keep
    ''' rising by position. For example, rows [A ordem 1, B ordem 2] with wn_linha 1 become [B ordem
    ''' 1, A ordem 2]. The function returns False for an empty table or for the first row, and in
    ''' that case wn_reg_move is left untouched.
    ''' </summary>
    Public Function move_para_cima_grid1(ByVal wn_linha As Integer) As Boolean
        If tbLojaAtende.Rows.Count = 0 Then
            Return False
        Else
            If wn_linha > 0 Then
                Dim wn_linha_move As Integer = wn_linha
                Dim wn_loja As Integer = tbLojaAtende.Rows(wn_linha)("cod_loja")
                Dim wl_auto_confirma As Boolean = tbLojaAtende.Rows(wn_linha)("auto_confirma")
                Dim wl_auto_emitenf As Boolean = tbLojaAtende.Rows(wn_linha)("auto_emitenf")
                Dim wn_random As Integer
                Dim wl_random As Boolean
                Dim wl_random1 As Boolean
                wn_random = tbLojaAtende.Rows(wn_linha - 1)("cod_loja")
                wl_random = tbLojaAtende.Rows(wn_linha - 1)("auto_confirma")
                wl_random1 = tbLojaAtende.Rows(wn_linha - 1)("auto_emitenf")
                With tbLojaAtende.Rows(wn_linha)
                    .Item("cod_loja") = wn_random
                    .Item("auto_confirma") = wl_random
                    .Item("auto_emitenf") = wl_random1
                End With
                With tbLojaAtende.Rows(wn_linha - 1)
                    .Item("cod_loja") = wn_loja
                    .Item("auto_confirma") = wl_auto_confirma
                    .Item("auto_emitenf") = wl_auto_emitenf
                End With
                ' Records the original index rather than the new one, which is why the caller
                ' subtracts 1 when refocusing.
                wn_reg_move = wn_linha_move
                Return True
            Else
                Return False
            End If
        End If
    End Function
    ''' <summary>
    ''' Mirror of move_para_cima_grid1: it swaps the same three columns with the row below. It
    ''' returns False on the last row or on an empty table, and ordem and rodizio again stay with
    ''' their positions.
    ''' </summary>
    Public Function move_para_baixo_grid1(ByVal wn_linha As Integer) As Boolean
        If tbLojaAtende.Rows.Count = 0 Then
            Return False
        Else
            If wn_linha < tbLojaAtende.Rows.Count - 1 Then
                Dim wn_linha_move As Integer = wn_linha
                Dim wn_loja As Integer = tbLojaAtende.Rows(wn_linha)("cod_loja")
                Dim wl_auto_confirma As Boolean = tbLojaAtende.Rows(wn_linha)("auto_confirma")
                Dim wl_auto_emitenf As Boolean = tbLojaAtende.Rows(wn_linha)("auto_emitenf")
                Dim wn_random As Integer
                Dim wl_random As Boolean
                Dim wl_random1 As Boolean
                wn_random = tbLojaAtende.Rows(wn_linha + 1)("cod_loja")
                wl_random = tbLojaAtende.Rows(wn_linha + 1)("auto_confirma")
                wl_random1 = tbLojaAtende.Rows(wn_linha + 1)("auto_emitenf")
                With tbLojaAtende.Rows(wn_linha)
                    .Item("cod_loja") = wn_random
                    .Item("auto_confirma") = wl_random
                    .Item("auto_emitenf") = wl_random1
                End With
                With tbLojaAtende.Rows(wn_linha + 1)
                    .Item("cod_loja") = wn_loja
                    .Item("auto_confirma") = wl_auto_confirma
                    .Item("auto_emitenf") = wl_auto_emitenf
                End With
                wn_reg_move = wn_linha_move
                Return True
            Else
                Return False
            End If
        End If
    End Function
#End Region
#Region "lojas transferencia"
    ''' <summary>
    ''' Works like adding an order-handling store but appends to tbLojaTransfere. The duplicate
    ''' check still covers both lists and the priority store. The new row starts with
    ''' cod_lojadestino 0, the next ordem, rodizio 0 and auto_emitenf off.
    ''' </summary>
    Private Sub cmdIncluiTransfere_Click(sender As Object, e As EventArgs) Handles cmdIncluiTransfere.Click
        stLoja.confirma = False
        frmMP_AutoSelecionaLojaAtende.ShowDialog()
        If stLoja.confirma = False Then Return
        If verifica_codigo_existe(stLoja.codigo) = True Then Return
        Dim dr As DataRow
        Dim wn_ordem As Integer = 0
        For wn_cont As Integer = 0 To tbLojaTransfere.Rows.Count - 1
            dr = tbLojaTransfere.Rows(wn_cont)
            If dr("ordem") > wn_ordem Then wn_ordem = dr("ordem")
            dr = Nothing
        Next
        tbLojaTransfere.Rows.Add()
        With tbLojaTransfere.Rows(tbLojaTransfere.Rows.Count - 1)
            .Item("cod_loja") = stLoja.codigo
            .Item("cod_lojadestino") = 0
            .Item("ordem") = wn_ordem + 1
            .Item("rodizio") = 0
            .Item("auto_emitenf") = False
        End With
        tbLojaTransfere.AcceptChanges()
    End Sub
    ''' <summary>
    ''' Removes the focused transfer row after confirmation, using the wn_linhadev(GridView4) index
    ''' for both the name lookup and the delete. Remaining ordem values are not renumbered.
    ''' </summary>
    Private Sub cmdExcluiTransfere_Click(sender As Object, e As EventArgs) Handles cmdExcluiTransfere.Click
        If Not Rotinas.linha_valida(GridView4) Then Return
        Dim wc_fantasia As String = Rotinas.find_dataset(tbLojaTodas, "codigo", "fantasia", tbLojaTransfere.Rows(wn_linhadev(GridView4))("cod_loja"))
        If Rotinas.confirma("Excluir", "Confirma exclusão da loja de transferência: " & wc_fantasia & " ?") = False Then Return
        tbLojaTransfere.Rows(wn_linhadev(GridView4)).Delete()
        tbLojaTransfere.AcceptChanges()
    End Sub
    ''' <summary>
    ''' The filter check is needed for the same reason as on GridView1, because the focused handle
    ''' becomes an index into tbLojaTransfere.Rows. Focus then moves to wn_reg_move - 1.
    ''' </summary>
    Private Sub cmdTransfereCima_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTransfereCima.Click
        If GridView4.RowCount = 0 Then Return
        If GridView4.FocusedRowHandle < 0 Then Return
        If GridView4.ActiveFilter.Count <> 0 Then
            mensagem("Atenção!", "Para ordenar não deve haver nenhum tipo de filtro.")
        Else
            Dim wn_reg_atual As Integer = GridView4.FocusedRowHandle
            If move_para_cima_grid2(wn_reg_atual) = True Then GridView4.FocusedRowHandle = wn_reg_move - 1
        End If
    End Sub
    ''' <summary>
    ''' Focus follows the moved transfer store to wn_reg_move + 1.
    ''' </summary>
    Private Sub cmdTransfereBaixo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTransfereBaixo.Click
        If GridView4.RowCount = 0 Then Return
        If GridView4.FocusedRowHandle < 0 Then Return
        If GridView4.ActiveFilter.Count <> 0 Then
            mensagem("Atenção!", "Para ordenar não deve haver nenhum tipo de filtro.")
        Else
            Dim wn_reg_atual As Integer = GridView4.FocusedRowHandle
            If move_para_baixo_grid2(wn_reg_atual) = True Then GridView4.FocusedRowHandle = wn_reg_move + 1
        End If
    End Sub
    ''' <summary>
    ''' Swaps cod_loja, cod_lojadestino and auto_emitenf with the row above, so a store and its
    ''' destination move together. ordem and rodizio stay with the position. It returns False for
    ''' index 0 or an empty table.
    ''' </summary>
    Public Function move_para_cima_grid2(ByVal wn_linha As Integer) As Boolean
        If tbLojaTransfere.Rows.Count = 0 Then
            Return False
        Else
            If wn_linha > 0 Then
                Dim wn_linha_move As Integer = wn_linha
                Dim wn_loja As Integer = tbLojaTransfere.Rows(wn_linha)("cod_loja")
                Dim wn_lojadestino As Integer = tbLojaTransfere.Rows(wn_linha)("cod_lojadestino")
                Dim wl_auto_emitenf As Boolean = tbLojaTransfere.Rows(wn_linha)("auto_emitenf")
                Dim wn_random As Integer
                Dim wn_random_loja As Integer
                Dim wl_random As Boolean
                wn_random = tbLojaTransfere.Rows(wn_linha - 1)("cod_loja")
                wn_random_loja = tbLojaTransfere.Rows(wn_linha - 1)("cod_lojadestino")
                wl_random = tbLojaTransfere.Rows(wn_linha - 1)("auto_emitenf")
                With tbLojaTransfere.Rows(wn_linha)
                    .Item("cod_lojadestino") = wn_random_loja
                    .Item("cod_loja") = wn_random
                    .Item("auto_emitenf") = wl_random
                End With
                With tbLojaTransfere.Rows(wn_linha - 1)
                    .Item("cod_lojadestino") = wn_lojadestino
                    .Item("cod_loja") = wn_loja
                    .Item("auto_emitenf") = wl_auto_emitenf
                End With
                wn_reg_move = wn_linha_move
                Return True
            Else
                Return False
            End If
        End If
    End Function
    ''' <summary>
    ''' Downward counterpart of move_para_cima_grid2, swapping with the row below and refusing the
    ''' last row.
    ''' </summary>
    Public Function move_para_baixo_grid2(ByVal wn_linha As Integer) As Boolean
        If tbLojaTransfere.Rows.Count = 0 Then
            Return False
        Else
            If wn_linha < tbLojaTransfere.Rows.Count - 1 Then
                Dim wn_linha_move As Integer = wn_linha
                Dim wn_loja As Integer = tbLojaTransfere.Rows(wn_linha)("cod_loja")
                Dim wn_lojadestino As Integer = tbLojaTransfere.Rows(wn_linha)("cod_lojadestino")
                Dim wl_auto_emitenf As Boolean = tbLojaTransfere.Rows(wn_linha)("auto_emitenf")
                Dim wn_random As Integer
                Dim wn_random_loja As Integer
                Dim wl_random As Boolean
                wn_random = tbLojaTransfere.Rows(wn_linha + 1)("cod_loja")
                wn_random_loja = tbLojaTransfere.Rows(wn_linha + 1)("cod_lojadestino")
                wl_random = tbLojaTransfere.Rows(wn_linha + 1)("auto_emitenf")
                With tbLojaTransfere.Rows(wn_linha)
                    .Item("cod_lojadestino") = wn_random_loja
                    .Item("cod_loja") = wn_random
                    .Item("auto_emitenf") = wl_random
                End With
                With tbLojaTransfere.Rows(wn_linha + 1)
                    .Item("cod_lojadestino") = wn_lojadestino
                    .Item("cod_loja") = wn_loja
                    .Item("auto_emitenf") = wl_auto_emitenf
                End With
                wn_reg_move = wn_linha_move
                Return True
            Else
                Return False
            End If
        End If
    End Function
#End Region
#Region "verifica lojas incluidas"
    ''' <summary>
    ''' Checks a candidate code in a fixed order: first the priority store, but only when the
    ''' priority option is on and the combo is not 0, then tbLojaAtende, then tbLojaTransfere. It
    ''' stops at the first match, shows the one message that names where the code was found, and
    ''' returns True. If the code is found nowhere, it returns False and shows no message.
    ''' </summary>
    Public Function verifica_codigo_existe(ByVal wn_codigo As Integer) As Boolean
        Dim wl_existe As Boolean = False
        If optauto_prioridade.EditValue = True Then
            If cmbLojaPrioridade.EditValue <> 0 Then
                If cmbLojaPrioridade.EditValue = wn_codigo Then
                    wl_existe = True
                    mensagem("Atenção!", "Loja já foi incluida como atendimento prioritário.")
                End If
            End If
        End If
        If wl_existe = False Then
            For wn_cont As Integer = 0 To tbLojaAtende.Rows.Count - 1
                Dim dr As DataRow = tbLojaAtende.Rows(wn_cont)
                If dr("cod_loja") = wn_codigo Then
                    wl_existe = True
                    mensagem("Atenção!", "Loja já foi incluida na lista de atendimento.")
                    Exit For
                End If
                dr = Nothing
            Next
            If wl_existe = False Then
                For wn_cont As Integer = 0 To tbLojaTransfere.Rows.Count - 1
                    Dim dr As DataRow = tbLojaTransfere.Rows(wn_cont)
                    If dr("cod_loja") = wn_codigo Then
                        wl_existe = True
                        mensagem("Atenção!", "Loja já foi incluida na lista de transferência.")
                        Exit For
                    End If
                    dr = Nothing
                Next
            End If
        End If
        Return wl_existe
    End Function
    ''' <summary>
    ''' Checks the configuration as a whole by collecting every code seen so far in a temporary
    ''' table. It seeds the table with the priority store when that is active, then scans
    ''' order-handling rows and then transfer rows. The first code already seen sets the result to
    ''' True, shows a single message and stops the scan. For example, priority store 5 and
    ''' order-handling list [3, 5] are caught at the second row, and the transfer list is not
    ''' scanned.
    ''' </summary>
    Public Function verifica_loja_duplicada() As Boolean
        Dim wl_result As Boolean = False
        Dim tbaux As DataTable
        tbaux = New DataTable("aux")
        tbaux.Columns.Add("codigo", GetType(Integer))
        If optauto_prioridade.EditValue = True Then
            If cmbLojaPrioridade.EditValue <> 0 Then
                tbaux.Rows.Add()
                tbaux.Rows(tbaux.Rows.Count - 1)("codigo") = cmbLojaPrioridade.EditValue
            End If
        End If
        For wn_cont As Integer = 0 To tbLojaAtende.Rows.Count - 1
            Dim dr As DataRow = tbLojaAtende.Rows(wn_cont)
            If loja_na_lista_aux(tbaux, dr("cod_loja")) Then
                wl_result = True
                mensagem("Atenção!", "Existe loja com mais de uma configuração.")
                Exit For
            Else
                tbaux.Rows.Add()
                tbaux.Rows(tbaux.Rows.Count - 1)("codigo") = dr("cod_loja")
            End If
            dr = Nothing
        Next

        ' The transfer list is scanned only when no repeat was found earlier, so codes from both
        ' lists share one set of seen codes.
        If wl_result = False Then
            For wn_cont As Integer = 0 To tbLojaTransfere.Rows.Count - 1
                Dim dr1 As DataRow = tbLojaTransfere.Rows(wn_cont)
                If loja_na_lista_aux(tbaux, dr1("cod_loja")) Then
                    wl_result = True
                    mensagem("Atenção!", "Existe loja com mais de uma configuração.")
                    Exit For
                Else
                    tbaux.Rows.Add()
                    tbaux.Rows(tbaux.Rows.Count - 1)("codigo") = dr1("cod_loja")
                End If
                dr1 = Nothing
            Next
        End If
        Return wl_result
    End Function
    ''' <summary>
    ''' Linear search over the codigo column. It returns True at the first equal code and False for
    ''' an empty table.
    ''' </summary>
    Public Function loja_na_lista_aux(ByVal tb As DataTable, ByVal wn_codigo As Integer) As Boolean
        Dim wl_result As Boolean = False
        For wn_cont As Integer = 0 To tb.Rows.Count - 1
            Dim dr As DataRow = tb.Rows(wn_cont)
            If dr("codigo") = wn_codigo Then
                wl_result = True
                Exit For
            End If
            dr = Nothing
        Next
        Return wl_result
    End Function
#End Region
End Class
