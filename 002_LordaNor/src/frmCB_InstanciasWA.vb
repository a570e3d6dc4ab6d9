''' <summary>
''' Shows the cb_wa records, ordered by descricao, in a grid and handles adding, changing and
''' deleting them. carregar_dataset fills tbwa and binds it to CbwaBindingSource. It loads the data
''' locally when wc_tipoacesso is "D" and through the web service client otherwise. The include and
''' alter links set the shared wc_operacao and wl_confirma values before opening the maintenance
''' dialog. They reload the grid only if the dialog leaves wl_confirma True.
''' </summary>
Public Class frmCB_InstanciasWA
    Public tbwa As New DataTable

    Private Sub frmCB_InstanciasWA_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If loading fails, the form disposes itself during Load, so it does not stay open with an
        ' empty grid.
        If Not carregar_dataset() Then
            Me.Dispose()
        End If

    End Sub

    Public Function carregar_dataset() As Boolean
        tbwa.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbwa = carrega_cadastro_padrao(wn_wregcliente, "cb_wa", "descricao")
            Else
                Dim servico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                servico = criar_obj_web(0)
                tbwa = servico.carrega_cadastro_padrao(wn_wregcliente, "cb_wa", "descricao")
            End If
            fechar_aguardando()


            ' An empty result counts as a failure, so the binding source keeps its previous data.
            If tb_Vazia(tbwa) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            CbwaBindingSource.DataSource = tbwa
            Return True
        Catch p_erro As Exception
            fechar_aguardando()
            erro_comum(p_erro.Message)
            Return False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        wc_operacao = "I"
        wl_confirma = False
        frmCB_InstanciasWA_Manutencao.ShowDialog()
        If wl_confirma Then carregar_dataset()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        ' Alter needs a valid selected row, but include does not.
        If Not linha_valida(GridView2) Then Exit Sub
        wc_operacao = "A"
        wl_confirma = False
        frmCB_InstanciasWA_Manutencao.ShowDialog()
        If wl_confirma Then carregar_dataset()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        excluir_registro(tbwa, wn_linhadev(GridView2), "cb_wa", "codigo", "descricao", GridView2, False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
