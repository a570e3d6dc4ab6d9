' Edit form for the commission, freight and item-fee amounts of the sale row selected in
' frmMP_ResultadoDetalhado's grid. On load it copies those amounts and derives a commission
' percentage from the net value, and a group button turns a percentage back into a commission.
' Confirm sends an update of mp_pedido to the server and, only if it succeeds, writes the amounts
' back into that form's tbVenda row. Each handler looks the selected row up again, so the grid
' selection must stay put while this form is open.
Imports DevExpress.XtraBars.Docking2010

Public Class frmMP_ResultadoDetalhadoAlterar
    Private Sub frmMP_ResultadoDetalhadoAlterar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Trazer os dados da venda selecionada
        With frmMP_ResultadoDetalhado.tbVenda.Rows(wn_linhadev(frmMP_ResultadoDetalhado.GridView1))
            Me.calComissao.Value = .Item("vlapurarcomissao")
            Me.calFrete.Value = .Item("vlapurarfrete")
            Me.CalTaxa.Value = .Item("vlapurartaxaitem")
            ' A zero net value would make the percentage divide by zero, so it shows 0 instead.
            If .Item("vlliquido") = 0 Then
                Me.calPercentual.Value = 0
            Else
                ' Example: commission 15 on net 150 shows 10.00.
                Me.calPercentual.Value = Math.Round(.Item("vlapurarcomissao") / .Item("vlliquido") * 100, 2)
            End If
        End With
    End Sub

    Private Sub GroupControl1_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles GroupControl1.CustomButtonClick
        ' calculo comissao
        With frmMP_ResultadoDetalhado.tbVenda.Rows(wn_linhadev(frmMP_ResultadoDetalhado.GridView1))
            ' Example: net 150 at 12.5 percent gives a commission of 18.75.
            Me.calComissao.Value = Math.Round((.Item("vlliquido") * Me.calPercentual.Value) / 100, 2)
        End With
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Definir o codigo do pedido
        Dim wn_id_pedidomp As Integer = frmMP_ResultadoDetalhado.tbVenda.Rows(wn_linhadev(frmMP_ResultadoDetalhado.GridView1)).Item("codigo_pedidomp")

        ' Preparar transacao para atualizar banco de dados
        Dim tbTABELAS As New DataTable("tabelas")
        Dim tbCAMPOS As New DataTable("campos")

        tabelas_IUD_criar(tbTABELAS, tbCAMPOS)
        ' The update targets the mp_pedido row whose codigo equals the order code, and the fields
        ' below name the same table.
        tabelas_IUD_inserirtabela(tbTABELAS, "update", "mp_pedido", "codigo", wn_id_pedidomp)

        ' Gerar Comissao e Frete

        tabelas_IUD_inserircampo(tbCAMPOS, "mp_pedido", "vlapurarcomissao", "Decimal", 0, Today, "", Me.calComissao.Value, False)
        tabelas_IUD_inserircampo(tbCAMPOS, "mp_pedido", "vlapurarfrete", "Decimal", 0, Today, "", Me.calFrete.Value, False)
        tabelas_IUD_inserircampo(tbCAMPOS, "mp_pedido", "vlapurartaxaitem", "Decimal", 0, Today, "", Me.CalTaxa.Value, False)


        ' A failed call shows up here, while a refusal by the server comes back in the returned
        ' table.
        Dim wvf = True
        Dim tbRetorno As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                tbRetorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbTABELAS, tbCAMPOS, "", "", 0)
            Catch ex As Exception
                wvf = False
            Finally
            End Try
        Else
            Try
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client created above is replaced by the one that criar_obj_web returns.
                ws = criar_obj_web(0)
                tbRetorno = ws.atualizar_tabelas_padrao(wn_wregcliente, tbTABELAS, tbCAMPOS, "", "", 0)
            Catch ex As Exception
                wvf = False
            Finally
            End Try
        End If

        If wvf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        Else
            ' The first returned row must carry vf and mensagem.
            If tbRetorno.Rows(0).Item("vf") = False Then
                ' Houve algum problema
                erro_comum(tbRetorno.Rows(0).Item("mensagem"))
            Else
                ' The grid row changes only after the server accepts the update.
                With frmMP_ResultadoDetalhado.tbVenda.Rows(wn_linhadev(frmMP_ResultadoDetalhado.GridView1))
                    .Item("vlapurarcomissao") = Me.calComissao.Value
                    .Item("vlapurarfrete") = Me.calFrete.Value
                    .Item("vlapurartaxaitem") = Me.CalTaxa.Value
                End With
                Me.Dispose()
            End If
        End If


    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Closes the form without saving.
        Me.Dispose()
    End Sub
End Class
