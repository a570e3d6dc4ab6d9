''' <summary>
''' Lists drivers loaded from the server and lets the user add, edit, delete or toggle a driver's
''' active status. carrega_dataset fetches the general status table and the driver table and binds
''' them to the form's binding sources. It uses WebServiceLocal when wc_tipoacesso is "D" and a SOAP
''' client from criar_obj_web(0) otherwise. Include and alter set the shared wc_operacao and
''' wl_confirma flags, open the maintenance dialog, and reload only if wl_confirma comes back True.
''' Delete and status changes send a one-row request to atualizar_tabelas_padrao and change the
''' local row only when the response's first row reports vf True.
''' </summary>
Public Class frmCadastroMotoristas

    Dim tbstatus_geral As New DataTable
    ''' <summary>
    ''' Driver rows behind the grid; the delete and status handlers fetch the selected row from it
    ''' through wn_linhadev(GridView1).
    ''' </summary>
    Public tbtransferencia_motorista As New DataTable
    Private Sub frmCadastroMotoristas_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' A failed load disposes the form inside its own Load handler, so it closes instead of
        ' showing.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub


    Function carrega_dataset() As Boolean
        ' Empties the tables that are currently bound; both references are then replaced by the
        ' tables the service returns, which are rebound at the end.
        tbstatus_geral.Rows.Clear()
        tbtransferencia_motorista.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbstatus_geral = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "status_geral", "codigo")
                tbtransferencia_motorista = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "transferencia_motorista", "descricao")
            Else
                Dim wsLocal As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsLocal = criar_obj_web(0)
                tbstatus_geral = wsLocal.carrega_cadastro_padrao(wn_wregcliente, "status_geral", "codigo")
                tbtransferencia_motorista = wsLocal.carrega_cadastro_padrao(wn_wregcliente, "transferencia_motorista", "descricao")
            End If
            fechar_aguardando()

            ' An empty result in either table counts as failure, and the binding sources keep the
            ' tables that were just cleared.
            If tb_Vazia(tbstatus_geral) Or tb_Vazia(tbtransferencia_motorista) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            StatusgeralBindingSource.DataSource = tbstatus_geral
            TransferenciamotoristaBindingSource.DataSource = tbtransferencia_motorista
            carrega_dataset = True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            carrega_dataset = False
        End Try
    End Function
    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' wl_confirma is reset before the dialog so that a True left over from an earlier
        ' operation cannot trigger a reload.
        wc_operacao = "I"
        wl_confirma = False
        frmCadastroMotoristasManutencao.ShowDialog()
        If wl_confirma Then
            carrega_dataset()
        End If

    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked

        ' Editing needs a selected grid row, which including does not.
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        wc_operacao = "A"
        wl_confirma = False

        frmCadastroMotoristasManutencao.ShowDialog()
        If wl_confirma Then
            carrega_dataset()
        End If

    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        Dim wvd_linha As DataRow = tbtransferencia_motorista.Rows(wn_linhadev(GridView1))
        ' Only inactive drivers can be deleted; with the status handler's check, this means the
        ' last active driver cannot be removed.
        If wvd_linha("ativo") = True Then
            mensagem("Atenção!", "Motoristas ativos não pode ser excluídos.")
            Exit Sub
        End If
        If Not confirma("Excluir", "Pode excluir motorista " & wvd_linha("descricao") & " ?") Then
            Exit Sub
        End If
        Dim wn_codigo As Integer = wvd_linha("codigo")


        Dim wvd_tb_dados As New DataTable("tabelas")
        Dim wvd_tb_campos As New DataTable("campos")

        ' A delete request needs only the table entry keyed on codigo, with no field rows.
        tabelas_IUD_criar(wvd_tb_dados, wvd_tb_campos)
        '===== tabela
        tabelas_IUD_inserirtabela(wvd_tb_dados, "delete", "transferencia_motorista", "codigo", wn_codigo)
        ' wvl_ok turns False only when the call throws, which is reported as a connection failure;
        ' a refusal by the server comes back inside wvd_resp instead.
        Dim wvl_ok As Boolean = True
        Dim wvd_resp As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wvd_resp = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, wvd_tb_dados, wvd_tb_campos, "", "", 0)
            Catch ex As Exception
                wvl_ok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wsLocal As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsLocal = criar_obj_web(0)
                wvd_resp = wsLocal.atualizar_tabelas_padrao(wn_wregcliente, wvd_tb_dados, wvd_tb_campos, "", "", 0)
            Catch ex As Exception
                wvl_ok = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wvl_ok Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' On success the row is removed locally and AcceptChanges commits the removal, so the grid
        ' drops it without fetching again from the server.
        If wvd_resp.Rows(0).Item("vf") = False Then
            erro_comum(wvd_resp.Rows(0).Item("mensagem"))
        Else
            wvd_linha.Delete()
            tbtransferencia_motorista.AcceptChanges()
            wvd_linha = Nothing
        End If


    End Sub

    Private Sub navStatus_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navStatus.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        Dim wvl_ok As Boolean = False
        Dim wvd_linha As DataRow = tbtransferencia_motorista.Rows(wn_linhadev(GridView1))
        Dim wvn_i As Integer

        If wvd_linha("ativo") = True Then
            ' Deactivating requires some other active driver with a different codigo. With A
            ' active and B inactive, deactivating A finds none and is refused; if B is active, the
            ' loop stops at B and allows it. Activating is always allowed.
            For wvn_i = 0 To tbtransferencia_motorista.Rows.Count - 1
                If tbtransferencia_motorista.Rows(wvn_i)("ativo") = True And tbtransferencia_motorista.Rows(wvn_i)("codigo") <> wvd_linha("codigo") Then
                    wvl_ok = True
                    Exit For
                End If
            Next
        Else
            wvl_ok = True
        End If
        If Not wvl_ok Then
            mensagem("Atenção!", "Para colocar este motorista em status INATIVO, deve haver pelo menos um outro com status ATIVO.")
            Exit Sub
        End If
        If Not confirma("Status", "Pode alterar o status do motorista " & wvd_linha("descricao") & " ?") Then
            Exit Sub
        End If
        Dim wn_codigo As Integer = wvd_linha("codigo")
        Dim wvl_ativo As Boolean
        ' The new status is the inverse of the current one.
        If wvd_linha("ativo") = True Then
            wvl_ativo = False
        Else
            wvl_ativo = True
        End If


        Dim wvd_tb_dados As New DataTable("tabelas")
        Dim wvd_tb_campos As New DataTable("campos")

        tabelas_IUD_criar(wvd_tb_dados, wvd_tb_campos)
        '===== tabela
        tabelas_IUD_inserirtabela(wvd_tb_dados, "update", "transferencia_motorista", "codigo", wn_codigo)
        '===== campos
        tabelas_IUD_inserircampo(wvd_tb_campos, "transferencia_motorista", "ativo", "Bit", 0, Today, "", 0, wvl_ativo)
        Dim wvl_ok1 As Boolean = True
        Dim wvd_resp As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wvd_resp = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, wvd_tb_dados, wvd_tb_campos, "", "", 0)
            Catch ex As Exception
                wvl_ok1 = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wsLocal As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsLocal = criar_obj_web(0)
                wvd_resp = wsLocal.atualizar_tabelas_padrao(wn_wregcliente, wvd_tb_dados, wvd_tb_campos, "", "", 0)
            Catch ex As Exception
                wvl_ok1 = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wvl_ok1 Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        If wvd_resp.Rows(0).Item("vf") = False Then
            erro_comum(wvd_resp.Rows(0).Item("mensagem"))
        Else
            ' Applies the saved value to the local row and commits it, so the row is not left
            ' marked as modified.
            wvd_linha("ativo") = wvl_ativo
            tbtransferencia_motorista.AcceptChanges()
            wvd_linha = Nothing
        End If

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closing is done by disposing the form.
        Me.Dispose()
    End Sub

End Class
