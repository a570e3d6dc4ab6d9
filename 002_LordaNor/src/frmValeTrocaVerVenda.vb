''' <summary>
''' Shows the sale order behind the voucher row selected in frmValeTroca's GridView2. On load it
''' fetches that order's header and item tables into the shared DataSet ds, fills the item grid and
''' labels, and disposes the form if loading fails. navNFE then reads ds and the same grid row to
''' fill stValeTroca and set wl_confirma before closing.
''' </summary>
Public Class frmValeTrocaVerVenda

    Dim ds As New DataSet

    Private Sub frmValeTrocaVerVenda_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If Not (carrega_pedido()) Then
            Dispose()
        End If


        ' navNFE is shown only when wc_nomeform is "frmNFE_Nota"; any other caller keeps its
        ' designer visibility.
        Select Case VariaveisPublicas.wc_nomeform
            Case "frmInicial"
                navNFE.Visible = False
            Case "frmNFE_Nota"
                navNFE.Visible = True
            Case Else
                Exit Select
        End Select

    End Sub

    Function carrega_pedido() As Boolean

        Dim dtEmi As Date
        Dim codpedido As Integer
        Dim codloja As Integer
        With frmValeTroca.tbVale.Rows(wn_linhadev(frmValeTroca.GridView2))
            dtEmi = .Item("dtemissao")
            codpedido = .Item("pedido")
            codloja = .Item("cod_loja")
        End With
        ' The order is searched within ten days either side of the emission date, so an emission
        ' on day 15 gives day 5 to day 25.
        Dim di As Date = dtEmi.AddDays(-10)
        Dim df As Date = dtEmi.AddDays(10)

        ds.Tables.Clear()

        Try

            exibir_aguardando()

            ' Access type "D" queries WebServiceLocal; any other type calls the web service client
            ' returned by criar_obj_web(0).
            If (wc_tipoacesso = "D") Then
                ds = WebServiceLocal.frmValeTroca_VerPedido(VariaveisPublicas.wn_wregcliente, codpedido, codloja, di, df)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                ds = ws.frmValeTroca_VerPedido(VariaveisPublicas.wn_wregcliente, codpedido, codloja, di, df)
            End If

            fechar_aguardando()

            ' No tables gives an error and no header row gives a warning; both return False, so
            ' Load disposes the form.
            If (ds.Tables.Count = 0) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            If (ds.Tables("cabec").Rows.Count = 0) Then
                mensagem("Atenção!", "Não foi encontrado o pedido associado ao Vale Troca.")
                Return False
            End If

            CaixaprodutosBindingSource.DataSource = ds.Tables("itens")
            lblData.Text = Format(ds.Tables("cabec").Rows(0)("data"), "d")
            lblHora.Text = ds.Tables("cabec").Rows(0)("horapedido")
            lblVendedor.Text = ds.Tables("cabec").Rows(0)("descricao")

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

        Return True

    End Function

    Private Sub navNFE_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navNFE.LinkClicked

        'VALE TROCA PAI
        If (ds.Tables("itens").Rows.Count = 0) Then
            Exit Sub
        End If

        stValeTroca.codigo = ds.Tables("cabec").Rows(0)("codigo")
        With frmValeTroca.tbVale.Rows(wn_linhadev(frmValeTroca.GridView2))
            stValeTroca.nome = .Item("nomecliente")
            stValeTroca.cpf = .Item("cpfcliente")
        End With

        wl_confirma = True
        Dispose()

    End Sub

    Private Sub navSair_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub

End Class
