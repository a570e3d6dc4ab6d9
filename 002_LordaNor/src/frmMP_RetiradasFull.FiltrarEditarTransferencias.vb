' Lists, creates, edits, authorizes, deletes and prints fulfillment withdrawal records
' ("retiradafull") in a grid. The grid is bound to tbtransferencia through
' TransferenciafullBindingSource. Three loaders fill it: by filter options, by a single code, or
' by a model picked in frmModelos. Every server call goes straight to a local routine when
' wc_tipoacesso is "D" and otherwise to the same-named method on the ServiceNVRetaguarda SOAP
' client. The action handlers read the selected row, call the server, and check the first returned
' row's "vf" and "mensagem" before changing tbtransferencia locally. Other forms receive their
' input through the shared stModelo, stOrigemDestino, stTransferencia and wc_nomeform.
Imports System.Data.SqlClient
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates
Imports System.Text.RegularExpressions
Imports System.Windows.Forms
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data
Imports LordaNor.webLordaNorRetaguarda

Partial Public Class frmMP_RetiradasFull
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Describes the SELECT as six DataTables (tables, fields, join, where, order, group) and hands
    ''' them to select_tabelas_padrao_unica. Returns True only when the result has rows and has been
    ''' bound to the grid.
    ''' </summary>
    Public Function filtrar_transferencias() As Boolean

        ' Empties the table the binding source still points at, so the grid shows no stale rows if
        ' the load below fails; on success the variable is replaced by a new table.
        tbtransferencia.Rows.Clear()

        'criar tabelas com estrutura basica
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")

        'preencher estrutura basica das tabelas com as tabelas fisicas
        Call tabelas_SELECT_criar(tabelas, campos, join, where, order, group)

        Call tabelas_SELECT_inserirtabela(tabelas, "retiradafull", "retiradafull", 0)

        Call tabelas_SELECT_inserircampos(campos, "retiradafull", "*")
        ' Adds a computed qtd_transferida column, 0 on every row. filtrar_transferencias_codigo
        ' requests the same column, so both loaders give the grid the same columns.
        Call tabelas_SELECT_inserircampos(campos, "retiradafull", "cast(0 as int) as qtd_transferida")

        ' Each filter is added only when its option group's value is 1; the SelectedIndexChanged
        ' handlers below enable the matching editors under the same condition.
        If optDestino.EditValue = 1 _
        Then Call tabelas_SELECT_inserirwhere(where, "retiradafull", "cod_contafull", "Int", cmbConta.EditValue, Today, "", 0, False, "=")
        If optEmissao.EditValue = 1 Then
            ' The two conditions form an inclusive range on dtemissao: with dtEmissao1 on the 1st
            ' and dtEmissao2 on the 10th, rows dated the 1st through the 10th pass the >= and <=
            ' tests, within the time parts the DateTime values carry.
            Call tabelas_SELECT_inserirwhere(where, "retiradafull", "dtemissao", "Date", 0, dtEmissao1.DateTime, "", 0, False, ">=")
            Call tabelas_SELECT_inserirwhere(where, "retiradafull", "dtemissao", "Date", 0, dtEmissao2.DateTime, "", 0, False, "<=")
        End If
        If optStatus.EditValue = 1 _
        Then Call tabelas_SELECT_inserirwhere(where, "retiradafull", "cod_status", "Int", cmbStatus.EditValue, Today, "", 0, False, "=")

        ' Rows come back ordered by codigo.
        Call tabelas_SELECT_inserirorder(order, "retiradafull", "codigo")

        Try
            Call exibir_aguardando()
            ' "D" selects the in-process routine; any other value goes through the web service
            ' client built by criar_obj_web(0) with the same arguments.
            If wc_tipoacesso = "D" Then
                tbtransferencia = select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            Else
                Dim WS As New ServiceNVRetaguardaSoapClient
                WS = criar_obj_web(0)
                tbtransferencia = WS.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            End If
            Call fechar_aguardando()

            ' tb_Vazia decides success. When it is true the binding source is left unchanged and
            ' False is returned, so a filter that matches nothing shows the same server message as
            ' a failed load.
            If tb_Vazia(tbtransferencia) Then Call erro_comum("Não foi possível carregar tabelas do Servidor.") : Return False
            TransferenciafullBindingSource.DataSource = tbtransferencia
            Return True


        Catch ex As Exception
            ' Repeats the close of the waiting indicator, because the close inside the Try is
            ' skipped when the call throws.
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Loads one record whose "codigo" equals wn_codigo, with the same column list as the filter
    ''' path. New records are shown through this function after they are inserted.
    ''' </summary>
    Public Function filtrar_transferencias_codigo(wn_codigo As Int32) As Boolean

        tbtransferencia.Rows.Clear()

        Try
            Call exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbtransferencia = carrega_cadastro_padrao_int_2order(wn_wregcliente, "retiradafull", "*,cast(0 as int) as qtd_transferida", "codigo", "", "codigo", wn_codigo)
            Else
                Dim WS As New ServiceNVRetaguardaSoapClient
                WS = criar_obj_web(0)
                tbtransferencia = WS.carrega_cadastro_padrao_int_2order(wn_wregcliente, "retiradafull", "*,cast(0 as int) as qtd_transferida", "codigo", "", "codigo", wn_codigo)
            End If
            Call fechar_aguardando()

            If tb_Vazia(tbtransferencia) Then Call erro_comum("Não foi possível carregar tabelas do Servidor.") : Return False
            TransferenciafullBindingSource.DataSource = tbtransferencia
            Return True


        Catch ex As Exception
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Loads rows through dsRetiradafull_transferencia_modelo for the model code chosen in
    ''' frmModelos. The routine behind that name decides which rows and columns come back.
    ''' </summary>
    Public Function filtrar_transferencias_modelo(wn_codigo As Int32) As Boolean

        tbtransferencia.Rows.Clear()

        Try
            Call exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbtransferencia = dsRetiradafull_transferencia_modelo(wn_wregcliente, wn_codigo)
            Else
                Dim WS As New ServiceNVRetaguardaSoapClient
                WS = criar_obj_web(0)
                tbtransferencia = WS.dsRetiradafull_transferencia_modelo(wn_wregcliente, wn_codigo)
            End If
            Call fechar_aguardando()

            If tb_Vazia(tbtransferencia) Then Call erro_comum("Não foi possível carregar tabelas do Servidor.") : Return False
            TransferenciafullBindingSource.DataSource = tbtransferencia
            Return True


        Catch ex As Exception
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Enter triggers the same lookup as SimpleButton2. Convert.ToInt32 rounds the spin editor's
    ''' Decimal value to the nearest integer, taking the even one on a tie (2.5 becomes 2).
    ''' </summary>
    Private Sub spinTransferencia_KeyPress(sender As Object, e As KeyPressEventArgs) Handles spinTransferencia.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) _
           Then Call filtrar_transferencias_codigo(Convert.ToInt32(spinTransferencia.Value))
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Call filtrar_transferencias_codigo(Convert.ToInt32(spinTransferencia.Value))
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Call filtrar_transferencias()
    End Sub

    ''' <summary>
    ''' Resets stModelo before opening the dialog, so a confirma left True by an earlier use cannot
    ''' trigger a load when the user cancels. The dialog sets confirma and cod_modelo.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        stModelo.confirma = False
        stModelo.botao_selecionar = True
        stModelo.so_botao_selecionar = True
        stModelo.cod_fornecedorfiltrar = 0
        frmModelos.ShowDialog()
        If stModelo.confirma = True Then
            Call filtrar_transferencias_modelo(stModelo.cod_modelo)
        End If

    End Sub

    Private Sub optDestino_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optDestino.SelectedIndexChanged
        ' IIf returns Object, which is converted to Boolean here.
        cmbConta.Enabled = IIf(optDestino.EditValue = 1, True, False)
    End Sub

    Private Sub optEmissao_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optEmissao.SelectedIndexChanged
        If optEmissao.EditValue = 1 Then
            dtEmissao1.Enabled = True
            dtEmissao2.Enabled = True
        Else
            dtEmissao1.Enabled = False
            dtEmissao2.Enabled = False
        End If
    End Sub

    Private Sub optStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optStatus.SelectedIndexChanged
        cmbStatus.Enabled = IIf(optStatus.EditValue = 1, True, False)
    End Sub

    ''' <summary>
    ''' Creates a withdrawal after frmRetiradaOrigemDestino confirms an origin account and a
    ''' destination store. The new row gets today's date, the current user, cod_status 1 (the only
    ''' status the edit, authorize and delete handlers accept) and qtde_total 0.
    ''' </summary>
    Private Sub cmdNovaTransferencia_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdNovaTransferencia.ItemClick

        stOrigemDestino.confirma = False
        frmRetiradaOrigemDestino.ShowDialog()
        If stOrigemDestino.confirma = False Then Exit Sub

        Dim tabelas_insert As DataTable = New DataTable("tabelas")
        Dim campos_insert As DataTable = New DataTable("campos")
        Call tabelas_IUD_criar(tabelas_insert, campos_insert)

        Call tabelas_IUD_inserirtabela(tabelas_insert, "insert", "retiradafull", "", 0)

        Call tabelas_IUD_inserircampo(campos_insert, "retiradafull", "dtemissao", "Date", 0, Today, "", 0, False)
        Call tabelas_IUD_inserircampo(campos_insert, "retiradafull", "cod_usuario", "Int", stUsuario.codigo, Today, "", 0, True)
        Call tabelas_IUD_inserircampo(campos_insert, "retiradafull", "cod_contafull", "Int", stOrigemDestino.origem, Today, "", 0, True)
        Call tabelas_IUD_inserircampo(campos_insert, "retiradafull", "cod_lojaentrada", "Int", stOrigemDestino.destino, Today, "", 0, True)
        Call tabelas_IUD_inserircampo(campos_insert, "retiradafull", "cod_status", "Int", 1, Today, "", 0, True)
        Call tabelas_IUD_inserircampo(campos_insert, "retiradafull", "qtde_total", "Int", 0, Today, "", 0, True)

        Dim vf As Boolean = True
        Dim tbretirada As DataTable = New DataTable
        If wc_tipoacesso = "D" Then
            Try
                Call exibir_aguardando()
                ' The returned table's first row carries "vf", "mensagem" and, on success, the new
                ' "codigo" read below.
                tbretirada = atualizar_tabelas_padrao(wn_wregcliente, tabelas_insert, campos_insert, "retiradafull", "codigo", 0)
            Catch ex As Exception
                vf = False
            Finally
                Call fechar_aguardando()
            End Try
        Else
            Try
                Call exibir_aguardando()
                Dim WS As New ServiceNVRetaguardaSoapClient
                WS = criar_obj_web(0)
                tbretirada = WS.atualizar_tabelas_padrao(wn_wregcliente, tabelas_insert, campos_insert, "retiradafull", "codigo", 0)
            Catch ex As Exception
                vf = False
            Finally
                Call fechar_aguardando()
            End Try
        End If
        ' vf is False only when the call threw. A failure the server reports itself comes back in
        ' row 0 with "vf" False and is checked on the next line.
        If vf = False Then Call erro_comum("Não foi possível acessar o Servidor.") : Exit Sub
        If tbretirada.Rows(0).Item("vf") = False Then Call erro_comum(tbretirada.Rows(0).Item("mensagem")) : Exit Sub

        ' Reloads the grid with just the new record, replacing any list shown from an earlier
        ' filter.
        Call filtrar_transferencias_codigo(tbretirada.Rows(0).Item("codigo"))

    End Sub

    ''' <summary>
    ''' Opens frmMP_RetiradaFullItens in "ALTERAR" mode for the selected record, passing its codigo
    ''' through stTransferencia. Nothing is reloaded after the dialog closes, so changes made there,
    ''' such as to qtde_total, appear in the grid only after the next load.
    ''' </summary>
    Private Sub cmdEditarTransferencia_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdEditarTransferencia.ItemClick
        If linha_valida(GridView1) = False Then Exit Sub
        ' The selected grid row is turned into an index into tbtransferencia.Rows through
        ' wn_linhadev. Only status 1 (PENDENTE in the message) may be edited.
        If tbtransferencia.Rows(wn_linhadev(GridView1)).Item("cod_status") <> 1 Then
            Call mensagem("Atenção!", "Apenas retiradas com status PENDENTE podem ser alteradas.") : Exit Sub
        Else
            stTransferencia.codigo = tbtransferencia.Rows(wn_linhadev(GridView1)).Item("codigo")
            wc_nomeform = "ALTERAR"
            frmMP_RetiradaFullItens.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Authorization needs status 1 and a qtde_total above zero. A record just created by
    ''' cmdNovaTransferencia still has qtde_total 0 and is rejected until items are added.
    ''' </summary>
    Private Sub cmdAutorizarTransferencia_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdAutorizarTransferencia.ItemClick
        If linha_valida(GridView1) = False Then Exit Sub

        If tbtransferencia.Rows(wn_linhadev(GridView1)).Item("cod_status") <> 1 Then
            Call mensagem("Atenção!", "Apenas retiradas com status PENDENTE podem ser efetivadas.") : Exit Sub
        ElseIf tbtransferencia.Rows(wn_linhadev(GridView1)).Item("qtde_total") <= 0 Then
            Call mensagem("Atenção!", "Quantidade inválida para retirada.") : Exit Sub
        Else

            Dim cod_transferencia As Int32 = tbtransferencia.Rows(wn_linhadev(GridView1)).Item("codigo")
            Dim cod_contafull As Int32 = tbtransferencia.Rows(wn_linhadev(GridView1)).Item("cod_contafull")
            Dim cod_lojaentrada As Int32 = tbtransferencia.Rows(wn_linhadev(GridView1)).Item("cod_lojaentrada")

            ' The record's code, origin account and destination store are read before the
            ' confirmation, so the server call uses the values of the row selected now.
            If confirma("Efetivar", "Pode efetivar a Retirada nº " & cod_transferencia & " ?") = False Then Exit Sub

            Dim vf As Boolean = True
            Dim tbretirada As DataTable = New DataTable
            If wc_tipoacesso = "D" Then
                Try
                    Call exibir_aguardando()
                    tbretirada = frmMP_efetivar_retirada_full(wn_wregcliente, cod_transferencia, cod_contafull, cod_lojaentrada)
                Catch ex As Exception
                    vf = False
                Finally
                    Call fechar_aguardando()
                End Try
            Else
                Try
                    Call exibir_aguardando()
                    Dim WS As New ServiceNVRetaguardaSoapClient
                    WS = criar_obj_web(0)
                    tbretirada = WS.frmMP_efetivar_retirada_full(wn_wregcliente, cod_transferencia, cod_contafull, cod_lojaentrada)
                Catch ex As Exception
                    vf = False
                Finally
                    Call fechar_aguardando()
                End Try
            End If
            If vf = False Then Call mensagem("Atenção!", "Não foi possível conectar Servidor.") : Exit Sub
            If tbretirada.Rows(0).Item("vf") = False Then Call erro_comum(tbretirada.Rows(0).Item("mensagem")) : Exit Sub

            ' On success the local row moves to status 2 without a reload. AcceptChanges keeps the
            ' row from staying marked as modified in the DataTable.
            tbtransferencia.Rows(wn_linhadev(GridView1)).Item("cod_status") = 2
            tbtransferencia.AcceptChanges()

        End If

    End Sub

    ''' <summary>
    ''' Deletes a pending record on the server, then removes it from the grid. Unlike the other
    ''' handlers, this one shows no waiting indicator around the call.
    ''' </summary>
    Private Sub cmdExcluirTransferencia_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdExcluirTransferencia.ItemClick
        If linha_valida(GridView1) = False Then Exit Sub

        If tbtransferencia.Rows(wn_linhadev(GridView1)).Item("cod_status") <> 1 Then
            Call mensagem("Atenção!", "Apenas retiradas com status PENDENTE podem ser excluídas.") : Exit Sub
        Else
            Dim cod_transferencia As Int32 = tbtransferencia.Rows(wn_linhadev(GridView1)).Item("codigo")

            If confirma("Excluir", "Deseja excluir a retirada nº " & cod_transferencia & " ?") = False Then Exit Sub

            Dim vf As Boolean = True
            Dim tbretirada As DataTable = New DataTable
            If wc_tipoacesso = "D" Then
                Try
                    tbretirada = frmMP_Excluir_RetiradaFull(wn_wregcliente, cod_transferencia)
                Catch ex As Exception
                    vf = False
                Finally

                End Try
            Else
                Try
                    Dim WS As New ServiceNVRetaguardaSoapClient
                    WS = criar_obj_web(0)
                    tbretirada = WS.frmMP_Excluir_RetiradaFull(wn_wregcliente, cod_transferencia)
                Catch ex As Exception
                    vf = False
                Finally

                End Try
            End If
            If vf = False Then Call erro_comum("Não foi possível acessar o Servidor.") : Exit Sub
            If tbretirada.Rows(0).Item("vf") = False Then Call erro_comum(tbretirada.Rows(0).Item("mensagem")) : Exit Sub

            ' Delete on an unchanged row only marks it deleted; AcceptChanges then removes it from
            ' the table, and so from the bound grid.
            tbtransferencia.Rows(wn_linhadev(GridView1)).Delete()
            tbtransferencia.AcceptChanges()

        End If
    End Sub

    ''' <summary>
    ''' Opens the same item form in "IMPRIMIR" mode. There is no status check, so a record in any
    ''' status can be printed.
    ''' </summary>
    Private Sub cmdImprimir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdImprimir.ItemClick
        If linha_valida(GridView1) = False Then Exit Sub

        stTransferencia.codigo = tbtransferencia.Rows(wn_linhadev(GridView1)).Item("codigo")
        wc_nomeform = "IMPRIMIR"
        frmMP_RetiradaFullItens.ShowDialog()

    End Sub

    Private Sub cmdImprimirLista_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdImprimirLista.ItemClick
        ' Prints the grid's current rows under the title "Retiradas Fulfillment" through
        ' ImpressaoDev.
        Call ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Retiradas Fulfillment", True)
    End Sub

    Private Sub cmdSalvaLayout1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick
        ' The grid layout is saved and deleted under the form's Name, so the save and delete
        ' buttons act on the same stored entry.
        Call salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluiLayout2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdExcluiLayout2.ItemClick
        Call excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub cmdSair1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdSair1.ItemClick
        ' Dispose closes the form and frees its controls, along with the bindings to
        ' tbtransferencia.
        Me.Dispose()
    End Sub

End Class
