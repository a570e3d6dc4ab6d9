''' <summary>
''' Shows the detail of the SAT sale selected in the frmSatEmitido grid. On load it reads the sale
''' code and a type flag from that row. carrega_dataset then fetches the financial and product
''' tables, either locally or through the remote service, and binds them to the form's grids. If the
''' query fails or returns no rows, the form disposes itself.
''' </summary>
Public Class frmSatEmitidoDetalhe
    Dim wn_codigo As Integer
    Dim wc_tipo As String
    Dim tbCaixaFinanceiro As New DataTable
    Dim tbCaixaProdutos As New DataTable

    Private Sub frmSatEmitidoDetalhe_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' --- carrega valores para pesquisa
        With frmSatEmitido.tbSAT.Rows(wn_linhadev(frmSatEmitido.GridView1))

            wn_codigo = .Item("cod_venda")
            ' A row typed "C", or any row with a non-blank cancel access key, gets "C". So tipo
            ' "A" with a filled key still gives "C", and only an uncancelled row gives "A".
            If .Item("tipo") = "C" Then
                wc_tipo = "C"
            Else
                If Trim(.Item("sat_chaveacessocancela")) = "" Then
                    wc_tipo = "A"
                Else
                    wc_tipo = "C"
                End If
            End If
        End With

        If carrega_dataset() = False Then
            Me.Dispose()
        End If

    End Sub
    Public Function carrega_dataset() As Boolean

        tbCaixaFinanceiro.Rows.Clear()
        tbCaixaProdutos.Rows.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" queries WebServiceLocal directly. Any other value goes through the
            ' SOAP client.
            If wc_tipoacesso = "D" Then
                tbCaixaFinanceiro = WebServiceLocal.nfeConsulta_satFinanceiro(wn_wregcliente, wn_codigo, wc_tipo)
                tbCaixaProdutos = WebServiceLocal.nfeConsulta_satProdutos(wn_wregcliente, wn_codigo, wc_tipo)
            Else
                Dim wk As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wk = criar_obj_web(0)
                tbCaixaFinanceiro = wk.nfeConsulta_satFinanceiro(wn_wregcliente, wn_codigo, wc_tipo)
                tbCaixaProdutos = wk.nfeConsulta_satProdutos(wn_wregcliente, wn_codigo, wc_tipo)
            End If
            fechar_aguardando()
            ' The load fails if either table is empty, even when the other has rows.
            If tb_Vazia(tbCaixaFinanceiro) Or tb_Vazia(tbCaixaProdutos) = True Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If

            ' --- carrega grids informações
            CaixafinanceiroBindingSource.DataSource = tbCaixaFinanceiro
            CaixaprodutosBindingSource.DataSource = tbCaixaProdutos
            Return True

        Catch ex As Exception
            ' The wait indicator is closed here as well, so an exception does not leave it open.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
