' Lists records of the "func_horario" table in a grid and lets the user add, edit, delete or
' close. Rows come from a local service when wc_tipoacesso is "D", otherwise from a web service
' client, and are bound through FunchorarioBindingSource. The maintenance dialog learns the mode
' from the shared wc_operacao and reports success through wl_confirma.
Imports DevExpress.XtraNavBar
Imports DevExpress.Utils
Public Class frmFuncHorario
    Public tbHorario As New DataTable

    Private Sub frmFuncHorario_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' A failed load disposes the form during Load, so it never stays open without data.
        If Not carrega_dataset() Then Me.Dispose()
    End Sub

    Public Function carrega_dataset() As Boolean
        tbHorario.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbHorario = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "func_horario", "descricao")
            Else
                Dim WS As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WS = criar_obj_web(0)
                tbHorario = WS.carrega_cadastro_padrao(wn_wregcliente, "func_horario", "descricao")
            End If
            fechar_aguardando()
            ' An empty result counts as a failure, and the grid keeps its previous binding.
            If tb_Vazia(tbHorario) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            FunchorarioBindingSource.DataSource = tbHorario
            Return True
        Catch ex As Exception
            ' The wait indicator is also closed on exceptions so it is not left showing.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        wc_operacao = "I"
        wl_confirma = False
        frmFuncHorarioManutencao.ShowDialog()
        ' The list is reloaded only when the dialog set wl_confirma.
        If wl_confirma Then carrega_dataset()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        wc_operacao = "A"
        frmFuncHorarioManutencao.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        ' Deletion goes to excluir_registro with the table, the selected grid row and the table
        ' and column names.
        excluir_registro(tbHorario, wn_linhadev(GridView1), "func_horario", "codigo", "descricao", GridView1, False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
