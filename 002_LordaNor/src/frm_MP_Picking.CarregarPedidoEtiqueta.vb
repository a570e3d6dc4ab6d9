' Loads one marketplace order for picking, checks that it can be picked, fills the form with its
' data and can show its shipping label as a PDF. The Load handler first sets print flags from the
' picking parameters, then fetches the order dataset through the local or the remote web service.
' It then fills the header and item frames, and loads the label when postage printing is on. The
' dsTabelas dataset and the wl_ flags are shared by every step. A label link fetched here is
' written to the database and to the list form's order row, so the next opening reuses it.
Imports System.Data.SqlClient
Imports System.Net
Imports System.IO
Imports DevExpress.Pdf
Imports DevExpress.XtraPdfViewer
Partial Public Class frm_MP_Picking
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' If the dataset can't be loaded or fails a check, the form is disposed and the handler
    ''' returns, so nothing below reads tables that are empty or were rejected.
    ''' </summary>
    Private Sub frm_MP_Picking_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' Runs before anything else because the postage and invoice branches below read the flags
        ' it sets.
        inicializar_variaveis_impressao()

        If Not carrega_dataset() Then
            Me.Dispose()
            Return
        End If


        carregar_pedido()
        ajustar_qtdtotal()

        If wl_imprimepostagem Then

            PdfViewer1.Visible = True
            ' Passing False reuses a stored label link when one exists; the label service is only
            ' asked when the link is blank.
            carregar_etiqueta(False)
        Else
            PdfViewer1.Visible = False
        End If
        If wl_imprimenfe Then

            ' Auxiliary lines are filled only when the invoice flag is on and the danfe_etiqueta
            ' table has rows.
            If dsTabelas.Tables("danfe_etiqueta").Rows.Count > 0 Then
                preencher_linhas_auxiliares()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Reads the first parameter row of the list form: cod_loja 0 uses the r_ columns and any other
    ''' store uses the l_ columns. Value 1 turns on postage and invoice, 2 only postage and 3 only
    ''' invoice; other values leave the flags as they were, because this method never sets them to
    ''' False. It always returns True.
    ''' </summary>
    Function inicializar_variaveis_impressao() As Boolean


        Dim row As DataRow = frmMP_ListaPicking.dsTabelas.Tables("mp_pickparametros").Rows(0)

        If stUsuario.cod_loja = 0 Then
            Select Case row("r_impressao")
                Case 1 'imprime postagem e nota
                    wl_imprimepostagem = True
                    wl_imprimenfe = True
                Case 2 'imprime  postagem
                    wl_imprimepostagem = True
                Case 3 ' imprime nota
                    wl_imprimenfe = True
            End Select
            wl_mudastatus = row("r_mudastatus")
        Else
            Select Case row("l_impressao")
                Case 1 'imprime postagem e nota
                    wl_imprimepostagem = True
                    wl_imprimenfe = True
                Case 2 'imprime  postagem
                    wl_imprimepostagem = True
                Case 3 ' imprime nota
                    wl_imprimenfe = True
            End Select
            wl_mudastatus = row("l_mudastatus")

        End If

        ' The redirect button is shown only when the matching recusa column is True, using the
        ' same r_ or l_ choice as above.
        If stUsuario.cod_loja = 0 Then
            If row("r_recusa") = True Then
                cmdRedireciona.Visible = True
            Else
                cmdRedireciona.Visible = False
            End If
        Else
            If row("l_recusa") = True Then
                cmdRedireciona.Visible = True
            Else
                cmdRedireciona.Visible = False
            End If
        End If
        Return True
    End Function
    ''' <summary>
    ''' Each rejection shows a message and returns False. The rejections are a dataset with no
    ''' tables, an order already picked, more than 10 item rows, or quantities that don't add up.
    ''' Any exception closes the waiting indicator and is shown as an error.
    ''' </summary>
    Function carrega_dataset() As Boolean


        dsTabelas.Tables.Clear()

        Try

            exibir_aguardando()

            ' Access type "D" calls the local service object; any other value goes through the
            ' SOAP client.
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.frmMP_CarregaPedidoPicking(wn_wregcliente, stMarketPlace.codpedido)
            Else
                Dim Service1 As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client built on the line above is replaced by the one criar_obj_web returns.
                Service1 = criar_obj_web(0)
                dsTabelas = Service1.frmMP_CarregaPedidoPicking(wn_wregcliente, stMarketPlace.codpedido)
            End If

            ' The indicator is closed before the checks, so their messages aren't hidden behind
            ' it.
            fechar_aguardando()

            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível processar consulta.")
                Return False

            End If

            If dsTabelas.Tables("mp_pedido").Rows(0)("picking_ok") = True Then
                mensagem("Atenção!", "Picking desse pedido já foi realizado.")
                Return False
            End If

            ' The limit of 10 matches the ten item frames, fra01 to fra10.
            If dsTabelas.Tables("mp_pedidoitem").Rows.Count > 10 Then
                mensagem("Atenção!", "A opção Picking não suporta pedidos com mais de 10 itens diferentes. Realize a separação manual desse pedido.")
                Return False
            End If
            If Not consiste_quantidade_itens() Then
                Return False
            End If
            Return True
        Catch ex As Exception

            fechar_aguardando()
            erro_comum(ex.Message)
            Return False

        End Try
    End Function
    ''' <summary>
    ''' Adds qtd over all item rows and compares the sum with qtd_total. For example, rows of 2 and
    ''' 3 give 5, which passes against a total of 5 and is rejected against 4.
    ''' </summary>
    Function consiste_quantidade_itens() As Boolean
        Dim i As Integer

        Dim wn_qtdtotal As Integer
        wn_qtdtotal = 0
        For i = 0 To dsTabelas.Tables("mp_pedidoitem").Rows.Count - 1

            Dim row As DataRow = dsTabelas.Tables("mp_pedidoitem").Rows(i)

            wn_qtdtotal = wn_qtdtotal + row("qtd")
        Next
        If wn_qtdtotal <> dsTabelas.Tables("total_itens").Rows(0)("qtd_total") Then
            mensagem("Atenção!", "Quandidade de itens do pedido divergente de itens disponíveis para venda no Marketplace.")
            Return False
        End If

        Return True

    End Function
    ''' <summary>
    ''' Hides all ten frames, then fills the header labels. It then calls preencher_frame with a
    ''' 1-based index for each item row, so three items give 1, 2 and 3.
    ''' </summary>
    Function carregar_pedido() As Boolean

        fra01.Visible = False
        fra02.Visible = False
        fra03.Visible = False
        fra04.Visible = False
        fra05.Visible = False
        fra06.Visible = False
        fra07.Visible = False
        fra08.Visible = False
        fra09.Visible = False
        fra10.Visible = False

        lblPedido.Text = dsTabelas.Tables("mp_pedido").Rows(0)("codigo")
        lblCliente.Text = dsTabelas.Tables("mp_pedido").Rows(0)("fnome")
        lblCanal.Text = find_dataset(dsTabelas.Tables("mp_canal"), "codigo", "descricao", dsTabelas.Tables("mp_pedido").Rows(0)("cod_canal"))
        ' An order with no store set shows "NÃO DEFINIDO" instead of a lookup in the loja table.
        If IsDBNull(dsTabelas.Tables("mp_pedido").Rows(0)("cod_loja")) Then
            lblLojaAtende.Text = "NÃO DEFINIDO"
        Else
            lblLojaAtende.Text = find_dataset(dsTabelas.Tables("loja"), "codigo", "fantasia", dsTabelas.Tables("mp_pedido").Rows(0)("cod_loja"))
        End If

        lblTipoEntrega.Text = dsTabelas.Tables("mp_pedido").Rows(0)("descrtipoentrega")
        Dim i As Integer
        For i = 0 To dsTabelas.Tables("mp_pedidoitem").Rows.Count - 1


            Dim row As DataRow = dsTabelas.Tables("mp_pedidoitem").Rows(i)

            preencher_frame((i + 1))


        Next
        Return True

    End Function
    ''' <summary>
    ''' The viewer is hidden first and again on any exception, so a failed download leaves no stale
    ''' label on screen. The stored link is trimmed, and a link holding only spaces counts as
    ''' missing.
    ''' </summary>
    Function carregar_etiqueta(wl_forcar As Boolean) As Boolean

        PdfViewer1.Visible = False

        Dim wc_linketiqueta As String = ""
        If Not IsDBNull(dsTabelas.Tables("mp_pedido").Rows(0)("linketiqueta")) Then

            If Trim(dsTabelas.Tables("mp_pedido").Rows(0)("linketiqueta")) <> "" Then
                wc_linketiqueta = Trim(dsTabelas.Tables("mp_pedido").Rows(0)("linketiqueta"))
            End If

        End If

        If wc_linketiqueta = "" Or wl_forcar Then

            ' The label service takes a one-row table holding the order's idPlugg.
            Dim tbLabel As DataTable = New DataTable

            tbLabel.Columns.Add("idPlugg", GetType(String))
            tbLabel.Rows.Add()
            tbLabel.Rows(0)("idPlugg") = dsTabelas.Tables("mp_pedido").Rows(0)("idPlugg")

            If rotinas_plugg.retornar_label_plug(tbLabel) Then
                Try
                    ' tbLinksPdf is read only after the label call reports success; its first
                    ' row's linkpdf is the label used.
                    If tbLinksPdf.Rows.Count <> 0 Then

                        PdfViewer1.Visible = True
                        carregar_pdf(tbLinksPdf.Rows(0)("linkpdf"), PdfViewer1)

                        atualizar_link_etiqueta(stMarketPlace.codpedido, tbLinksPdf.Rows(0)("linkpdf"))
                        ' Writing the link into the list form's row at wn_linhapedidoemprocesso
                        ' keeps that form in step with the database update just made.
                        Dim row As DataRow = frmMP_ListaPicking.dsPedido.Tables("mp_pedido").Rows(frmMP_ListaPicking.wn_linhapedidoemprocesso)
                        row("linketiqueta") = tbLinksPdf.Rows(0)("linkpdf")


                    End If

                Catch ex As Exception
                    PdfViewer1.Visible = False

                End Try
            End If
        Else
            Try
                PdfViewer1.Visible = True
                carregar_pdf(wc_linketiqueta, PdfViewer1)

            Catch ex As Exception
                PdfViewer1.Visible = False

            End Try

        End If

        Return True

    End Function
    ''' <summary>
    ''' Builds an update of mp_pedido for the row whose codigo is the order, changing only
    ''' linketiqueta. It sends the update through the same local or SOAP route as the load. It
    ''' returns False if the call throws or if the first result row has vf False.
    ''' </summary>
    Function atualizar_link_etiqueta(ByVal wn_codigopedido As Integer, ByVal wc_link As String) As Boolean
        Dim tbatualiza As DataTable = New DataTable("tabelas")
        Dim fdatualiza As DataTable = New DataTable("campos")

        tabelas_IUD_criar(tbatualiza, fdatualiza)
        tabelas_IUD_inserirtabela(tbatualiza, "update", "mp_pedido", "codigo", wn_codigopedido)
        tabelas_IUD_inserircampo(fdatualiza, "mp_pedido", "linketiqueta", "String", 0, CDate(Today), wc_link, 0, True)

        Dim wl_Atualizou As Boolean = True
        Dim ds As DataTable = New DataTable


        If wc_tipoacesso = "D" Then
            Try
                ds = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbatualiza, fdatualiza, "", "", 0)
            Catch ex As Exception
                wl_Atualizou = False
            End Try
        Else
            Try
                Dim Service1 As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                Service1 = criar_obj_web(0)
                ds = Service1.atualizar_tabelas_padrao(wn_wregcliente, tbatualiza, fdatualiza, "", "", 0)
            Catch ex As Exception
                wl_Atualizou = False

            End Try
        End If

        If wl_Atualizou = False Then
            Return False
        End If

        If ds.Rows(0)("vf") = False Then
            Return False
        End If
        Return True

    End Function
    ''' <summary>
    ''' Downloads the whole PDF into memory and loads it into the given viewer at a custom 40 zoom.
    ''' Download errors are not caught here, so they reach the caller's Try.
    ''' </summary>
    Function carregar_pdf(ByVal wc_link As String, ByVal pdfpadrao As PdfViewer) As Boolean

        Dim client As WebClient = New WebClient()
        Dim buffer As Byte() = client.DownloadData(wc_link)

        Dim ms As MemoryStream = New MemoryStream(buffer)
        pdfpadrao.LoadDocument(ms)
        pdfpadrao.ZoomMode = PdfZoomMode.Custom
        pdfpadrao.ZoomFactor = 40

        Return True
    End Function


End Class
