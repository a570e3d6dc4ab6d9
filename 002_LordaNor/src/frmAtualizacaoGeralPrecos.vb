''' <summary>
''' Works as a workspace for bulk price changes. Load fetches the marca and categoria tables into
''' dsTabelas, and the grid shows DsProduto.alteracao_preco as the working list. Each nav link opens
''' a dialog and then redraws the grid. Discount, single-price and apply actions do nothing while
''' the list is empty. The list is cleared after a confirmed apply or when the user asks.
''' </summary>
Public Class frmAtualizacaoGeralPrecos

    ''' <summary>
    ''' alteracao_preco in this typed dataset is the list the grid shows and the nav actions test
    ''' for rows.
    ''' </summary>
    Public DsProduto As New dsProduto
    ''' <summary>
    ''' Holds the marca and categoria tables under those names.
    ''' </summary>
    Public dsTabelas As New DataSet
    Dim tbMarca As New DataTable
    Dim tbCategoria As New DataTable

    Private Sub frmAtualizacaoGeralPrecos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
        GridControl1.DataSource = DsProduto.alteracao_preco
    End Sub

    Function carrega_dataset() As Boolean
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbMarca = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbMarca = ws.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
            End If
            If wc_tipoacesso = "D" Then
                tbCategoria = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "categoria", "descricao")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbCategoria = ws.carrega_cadastro_padrao(wn_wregcliente, "categoria", "descricao")
            End If
            fechar_aguardando()
            ' Both lookups are required. If either comes back empty, the form closes.
            If tb_Vazia(tbMarca) Or tb_Vazia(tbCategoria) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' Clearing first keeps a reload from adding a second table named marca or categoria,
            ' which DataSet rejects.
            dsTabelas.Tables.Clear()
            tbMarca.TableName = "marca"
            tbCategoria.TableName = "categoria"
            dsTabelas.Tables.Add(tbMarca)
            dsTabelas.Tables.Add(tbCategoria)
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navMarcaCategoria_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navMarcaCategoria.LinkClicked
        frmAtualizacaoGeralPrecosMarcaCategoria.ShowDialog()
        GridControl1.RefreshDataSource()
    End Sub

    Private Sub navModelo_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navModelo.LinkClicked
        ' confirma is reset so that closing frmModelos without a choice is caught by the check
        ' after it.
        With stModelo
            .confirma = False
            .botao_selecionar = True
            .so_botao_selecionar = True
            .cod_fornecedorfiltrar = 0
        End With
        frmModelos.ShowDialog()
        If Not stModelo.confirma Then Exit Sub
        ' Colour selection runs only after a model was confirmed.
        frmSelecionaModeloCorMultipla.ShowDialog()
        GridControl1.RefreshDataSource()
    End Sub

    Private Sub navDesconto_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDesconto.LinkClicked
        If DsProduto.alteracao_preco.Rows.Count = 0 Then Exit Sub
        frmAtualizacaoGeralPrecosDefinirDesconto.ShowDialog()
        GridControl1.RefreshDataSource()
    End Sub

    Private Sub navUnico_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navUnico.LinkClicked
        If DsProduto.alteracao_preco.Rows.Count = 0 Then Exit Sub
        frmAtualizacaoGeralPrecosUnico.ShowDialog()
        GridControl1.RefreshDataSource()
    End Sub

    Private Sub navAplicar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAplicar.LinkClicked
        If DsProduto.alteracao_preco.Rows.Count = 0 Then Exit Sub
        ' wl_confirma is reset so a True left by earlier code cannot clear the list. Rows are
        ' removed only when the stores dialog sets it.
        wl_confirma = False
        frmAtualizacaoGeralPrecosLojas.ShowDialog()
        If wl_confirma Then DsProduto.alteracao_preco.Rows.Clear()
    End Sub

    Private Sub navLimpar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navLimpar.LinkClicked
        If DsProduto.alteracao_preco.Rows.Count = 0 Then Exit Sub
        ' Clearing the whole list asks the user first.
        If confirma("Limpar", "Retirar todos os modelos da lista ?") Then DsProduto.alteracao_preco.Rows.Clear()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
