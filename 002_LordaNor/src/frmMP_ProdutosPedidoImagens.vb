' Shows the products of an order as a grid with one picture per row, using data taken from
' whichever order screen opened it. On load, the opening screen named in the shared marketplace
' variables picks both the data table and the column setup, and then the saved grid layout is
' loaded. Pictures are filled into an unbound column on request, downloaded once per link, and
' kept in a per-form cache. Buttons print the grid, save or delete its layout under this form's
' name, or close the form.
Imports System.Net
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports DevExpress.LookAndFeel.Helpers
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmMP_ProdutosPedidoImagens
    ''' <summary>
    ''' Maps a picture link to the downloaded image, ignoring letter case. A failed download stores
    ''' Nothing, so that link is not tried again while the form is open.
    ''' </summary>
    Private imageCache As New Dictionary(Of String, Image)(StringComparer.OrdinalIgnoreCase)

    Private Sub frmMP_ProdutosPedidoImagens_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If the calling screen matches neither case, no data source is set. The layout is still
        ' loaded afterwards.
        Select Case VariaveisPublicas.stMarketPlace.nomeform
            Case "frmMP_Pedidos"
                GridControl1.DataSource = frmMP_Pedidos.tbRelacaoProdutos
                GridView1.Columns("sku").Visible = False
                GridView1.Columns("pedido").Visible = True
                GridView1.Columns("pedido").VisibleIndex = 0
                GridView1.Columns("image").VisibleIndex = 1
                GridView1.Columns("referencia_marca").VisibleIndex = 2
                GridView1.Columns("cor_tamanho").VisibleIndex = 3
                GridView1.Columns("qtd_preco").VisibleIndex = 4
                GridView1.Columns("sku").Caption = "SKU"
                GridView1.Columns("pedido").Caption = "Pedido"
                GridView1.Columns("image").Caption = "Imagem"
                GridView1.Columns("referencia_marca").Caption = "Cliente e Referência/Marca"
                GridView1.Columns("cor_tamanho").Caption = "Cor/Tamanho/SKU"
                GridView1.Columns("qtd_preco").Caption = "Qtd/Preço"

            ' Store orders show the SKU and hide the order number, which is the reverse of the
            ' general orders screen.
            Case "frmMP_PedidosLoja"
                GridView1.Columns("sku").Visible = True
                GridView1.Columns("pedido").Visible = False
                GridView1.Columns("sku").VisibleIndex = 1
                GridControl1.DataSource = frmMP_PedidosLoja.tbRelacaoProdutos
                GridView1.Columns("image").VisibleIndex = 0
                GridView1.Columns("referencia_marca").VisibleIndex = 1
                GridView1.Columns("cor_tamanho").VisibleIndex = 3
                GridView1.Columns("qtd_preco").VisibleIndex = 4
                GridView1.Columns("image").Caption = "Imagem"
                GridView1.Columns("referencia_marca").Caption = "Referência/Marca"
                GridView1.Columns("sku").Caption = "SKU"
                GridView1.Columns("pedido").Caption = "Pedido"
                GridView1.Columns("cor_tamanho").Caption = "Cor/Tamanho"
                GridView1.Columns("qtd_preco").Caption = "Qtd/Preço"
        End Select
        ' Runs after the column setup above, so the layout saved under this form's name is applied
        ' last.
        carregar_layout_grid(Me.GridView1, Me.Name)
    End Sub

    ''' <summary>
    ''' The grid calls this for each cell of the unbound "image" column. Only reads are handled;
    ''' edits to that column are ignored.
    ''' </summary>
    Private Sub GridView1_CustomUnboundColumnData(sender As Object, e As CustomColumnDataEventArgs) Handles GridView1.CustomUnboundColumnData
        If e.Column.FieldName = "image" AndAlso e.IsGetData Then
            Dim view As GridView = TryCast(sender, GridView)
            ' ListSourceRowIndex indexes the data source, so it is converted to a row handle
            ' before the cell is read. A missing link becomes an empty string, which is also used
            ' as a cache key.
            Dim link As String = If(TryCast(view.GetRowCellValue(view.GetRowHandle(e.ListSourceRowIndex), "linkfoto"), String), String.Empty)
            Dim ok As String = If(TryCast(view.GetRowCellValue(view.GetRowHandle(e.ListSourceRowIndex), "ok"), String), String.Empty)
            If Not imageCache.ContainsKey(link) Then
                Dim img As Drawing.Image = DownloadImage(link)
                ' Adicione a imagem ao dicionário, usando o link como chave
                Try
                    ' Any error from adding to the cache, such as a duplicate key, is ignored so
                    ' that drawing the grid goes on.
                    imageCache.Add(link, img)
                Catch ex As Exception
                End Try
            End If
            ' Configurar o valor da coluna não vinculada com a imagem obtida
            e.Value = imageCache(link)
        End If
    End Sub

    ''' <summary>
    ''' Blocks the UI thread while downloading. The wait indicator is closed on both the success
    ''' path and the error path.
    ''' </summary>
    Public Function DownloadImage(ByVal _URL As String) As Image

        Dim _tmpImage As Image = Nothing

        exibir_aguardando()

        ' Any failure, such as a malformed or empty URL, a network error, the 20-second timeout or
        ' data that is not an image, returns Nothing.
        Try

            ' Open a connection
            Dim _HttpWebRequest As HttpWebRequest = DirectCast(HttpWebRequest.Create(_URL), HttpWebRequest)

            _HttpWebRequest.AllowWriteStreamBuffering = True

            _HttpWebRequest.Timeout = 20000

            Using _WebResponse As WebResponse = _HttpWebRequest.GetResponse()

            Dim _WebStream As System.IO.Stream = _WebResponse.GetResponseStream()

            ' Convert to image
            _tmpImage = Image.FromStream(_WebStream)

            _WebResponse.Close()
            _WebResponse.Close()
            End Using

        Catch ex As Exception

            fechar_aguardando()

            Return Nothing
        End Try

        fechar_aguardando()
        Return _tmpImage

    End Function

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ImpressaoDev.botao_imprimir(Me.GridControl1, GridView1, "Lista de Produtos", False)
    End Sub

    ''' <summary>
    ''' Disposing the form closes it.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
