' Runs the actions in the menu of the defect shipment grid. Each handler reads the selected row of
' tbDefeito and checks its cod_status and analisecliente values. It then opens a dialog, shows a
' message, or sends a change batch to the server. Dialogs find their record through stDefeito or
' stCliente, which are set just before ShowDialog. Status changes and deletes are sent as a pair
' of tables built by the tabelas_IUD helpers. The local row is changed only after the server's
' reply reports success.
Imports DevExpress.XtraEditors
Imports System.ServiceModel

Imports LordaNor.webLordaNorRetaguarda

Partial Public Class frmDefeitos
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Moves a row between status 3 and 4 only. Asking for 3 requires the current status to be 4,
    ''' and asking for 4 requires 3. Other codes skip this check. Returns True only after the server
    ''' accepted the update and the local row was changed.
    ''' </summary>
    Public Function alterar_status_defeito_loja(wn_codstatusnovo As Integer) As Boolean
        'retorno=true -> alterou refresh grid.

        'verificar se existe posicao valida no grid
        If Not linha_valida(GridView1) Then Return False

        ' tbDefeito.Rows is indexed with wn_linhadev(GridView1), so linha_valida must pass first.
        Dim dr As DataRow = tbDefeito.Rows(wn_linhadev(GridView1))

        ' Example: a row at 4 (FINALIZADO) with a request for 3 passes. A row already at 3 with a
        ' request for 3 is refused.
        Select Case wn_codstatusnovo
            Case 3
                If dr.Item("cod_status") <> 4 Then
                    mensagem("Atenção!", "Opção válida apenas quando o Status é FINALIZADO.")
                    Return False
                End If
            Case 4
                If dr.Item("cod_status") <> 3 Then
                    mensagem("Atenção!", "Opção válida apenas quando o Status é ENVIADO.")
                    Return False
                End If
        End Select

        'pedir confirmacao para alterar.
        If Not confirma("Status", "Pode alterar Status do Envio de Defeito nº " & dr.Item("codigo") & " ?") Then Return False

        ' Despite its name, this holds the key of the record being updated, not deleted.
        Dim wn_coddeletar As Integer = dr.Item("codigo")

        'iud na tabela defeito.
        Dim tbPrincipal As New DataTable("tabelas")
        Dim tbCampo As New DataTable("campos")
        ' The two tables describe one update on defeito, matched on codigo, that sets only
        ' cod_status. The other arguments of inserircampo are passed as fixed values.
        tabelas_IUD_criar(tbPrincipal, tbCampo)
        tabelas_IUD_inserirtabela(tbPrincipal, "update", "defeito", "codigo", wn_coddeletar)
        tabelas_IUD_inserircampo(tbCampo, "defeito", "cod_status", "Int", wn_codstatusnovo, Today, "", 0, False)

        ' vf turns False only when the call throws. Any caught exception is then reported as a
        ' connection failure, whatever its cause.
        Dim vf As Boolean = True
        Dim dt As New DataTable
        ' "D" sends the batch to WebServiceLocal, and any other value sends it through the SOAP
        ' client from criar_obj_web(0). Both branches close the waiting indicator in Finally, so
        ' it closes on failure too.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dt = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbPrincipal, tbCampo, "", "", 0)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim obj As New ServiceNVRetaguardaSoapClient
                obj = criar_obj_web(0)
                dt = obj.atualizar_tabelas_padrao(wn_wregcliente, tbPrincipal, tbCampo, "", "", 0)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' Only the first row of the reply is read. Its vf column tells success, and mensagem
        ' carries the error text shown by erro_comum.
        If dt.Rows(0).Item("vf") = False Then
            erro_comum(dt.Rows(0).Item("mensagem"))
            Return False
        End If

        'aceita registro.
        dr.Item("cod_status") = wn_codstatusnovo
        ' Commits the new status as the row's stored state in tbDefeito, since the server already
        ' saved it.
        dr.AcceptChanges()

        dr = Nothing

        Return True

    End Function


    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Filters the list by the code typed in the spin editor.
        filtrar_defeitos_codigo(spinTransferencia.Value)
    End Sub

    Private Sub spinTransferencia_KeyPress(sender As Object, e As KeyPressEventArgs) Handles spinTransferencia.KeyPress
        ' Pressing Enter in the spin editor does the same as the filter button.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            filtrar_defeitos_codigo(spinTransferencia.Value)
        End If
    End Sub

    Private Sub cmdEditarTransferencia_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEditarTransferencia.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub

        Dim dr As DataRow = tbDefeito.Rows(wn_linhadev(GridView1))
        ' Editing is allowed for status 1, 3 or 6 (PENDENTE, ENVIADO, PARCIAL), and never for
        ' client analysis rows.
        If (dr.Item("cod_status") <> 1 And dr.Item("cod_status") <> 3 And dr.Item("cod_status") <> 6) Then
            mensagem("Atenção!", "Apenas Envios de Defeito com Status PENDENTE, ENVIADO ou PARCIAL podem ser editados.")
            Exit Sub
        End If
        If dr.Item("analisecliente") = True Then
            mensagem("Atenção!", "Análise de Defeitos de Cliente não pode ser editada.")
            Exit Sub
        End If

        ' frmDefeitoIncluir reads these shared fields. "A" asks for edit mode, and confirma is
        ' reset so an earlier dialog's result is not reused.
        stDefeito.confirma = False
        stDefeito.codigo = dr.Item("codigo")
        stDefeito.operacao = "A"
        dr = Nothing
        frmDefeitoIncluir.ShowDialog()

    End Sub

    Private Sub cmdExcluirTransferencia_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluirTransferencia.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub

        Dim dr As DataRow = tbDefeito.Rows(wn_linhadev(GridView1))
        ' Deleting is allowed only for status 1 or 3. Unlike editing, client analysis rows are not
        ' excluded here.
        If (dr.Item("cod_status") <> 1 And dr.Item("cod_status") <> 3) Then
            mensagem("Atenção!", "Apenas Envios de Defeito com Status PENDENTE ou ENVIADO podem ser excluídos.")
            Exit Sub
        End If

        'pedir confirmacao para excluir.
        If Not confirma("Excluir", "Pode excluir Envio de Defeito nº " & dr.Item("codigo") & " ?") Then Exit Sub

        Dim wn_coddeletar As Integer = dr.Item("codigo")

        'iud nas tabelas defeito e defeito_item.
        Dim tbPrincipal As New DataTable("tabelas")
        Dim tbCampo As New DataTable("campos")
        tabelas_IUD_criar(tbPrincipal, tbCampo)
        ' The defeito_item rows for this code are queued before the defeito row itself, so the
        ' items come first in the batch.
        tabelas_IUD_inserirtabela(tbPrincipal, "delete", "defeito_item", "cod_defeito", wn_coddeletar)
        tabelas_IUD_inserirtabela(tbPrincipal, "delete", "defeito", "codigo", wn_coddeletar)

        Dim vf As Boolean = True
        Dim dt As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dt = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbPrincipal, tbCampo, "", "", 0)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim obj As New ServiceNVRetaguardaSoapClient
                obj = criar_obj_web(0)
                dt = obj.atualizar_tabelas_padrao(wn_wregcliente, tbPrincipal, tbCampo, "", "", 0)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' A failure reported by the server leaves the local row in place.
        If dt.Rows(0).Item("vf") = False Then
            erro_comum(dt.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        'deletar registro.
        dr.Delete()
        ' Delete followed by AcceptChanges removes the row from tbDefeito entirely. AcceptChanges
        ' on the whole table also commits any other pending change in it.
        tbDefeito.AcceptChanges()

        dr = Nothing

    End Sub

    Private Sub cmdImprimir_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimir.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub

        ' Printing has no status check and reuses frmDefeitoIncluir with operacao "P".
        Dim dr As DataRow = tbDefeito.Rows(wn_linhadev(GridView1))

        stDefeito.confirma = False
        stDefeito.codigo = dr.Item("codigo")
        stDefeito.operacao = "P"
        dr = Nothing
        frmDefeitoIncluir.ShowDialog()

    End Sub

    Private Sub cmdEnviadoFinalizado_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEnviadoFinalizado.ItemClick
        ' Requests status 4, which is valid only from 3 (ENVIADO to FINALIZADO).
        alterar_status_defeito_loja(4)
    End Sub


    Private Sub cmdFinalizadoEnviado_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdFinalizadoEnviado.ItemClick
        ' Requests status 3, which is valid only from 4 (FINALIZADO back to ENVIADO).
        alterar_status_defeito_loja(3)
    End Sub


    Private Sub cmdDevolver_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdDevolver.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub

        Dim dr As DataRow = tbDefeito.Rows(wn_linhadev(GridView1))
        ' Returning requires status 3 or 6 and a row that is not a client analysis. Unlike edit
        ' and print, confirma is not reset here.
        If (dr.Item("cod_status") <> 3 And dr.Item("cod_status") <> 6) Then
            mensagem("Atenção!", "Apenas Envios de Defeito com Status ENVIADO ou PARCIAL podem ser utilizados.")
            Exit Sub
        End If
        If dr.Item("analisecliente") = True Then
            mensagem("Atenção!", "Análise de Defeitos de Cliente não pode ser devolvidas.")
            Exit Sub
        End If

        stDefeito.codigo = dr.Item("codigo")

        dr = Nothing
        frmDefeitoDevolver.ShowDialog()

    End Sub


    Private Sub cmdVerCliente_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdVerCliente.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub

        Dim dr As DataRow = tbDefeito.Rows(wn_linhadev(GridView1))
        ' The client summary is available only for client analysis rows, and it receives
        ' codcliente through stCliente.
        If dr.Item("analisecliente") = False Then
            mensagem("Atenção!", "Opção disponível apenas para Análise de Defeitos de Cliente.")
            Exit Sub
        End If

        stCliente.codigo = dr.Item("codcliente")
        dr = Nothing
        frmClientesResumo.ShowDialog()

    End Sub

    Private Sub cmdMotivo_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdMotivo.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub

        Dim dr As DataRow = tbDefeito.Rows(wn_linhadev(GridView1))
        ' Shows the row's motivo text as is, with no status check.
        mensagem("Motivo", dr.Item("motivo"))
        dr = Nothing
    End Sub

    Private Sub cmdAlterarStatus_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAlterarStatus.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub

        Dim dr As DataRow = tbDefeito.Rows(wn_linhadev(GridView1))
        ' Changing the status by dialog is limited to client analysis rows, unlike the fixed 3/4
        ' toggle above.
        If dr.Item("analisecliente") = False Then
            mensagem("Atenção!", "Opção disponível apenas para Análise de Defeitos de Cliente.")
            Exit Sub
        End If

        stDefeito.codigo = dr.Item("codigo")
        dr = Nothing
        frmDefeitoStatus.ShowDialog()

    End Sub

    Private Sub cmdAlterarValor_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAlterarValor.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub

        Dim dr As DataRow = tbDefeito.Rows(wn_linhadev(GridView1))
        ' The credit value dialog is limited to client analysis rows as well.
        If dr.Item("analisecliente") = False Then
            mensagem("Atenção!", "Opção disponível apenas para Análise de Defeitos de Cliente.")
            Exit Sub
        End If

        stDefeito.codigo = dr.Item("codigo")
        dr = Nothing
        frmDefeitoValorCredito.ShowDialog()

    End Sub

    Private Sub cmdSalvaLayout1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick
        ' The grid layout is stored under this form's Name, so saving and removing act on the same
        ' entry.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluiLayout2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluiLayout2.ItemClick
        excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub cmdSair1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        ' Dispose closes the form and releases it.
        Me.Dispose()
    End Sub

End Class
