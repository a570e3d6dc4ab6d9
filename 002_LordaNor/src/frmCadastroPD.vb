''' <summary>
''' Lists payroll earnings and deductions ("verbas") in a grid and lets the user add, change, delete
''' or print them. On load, the form fetches two tables: func_pd and func_tipopd. It binds them to
''' the grid's binding sources. Add and change share one maintenance dialog and pass the mode
''' through the global wc_operacao.
''' </summary>
Public Class frmCadastroPD
    Public tbPD As New DataTable
    Public tbTipoPD As New DataTable
    Private Sub frmCadastroPD_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If loading fails, the form disposes itself during Load, so no empty grid is shown.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub
    Function carrega_dataset() As Boolean
        tbPD.Rows.Clear()
        tbTipoPD.Rows.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" uses WebServiceLocal. Any other type uses the client from
            ' criar_obj_web(0) with the same three arguments.
            If wc_tipoacesso = "D" Then
                tbPD = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "func_pd", "descricao")
                tbTipoPD = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "func_tipopd", "codigo")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbPD = ws.carrega_cadastro_padrao(wn_wregcliente, "func_pd", "descricao")
                tbTipoPD = ws.carrega_cadastro_padrao(wn_wregcliente, "func_tipopd", "codigo")
            End If
            fechar_aguardando()
            ' An empty result in either table counts as failure, so nothing gets bound.
            If tb_Vazia(tbPD) Or tb_Vazia(tbTipoPD) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
                Exit Function
            End If
            FuncpdBindingSource.DataSource = tbPD
            FunctipopdBindingSource.DataSource = tbTipoPD
            Return True
        Catch ex As Exception
            ' The waiting display is closed here as well, so an exception does not leave it open.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        wc_operacao = "I"
        frmCadastroPDManutencao.ShowDialog()
    End Sub
    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        ' Changing a verba needs a valid selected row. Adding one does not.
        If linha_valida(GridView1) = False Then Exit Sub
        wc_operacao = "A"
        frmCadastroPDManutencao.ShowDialog()
    End Sub
    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub
        With tbPD.Rows(wn_linhadev(GridView1))
            ' A row whose idPD has any value is refused. Only rows with an empty or DBNull idPD
            ' (which becomes "") reach excluir_registro.
            If .Item("idPD").ToString() <> "" Then
                mensagem("Atenção!", "Esta verba não pode ser excluída.")
                Exit Sub
            End If
        End With
        excluir_registro(tbPD, wn_linhadev(GridView1), "func_pd", "codigo", "descricao", GridView1, False)
    End Sub
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        botao_imprimir(GridControl1, GridView1, "Cadastro de Proventos e Descontos", False)
    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Leaving disposes the form, as a failed load does.
        Me.Dispose()
    End Sub

End Class
