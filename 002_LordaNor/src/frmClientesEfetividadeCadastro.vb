' Shows, for a chosen date range, how customer registration took part in sales, as percentages.
' The search button fetches a table from the local service or from a web service client, depending
' on the access type. It keeps only the rows of the user's store when one is set, binds the table
' to the grid, and fills the three summary labels. The side links open detail dialogs for the
' selected row, print the grid with the period in its title, or close the form.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors

Public Class frmClientesEfetividadeCadastro
    Public tbCadastro As New DataTable
    Private Sub frmClientesEfetividadeCadastro_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The range starts on the dates primeiro_dia and ultimo_dia return for today, and the
        ' labels stay blank until a search runs.
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)
        lblNovos.Text = ""
        lblVinculo.Text = ""
        lblSemVinculo.Text = ""

    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        tbCadastro.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbCadastro = WebServiceLocal.frmClientes_EfetividadeCadastro(wn_wregcliente, dtInicio.DateTime, dtFinal.DateTime)
            Else
                Dim ws = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                ws = criar_obj_web(0)
                tbCadastro = ws.frmClientes_EfetividadeCadastro(wn_wregcliente, dtInicio.DateTime, dtFinal.DateTime)

            End If
            fechar_aguardando()
            ' An empty result ends the search before the grid is rebound, so the grid and the
            ' labels keep their earlier contents.
            If tb_Vazia(tbCadastro) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If
            ' A store code of zero keeps the rows of every store.
            If stUsuario.cod_loja <> 0 Then
                eliminar_lojas(stUsuario.cod_loja)
            End If
            EfetividadecadastroBindingSource.DataSource = tbCadastro
            calcula_geral()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub
    Function eliminar_lojas(wn_codloja As Integer) As Boolean
        Dim i As Integer
        ' Iterates backwards so that rows removed at once by Delete do not shift the indexes still
        ' to be visited. AcceptChanges then drops rows only marked as deleted, so later counts
        ' skip them.
        For i = tbCadastro.Rows.Count - 1 To 0 Step -1
            With tbCadastro.Rows(i)
                If .Item("cod_loja") <> wn_codloja Then
                    .Delete()
                End If
            End With
        Next
        tbCadastro.AcceptChanges()
        Return True
    End Function
    Public Function calcula_geral() As Boolean
        Dim qtdtotal As Integer = 0
        Dim qtdnovo As Integer = 0
        Dim qtdantigocomvinculo As Integer = 0
        Dim qtdsemvinculo As Integer = 0
        Dim i As Integer
        With tbCadastro
            For i = 0 To .Rows.Count - 1
                With .Rows(i)
                    qtdtotal += .Item("qtdtotalvendas")
                    qtdnovo += .Item("qtdnovo")
                    ' The bond share counts new and old customers together. With a total of 200,
                    ' qtdnovo 30, qtdantigo 50 and qtdsemvinculo 20, the labels read 15,00, 40,00
                    ' and 10,00.
                    qtdantigocomvinculo = qtdantigocomvinculo + .Item("qtdnovo") + .Item("qtdantigo")
                    qtdsemvinculo += .Item("qtdsemvinculo")

                End With
            Next
        End With
        lblNovos.Text = "0,00"
        lblVinculo.Text = "0,00"
        lblSemVinculo.Text = "0,00"

        ' A zero total leaves all three labels at 0,00 and avoids dividing by zero.
        If qtdtotal <> 0 Then
            lblNovos.Text = Format(Math.Round((qtdnovo * 100) / qtdtotal, 2), "n2")
            lblVinculo.Text = Format(Math.Round((qtdantigocomvinculo * 100) / qtdtotal, 2), "n2")
            lblSemVinculo.Text = Format(Math.Round((qtdsemvinculo * 100) / qtdtotal, 2), "n2")

        End If
        Return True
    End Function

    Private Sub navDetalheVendedor_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDetalheVendedor.LinkClicked
        ' Both detail dialogs open only when GridView2 has a valid row.
        If Not linha_valida(GridView2) Then
            Exit Sub
        End If
        frmClientesEfetividadeVendedor.ShowDialog()
    End Sub

    Private Sub navDetalharUsuario_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDetalharUsuario.LinkClicked
        If Not linha_valida(GridView2) Then
            Exit Sub
        End If
        frmClientesEfetividadeUsuario.ShowDialog()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Nothing is printed before a search has loaded rows.
        If tbCadastro.Rows.Count = 0 Then
            Exit Sub
        End If
        ImpressaoDev.botao_imprimir(GridControl2, GridView2, "Efetividade do Cadastro de Clientes - Período: " & Format(dtInicio.DateTime, "d") & " até " & Format(dtFinal.DateTime, "d"), True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
