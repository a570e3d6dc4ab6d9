' Shows one model's stock, sales and purchases grouped per store in a grid, using the model from
' stModelo and the three date ranges held in stPegaData. Loading runs from the form's Load event
' through carrega_dataset, which fetches a DataSet and binds its "estoque" and "lojas" tables. If
' that fetch fails, the form disposes itself. The store-detail link writes the selected row's
' cod_loja into stPegaData before opening the detail form, so stPegaData and stModelo must be
' filled before this form is shown. Grid layouts are loaded, saved and deleted under the form's
' Name.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid

Public Class frmEstoqueVendasComprasAgrupado
    Public ds As New DataSet
    Private Sub frmEstoqueVendasComprasAgrupado_Load(sender As Object, e As EventArgs) Handles Me.Load
        carregar_layout_grid(GridView1, Name)
        ' The " - " and coraux suffix is added only when coraux is non-empty; otherwise the label
        ' shows just the model description.
        If stPegaData.coraux <> "" Then
            LabelControl1.Text = Trim(stModelo.descr_modelo) & " - " & stPegaData.coraux
        Else
            LabelControl1.Text = stModelo.descr_modelo
        End If
        LabelControl2.Text = stModelo.descr_marca
        ' A failed load disposes the form from inside Load, so a caller's ShowDialog returns
        ' without showing any data.
        If carrega_dataset() = False Then
            Dispose()
        End If
    End Sub


    Function carrega_dataset() As Boolean
        Dim inicio, final, inicio2, final2, inicio3, final3 As Date
        inicio = stPegaData.inicio
        final = stPegaData.final

        inicio2 = stPegaData.inicio2
        final2 = stPegaData.final2

        inicio3 = stPegaData.inicio3
        final3 = stPegaData.final3

        Try
            exibir_aguardando()
            ' Access type "D" calls WebServiceLocal directly, and any other value goes through the
            ' SOAP client from criar_obj_web(0). Both paths send the same arguments.
            If wc_tipoacesso = "D" Then
                ds = WebServiceLocal.consultar_estoque_vendas_compras_agrupado(wn_wregcliente, stModelo.cod_modelo, inicio, final, inicio2, final2, inicio3, final3, stPegaData.codmodelocor)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                ds = ws.consultar_estoque_vendas_compras_agrupado(wn_wregcliente, stModelo.cod_modelo, inicio, final, inicio2, final2, inicio3, final3, stPegaData.codmodelocor)
            End If
            fechar_aguardando()

            ' A DataSet with no tables is reported as a server failure, and nothing is bound.
            If ds.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            EstoquevendascomprasagrupadoBindingSource.DataSource = ds.Tables("estoque")
            LojaBindingSource.DataSource = ds.Tables("lojas")
        Catch ex As Exception
            ' The wait indicator is closed here as well, because an exception thrown by the
            ' service call skips the close on the normal path.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
        Return True
    End Function

    Private Sub navDetalharLoja_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDetalharLoja.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        ' The row index from wn_linhadev is looked up in ds.Tables("estoque"), not in the grid
        ' itself, and that row's cod_loja is what the detail form receives through stPegaData.
        stPegaData.codloja = ds.Tables("estoque").Rows(wn_linhadev(GridView1))("cod_loja")

        ' Disposing the default instance first makes ShowDialog open a fresh form, so it starts
        ' from the current stPegaData instead of an earlier instance's state.
        frmEstoqueVendasCompras.Dispose()

        frmEstoqueVendasCompras.ShowDialog()
    End Sub

    Private Sub navFoto_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFoto.LinkClicked
        If verifica_nomes_pastas_digitais() = False Then
            erro_comum("Não foi possível verificar a configuração da Pasta Digital")
            Exit Sub
        End If
        If stDigital.pasta_fotos = "" Then
            mensagem("Atenção!", "Para utilizar o arquivo digital de fotos, faça a configuração da PASTA DIGITAL no grupo MANUTENÇÃO.")
        Else
            stDigital.so_exibir = True
            frmDigitalFotos.Dispose()
            frmDigitalFotos.ShowDialog()
        End If
    End Sub

    Private Sub navImprimirA4_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirA4.LinkClicked
        ' The print title joins the brand label and the model label, each trimmed.
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Estoque/Vendas/Compras: " & Trim(LabelControl2.Text) & " " & Trim(LabelControl1.Text), False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Name, True)
    End Sub


End Class
