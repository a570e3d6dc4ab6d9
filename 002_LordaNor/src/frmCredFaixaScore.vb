' Lists credit score ranges in a grid and lets the user add, edit, delete or leave. On load, the
' ranges are fetched from either a local service or a remote web client, chosen by wc_tipoacesso.
' The result is bound to the grid, and the form disposes itself if loading fails. Add and edit set
' the shared wc_operacao flag before opening the maintenance dialog.
Imports DevExpress.XtraNavBar

Public Class frmCredFaixaScore

    Public tbFaixaScore As New DataTable

    Private Sub frmCredFaixaScore_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A False result means an error was already shown, so the form closes instead of showing
        ' an empty grid.
        If Not carregar_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    Public Function carregar_dataset() As Boolean

        tbFaixaScore.Rows.Clear()

        Try

            Rotinas.exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbFaixaScore = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cred_faixascore", "inicio")
            Else
                Dim WebRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WebRetaguarda = Rotinas.criar_obj_web(0)
                tbFaixaScore = WebRetaguarda.carrega_cadastro_padrao(wn_wregcliente, "cred_faixascore", "inicio")
            End If

            Rotinas.fechar_aguardando()

            ' An empty result counts as a failure, just like an exception.
            If Rotinas.tb_Vazia(tbFaixaScore) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            CredfaixascoreBindingSource.DataSource = tbFaixaScore

            Return True
        Catch ex As Exception
            ' The wait indicator is also closed here so it does not stay open after an error.
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        wc_operacao = "I"
        wl_confirma = False
        frmCredFaixaScoreManutencao.ShowDialog()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        ' Editing needs a valid selected row; otherwise the click does nothing.
        If Not Rotinas.linha_valida(GridView1) Then
            Exit Sub
        End If
        wc_operacao = "A"
        frmCredFaixaScoreManutencao.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        RotinasDados.excluir_registro(tbFaixaScore, Rotinas.wn_linhadev(GridView1), "cred_faixascore", "codigo", "inicio", GridView1, True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
