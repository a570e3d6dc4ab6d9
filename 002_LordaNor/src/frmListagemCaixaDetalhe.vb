''' <summary>
''' Shows the sales and the other operations of one cash-register day, which is the row selected in
''' frmListagemCaixa's grid. Load copies the store, station and opening date from that row into the
''' labels. carrega_dataset then fetches a DataSet by the same row's codigo and binds its "vendas"
''' and "outras" tables to the two grids. Entering a grid records it in wn_tabselecionada, and
''' navVenda checks that grid's row before opening the sale dialog.
''' </summary>
Public Class frmListagemCaixaDetalhe

    Public tbCaixaDetalhe As New DataTable
    Public tbCaixaDetalheOutras As New DataTable
    ' 0 = vendas (GridView1), 1 = outras operações (GridView2): a grade que teve o último foco.
    Public wn_tabselecionada As Integer
    Dim ds As New DataSet

    Private Sub frmListagemCaixaDetalhe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both the header and carrega_dataset read the row selected in frmListagemCaixa.GridView1,
        ' so that selection must stay on the same row while this form loads.
        With frmListagemCaixa.tbCaixaDia.Rows(wn_linhadev(frmListagemCaixa.GridView1))
            LabelControl1.Text = .Item("fantasia").ToString
            LabelControl2.Text = .Item("estacao").ToString
            LabelControl3.Text = format_data(.Item("dtabre"))
        End With
        ' Starts with the sales grid, so navVenda checks GridView1 until the user enters the other
        ' grid.
        wn_tabselecionada = 0
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    Function carrega_dataset() As Boolean
        Try
            exibir_aguardando()
            ' Only direct access ("D") is served here; any other mode returns False and Load
            ' disposes the form.
            If wc_tipoacesso <> "D" Then
                fechar_aguardando()
                mensagem("Atenção!", "Consulta disponível apenas com acesso direto ao banco de dados.")
                Return False
            End If
            ds = WebServiceLocal.frmListagemCaixaDetalhe_carregar(wn_wregcliente, frmListagemCaixa.tbCaixaDia.Rows(wn_linhadev(frmListagemCaixa.GridView1)).Item("codigo"))
            fechar_aguardando()
            ' The tables are picked by name, so the service must return tables named "vendas" and
            ' "outras".
            tbCaixaDetalhe = ds.Tables("vendas")
            tbCaixaDetalheOutras = ds.Tables("outras")
            GridControl1.DataSource = tbCaixaDetalhe
            GridControl2.DataSource = tbCaixaDetalheOutras
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub GridControl1_Enter(sender As Object, e As EventArgs) Handles GridControl1.Enter
        wn_tabselecionada = 0
    End Sub

    Private Sub GridControl2_Enter(sender As Object, e As EventArgs) Handles GridControl2.Enter
        wn_tabselecionada = 1
    End Sub

    Private Sub navVenda_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navVenda.LinkClicked
        If wn_tabselecionada = 0 Then
            If Not linha_valida(GridView1) Then Exit Sub
        Else
            If Not linha_valida(GridView2) Then Exit Sub
        End If
        ' Stores this form's name in the shared wc_nomeform before the modal dialog opens.
        wc_nomeform = Me.Name
        frmListagemCaixaDetalheVenda.ShowDialog()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The print always uses the sales grid, whichever grid has focus, and the title is built
        ' from the three header labels.
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Caixa - Loja: " & LabelControl1.Text & " - Estação: " & LabelControl2.Text & " - Data: " & LabelControl3.Text, False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
