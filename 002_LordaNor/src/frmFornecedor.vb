''' <summary>
''' Lists suppliers from the "fornecedor" table and serves both as a lookup and as the entry point
''' to supplier maintenance. The caller steers it by setting flags on the shared stFornecedor
''' structure before opening it. In selection mode navSelecionar writes the chosen codigo and
''' fantasia back into stFornecedor and sets confirma. The include and change links pass codigo,
''' operacao and mostrarbotaosalvar to frmFornecedorManutencao and reload the grid when that form
''' sets wl_confirma. Marcas and Endereços open their own dialogs for the selected supplier's codigo
''' and fantasia.
''' </summary>
Public Class frmFornecedor

    Public tbFornecedor As New DataTable

    Private Sub frmFornecedor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
        ' Em modo de seleção só ficam Selecionar e Sair.
        navSelecionar.Visible = stFornecedor.mostrarelecionar
        navIncluir.Visible = Not stFornecedor.somenteselecionar
        navAlterar.Visible = Not stFornecedor.somenteselecionar
        navMarcas.Visible = Not stFornecedor.somenteselecionar
        navEnderecos.Visible = Not stFornecedor.somenteselecionar
    End Sub

    Function carrega_dataset() As Boolean
        Dim wc_where As String = ""
        ' Pedido de compra só lista fornecedores marcados para uso em pedidos.
        If stFornecedor.pedidocompra And Not stFornecedor.mostrartodos Then wc_where = "usarpedcompra=1"
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' Only codigo, fantasia, razao, contato and usarpedcompra are requested, sorted by
                ' fantasia, so the grid and the rows read by the handlers below have only these
                ' columns.
                tbFornecedor = WebServiceLocal.carrega_cadastro_padrao_2order(wn_wregcliente, "fornecedor", "codigo,fantasia,razao,contato,usarpedcompra", "fantasia", "", wc_where)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbFornecedor = ws.carrega_cadastro_padrao_2order(wn_wregcliente, "fornecedor", "codigo,fantasia,razao,contato,usarpedcompra", "fantasia", "", wc_where)
            End If
            fechar_aguardando()
            If tbFornecedor.Columns.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' When permitirindefinido is set, a row with codigo 0 and fantasia "INDEFINIDO" is put
            ' at the top. AcceptChanges leaves it unchanged like the loaded rows. Each reload
            ' rebuilds tbFornecedor, so the row is inserted again after every include or change.
            If stFornecedor.permitirindefinido Then
                tbFornecedor.Rows.InsertAt(tbFornecedor.NewRow, 0)
                tbFornecedor.Rows(0).Item("codigo") = 0
                tbFornecedor.Rows(0).Item("fantasia") = "INDEFINIDO"
                tbFornecedor.AcceptChanges()
            End If
            GridControl1.DataSource = tbFornecedor
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        ' Picking the INDEFINIDO row returns codigo 0 and fantasia "INDEFINIDO" to the caller.
        With tbFornecedor.Rows(wn_linhadev(GridView1))
            stFornecedor.codigo = .Item("codigo")
            stFornecedor.fantasia = .Item("fantasia")
        End With
        ' This form never clears confirma, so leaving through Sair keeps whatever value the caller
        ' set before opening it.
        stFornecedor.confirma = True
        Me.Dispose()
    End Sub

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' Codigo 0 makes frmFornecedorManutencao get no supplier row back, and its Load then fills
        ' the blank defaults for a new record.
        stFornecedor.codigo = 0
        stFornecedor.operacao = "I"
        ' mostrarbotaosalvar sets whether the maintenance form shows cmdConfirma.
        stFornecedor.mostrarbotaosalvar = True
        wl_confirma = False
        frmFornecedorManutencao.ShowDialog()
        If wl_confirma Then carrega_dataset()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        stFornecedor.codigo = tbFornecedor.Rows(wn_linhadev(GridView1)).Item("codigo")
        stFornecedor.operacao = "A"
        stFornecedor.mostrarbotaosalvar = True
        wl_confirma = False
        frmFornecedorManutencao.ShowDialog()
        If wl_confirma Then carrega_dataset()
    End Sub

    Private Sub navMarcas_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navMarcas.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        stFornecedor.codigo = tbFornecedor.Rows(wn_linhadev(GridView1)).Item("codigo")
        stFornecedor.fantasia = tbFornecedor.Rows(wn_linhadev(GridView1)).Item("fantasia")
        frmFornecedorMarcas.ShowDialog()
    End Sub

    Private Sub navEnderecos_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEnderecos.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        stFornecedor.codigo = tbFornecedor.Rows(wn_linhadev(GridView1)).Item("codigo")
        stFornecedor.fantasia = tbFornecedor.Rows(wn_linhadev(GridView1)).Item("fantasia")
        frmFornecedorExcluirEndereco.ShowDialog()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Fornecedores", True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
