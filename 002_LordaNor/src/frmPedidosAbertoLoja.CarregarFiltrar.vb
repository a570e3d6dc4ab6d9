' Lets the user list a store's orders over a date range, with the print title describing them as
' open or cancelled. On load, carregar_dataset requests five lookup tables (vendedor, venda_tipo,
' pedido_status, loja, usuario) and binds them to the form's binding sources. When wc_tipoacesso
' is "D" it calls a local function; otherwise it calls the same operation on the web service. The
' query button fetches order headers, items and products into ds, links headers to items and binds
' all three. Other handlers print the grid, save or delete its layout, or close the form.
Imports System.Drawing.Drawing2D
Imports System.Windows
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Imports MetodosExtensao
Imports Newtonsoft.Json.Linq
Imports System.Windows.Forms
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraVerticalGrid.Rows
Partial Public Class frmPedidosAbertoLoja
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' The saved grid layout is restored first, then type 1 and today's date are set as defaults
    ''' for the range. If the lookups fail, the form is disposed so it never opens with empty
    ''' combos.
    ''' </summary>
    Private Sub frmPedidosAbertoLoja_Load(sender As Object, e As EventArgs) Handles Me.Load


        carregar_layout_grid(GridView1, Me.Name)
        optTipo.EditValue = 1
        dtInicio.EditValue = Today
        dtFinal.EditValue = Today

        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

    End Sub


    ''' <summary>
    ''' Each request row names a table, the columns to return (all, or codigo plus one field) and
    ''' "codigo" as the sort. It returns False on an empty result or any exception, and the wait
    ''' indicator is closed on both paths.
    ''' </summary>
    Function carregar_dataset() As Boolean

        Dim dt As New dsApoio.TabelasSelectDataTable
        inserir_pedido_select(dt, "vendedor", "vendedor", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(dt, "venda_tipo", "venda_tipo", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(dt, "pedido_status", "pedido_status", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(dt, "loja", "loja", "codigo,fantasia", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(dt, "usuario", "usuario", "codigo,descricao", "", 0, "", 0, "codigo", "", "")
        dsTabelas.Tables.Clear()

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                dsTabelas = carrega_lista_tabelas(wn_wregcliente, dt)
            Else
                Dim objserv As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objserv = criar_obj_web(0)
                dsTabelas = objserv.carrega_lista_tabelas(wn_wregcliente, dt)
            End If
            fechar_aguardando()

            ' A reply with zero tables is treated as a server failure rather than as empty
            ' lookups.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Tables are looked up by the same names requested above, so renaming one request
            ' requires renaming its binding here.
            VendedorBindingSource.DataSource = dsTabelas.Tables("vendedor")
            VendatipoBindingSource.DataSource = dsTabelas.Tables("venda_tipo")
            PedidostatusBindingSource.DataSource = dsTabelas.Tables("pedido_status")
            LojaBindingSource.DataSource = dsTabelas.Tables("loja")
            UsuarioBindingSource.DataSource = dsTabelas.Tables("usuario")

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function


    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        Dim dtini As Date = primeira_hora([dtInicio].DateTime)
        Dim dtfin As Date = ultima_hora([dtFinal].DateTime)
        ' DateDiff counts day boundaries, so 1 Jan to 1 May of a non-leap year gives 120 and
        ' passes, while 1 Jan to 2 May gives 121 and is rejected.
        Dim dif = DateDiff(DateInterval.Day, dtini, dtfin)
        If dif > 120 Then

            mensagem("Atenção!", "Período máximo para consulta é de 120 dias.")
            Exit Sub
        End If

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                ds = dsCaixa_pedido_loja_aberto(wn_wregcliente, dtini, dtfin, optTipo.EditValue)
            Else
                Dim objserv As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objserv = criar_obj_web(0)
                ds = objserv.dsCaixa_pedido_loja_aberto(wn_wregcliente, dtini, dtfin, optTipo.EditValue)
            End If
            fechar_aguardando()

            If ds.Tables.Count = 0 Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            ' The relation makes the item grid follow the selected header. If an item's cod_pedido
            ' has no matching header codigo, Add throws, and the Catch block shows the error.
            ds.Relations.Add("ItensPedido", ds.Tables("pedido_cabec").Columns("codigo"), ds.Tables("pedido_item").Columns("cod_pedido"))
            PedidocabecBindingSource.DataSource = ds.Tables("pedido_cabec")
            BindingSource1.DataSource = ds.Tables("pedido_item")
            PedidoprodutoBindingSource.DataSource = ds.Tables("pedido_produto")

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try

    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navImprimir.LinkClicked

        ' Both range dates are formatted with the short date pattern "d" for the report title.
        botao_imprimir(GridControl1, GridView1, "Pedidos da Loja - Aberto/Cancelado - De: " & Format([dtInicio].DateTime, "d") & " até " & Format([dtFinal].DateTime, "d"), True)

    End Sub


    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Layouts are stored under the form name, the same key used when loading them.
    ''' </summary>
    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub

End Class
