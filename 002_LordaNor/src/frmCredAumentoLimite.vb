''' <summary>
''' Loads the cred_aumentoliquidacao records into a grid, either by a direct call or through the
''' retaguarda web service, depending on wc_tipoacesso. The nav bar links set the shared wc_operacao
''' flag before opening the maintenance dialog modally, delete the focused row, or close the form.
''' </summary>
Public Class frmCredAumentoLimite

    Public tbAumento As New DataTable

    Private Sub frmCredAumentoLimite_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A failed load disposes the form during Load, so it never stays open with an unbound
        ' grid.
        If carregar_dataset() = False Then
            Me.Dispose()
        End If
    End Sub
    Public Function carregar_dataset() As Boolean

        tbAumento.Rows.Clear()

        Try

            Call exibir_aguardando()

            ' "D" means a direct call; any other value goes through the client returned by
            ' criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbAumento = carrega_cadastro_padrao(wn_wregcliente, "cred_aumentoliquidacao", "inicio")
            Else
                Dim webDados As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webDados = criar_obj_web(0)
                tbAumento = webDados.carrega_cadastro_padrao(wn_wregcliente, "cred_aumentoliquidacao", "inicio")
            End If

            Call fechar_aguardando()

            ' An empty result counts as a load failure, not as an empty list.
            If tb_Vazia(tbAumento) Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            CredaumentoliquidacaoBindingSource.DataSource = tbAumento

            Return True

        Catch ex As Exception
            ' The wait indicator is closed here too, so an exception does not leave it showing.
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False
        End Try

    End Function
    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        wc_operacao = "I"
        wl_confirma = False
        frmCredAumentoLimiteManutencao.ShowDialog()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        ' Editing needs a valid grid row; without one no dialog opens.
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        wc_operacao = "A"
        frmCredAumentoLimiteManutencao.ShowDialog()

    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        ' The row index comes from the grid view, and the record is identified by its codigo
        ' column.
        Call excluir_registro(tbAumento, wn_linhadev(GridView1), "cred_aumentoliquidacao", "codigo", "inicio", GridView1, True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub


End Class
