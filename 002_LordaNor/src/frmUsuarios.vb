''' <summary>
''' Lists users in a grid, leaving out those with cod_tipo 1, and opens the dialogs that add, change
''' or toggle the status of a user. The table comes from WebServiceLocal when wc_tipoacesso is "D",
''' or otherwise from the SOAP client that criar_obj_web(0) returns. If the first load fails, the
''' form disposes itself. Add and change both open frmUsuariosNovo and tell it the operation through
''' the shared wc_operacao. Only the add path reloads the grid, and only when the dialog leaves
''' wl_confirma True.
''' </summary>
Public Class frmUsuarios

    Public tbusuario As New DataTable

    Private Sub frmUsuarios_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    Function carrega_dataset() As Boolean
        ' Clearing the current table empties the bound grid while the new data is fetched. The
        ' service result then replaces tbusuario entirely.
        tbusuario.Rows.Clear()
        Try
            exibir_aguardando()
            ' O usuário do tipo 1 (administrador) não aparece na lista.
            If wc_tipoacesso = "D" Then
                tbusuario = WebServiceLocal.carrega_cadastro_padrao_2order(wn_wregcliente, "usuario", "codigo,descricao,cod_tipo,cod_loja,ativo,ativoloja,ativoweb,webrestrita,ativowebloja,cod_lojaweb", "descricao", "", "cod_tipo<>1")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbusuario = ws.carrega_cadastro_padrao_2order(wn_wregcliente, "usuario", "codigo,descricao,cod_tipo,cod_loja,ativo,ativoloja,ativoweb,webrestrita,ativowebloja,cod_lojaweb", "descricao", "", "cod_tipo<>1")
            End If
            fechar_aguardando()
            ' A table with no columns counts as a failed load. A table with columns but no rows is
            ' accepted and shows an empty grid.
            If tbusuario.Columns.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            GridControl1.DataSource = tbusuario
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        wc_operacao = "I"
        ' The flag is reset before the dialog opens, so only that dialog's own confirmation can
        ' trigger a reload. A True left over from an earlier dialog would otherwise cause a
        ' needless reload.
        wl_confirma = False
        frmUsuariosNovo.ShowDialog()
        If wl_confirma Then carrega_dataset()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        wc_operacao = "A"
        frmUsuariosNovo.ShowDialog()
    End Sub

    Private Sub navStatus_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navStatus.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        frmUsuariosStatus.ShowDialog()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
