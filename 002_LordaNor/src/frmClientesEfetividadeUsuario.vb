' Loads, for the store in the selected row of frmClientesEfetividadeCadastro and that form's start
' and end dates, a per-user table of client registrations, then binds it to this form's grid.
' Loading happens once on Load, and a failed load disposes the form, so the other form must be
' open with a row selected. The nav links print the grid or close the form.
Imports DevExpress.XtraEditors

Public Class frmClientesEfetividadeUsuario
    Dim tbCadastro As New DataTable

    Private Sub frmClientesEfetividadeUsuario_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If carrega_efetividade_usuario() = False Then Me.Dispose()

    End Sub
    Public Function carrega_efetividade_usuario() As Boolean

        tbCadastro.Rows.Clear()
        ' The store code is read before the Try block, so an error here is not caught by the
        ' handler below.
        Dim fantasia As Integer = frmClientesEfetividadeCadastro.tbCadastro.Rows(wn_linhadev(frmClientesEfetividadeCadastro.GridView2))("cod_loja")
        Try
            exibir_aguardando()
            ' Access type "D" uses the local service; any other value uses the SOAP client from
            ' criar_obj_web(0), with the same client id, store and date range.
            If wc_tipoacesso = "D" Then
                tbCadastro = WebServiceLocal.frmClientes_EfetividadeCadastroUsuario(wn_wregcliente, fantasia, frmClientesEfetividadeCadastro.dtInicio.DateTime, frmClientesEfetividadeCadastro.dtFinal.DateTime)
            Else
                Dim myWebmatriz As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                myWebmatriz = criar_obj_web(0)
                tbCadastro = myWebmatriz.frmClientes_EfetividadeCadastroUsuario(wn_wregcliente, fantasia, frmClientesEfetividadeCadastro.dtInicio.DateTime, frmClientesEfetividadeCadastro.dtFinal.DateTime)
            End If
            fechar_aguardando()
            ' An empty result counts as a failure, which makes Load dispose the form.
            If tb_Vazia(tbCadastro) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Rows without a linked client get a readable label instead of a null description in
            ' the grid and printout.
            For i As Integer = 0 To tbCadastro.Rows.Count - 1
                With tbCadastro.Rows(i)
                    If IsDBNull(.Item("descricao")) Then
                        .Item("descricao") = "SEM CLIENTE VINCULADO"
                    End If
                End With
            Next

            EfetividadecadastroBindingSource.DataSource = tbCadastro
            Return True

        Catch ex As Exception
            ' The waiting indicator is closed here too, because an exception in the service call
            ' skips the earlier close.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        If tbCadastro.Rows.Count = 0 Then Exit Sub
        ' The print title shows the other form's dates in short date format.
        botao_imprimir(GridControl2, GridView2, "Efetividade do Cadastro de Clientes por Usuário - Período: " + Format(frmClientesEfetividadeCadastro.dtInicio.DateTime, "d") + " até " + Format(frmClientesEfetividadeCadastro.dtFinal.DateTime, "d"), True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
