''' <summary>
''' Edits the commission percentage of the sale row selected in the detail commission screen, saves
''' it on the server, then updates the in-memory tables of both commission screens. Load records the
''' starting percentage, net sale and header code. Confirm validates the new value, builds an update
''' for venda_cabec and sends it through the local service or a SOAP client. On success it writes
''' the new percentage to the detail row and adjusts the summary row's total by the difference. Both
''' handlers find the row through wn_linhadev on the same grid, so they rely on the selection
''' staying on that row.
''' </summary>
Public Class frmComissoesAlterar

    ''' <summary>
    ''' Starting values read in Load, so confirm can compute the commission difference without
    ''' reading the row again.
    ''' </summary>
    Dim wn_comissaoinicio, wn_valorcomissaoinicio, wn_vendainicio As Single
    Dim wn_codigocabec As Integer

    Private Sub frmComissoesAlterar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim wrow As DataRow
        wrow = frmComissoesDetalhe.tbComissaoDetalhe.Rows(wn_linhadev(frmComissoesDetalhe.GridView2))
        wn_comissaoinicio = wrow.Item("comissao")
        wn_vendainicio = wrow.Item("vlliquido")
        wn_codigocabec = wrow.Item("codigo")
        ' Starting commission amount, for example a sale of 1000 at 5 gives 50.00.
        wn_valorcomissaoinicio = Math.Round(wn_vendainicio * wn_comissaoinicio / 100, 2)
        lblVenda.Text = Format(wn_vendainicio, "n2")
        lblComissao.Text = Format(wn_comissaoinicio, "n2")
        calComissao.Value = wn_comissaoinicio
        wrow = Nothing
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim tbtabelas As DataTable
        Dim tbcampos As DataTable
        Dim vok As Boolean
        Dim tbretorno As DataTable
        Dim wrow As DataRow
        Dim wvl_comissaonova As Single
        ' Only 0 to 100, inclusive, is accepted.
        If calComissao.Value < 0 Or calComissao.Value > 100 Then
            mensagem("Atenção!", "Percentual de comissão inválido.")
            Exit Sub
        End If
        ' An unchanged percentage closes the form without calling the server.
        If calComissao.Value = wn_comissaoinicio Then
            Me.Dispose()
            Exit Sub
        End If
        If confirma("Comissão", "Confirma alteração do percentual de comissão ?") = False Then Exit Sub
        tbtabelas = New DataTable("tabelas")
        tbcampos = New DataTable("campos")
        tabelas_IUD_criar(tbtabelas, tbcampos)
        tabelas_IUD_inserirtabela(tbtabelas, "update", "venda_cabec", "codigo", wn_codigocabec)
        tabelas_IUD_inserircampo(tbcampos, "venda_cabec", "comissao", "Decimal", 0, Today, "", calComissao.Value, False)
        vok = True
        tbretorno = New DataTable

        ' Access type "D" uses WebServiceLocal and any other type builds a SOAP client. In both
        ' paths any exception clears vok.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbretorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbtabelas, tbcampos, "", "", 0)
            Catch ex As Exception
                vok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wsoapi As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsoapi = criar_obj_web(0)
                tbretorno = wsoapi.atualizar_tabelas_padrao(wn_wregcliente, tbtabelas, tbcampos, "", "", 0)
            Catch ex As Exception
                vok = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If vok = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The server answers with a first row holding the flag vf and an error text in mensagem.
        If tbretorno.Rows(0).Item("vf") = False Then
            erro_comum(tbretorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' alterar tabela da tela de comissões
        wrow = frmComissoesDetalhe.tbComissaoDetalhe.Rows(wn_linhadev(frmComissoesDetalhe.GridView2))
        wrow.Item("comissao") = calComissao.Value
        ' Accepting the change keeps the edit from staying pending as a row modification.
        wrow.AcceptChanges()
        wrow = Nothing

        wrow = frmComissoes.tbComissoes.Rows(wn_linhadev(frmComissoes.GridView1))
        wvl_comissaonova = Math.Round(wn_vendainicio * calComissao.Value / 100, 2)
        ' The total drops by the old amount minus the new one, for example 1000 going from 5 to 3
        ' gives 50 minus 30, so the total falls by 20.
        wrow.Item("total_comissao") = wrow.Item("total_comissao") - (wn_valorcomissaoinicio - wvl_comissaonova)
        wrow.AcceptChanges()
        wrow = Nothing

        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub calComissao_EditValueChanged(sender As Object, e As EventArgs) Handles calComissao.EditValueChanged
        ' Shows the commission amount for the typed percentage, for example 1000 at 3 gives 30.00.
        lblComissao.Text = Format(wn_vendainicio * calComissao.Value / 100, "n2")
    End Sub
End Class
