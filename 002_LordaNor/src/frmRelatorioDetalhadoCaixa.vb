' Shows a detailed cash report for the store and opening date of the row selected in
' frmListagemCaixa's grid. On load, carrega_dataset fetches a DataSet for that store and date, for
' the whole store or only the selected station. merge_tabelas then reshapes that data and binds it
' to the grid's binding sources. Both methods share the form-level ds, wn_loja and wd_data, so
' carrega_dataset must succeed before merge_tabelas runs. Printing builds its title from the
' store's trade name and wd_data.
Imports DevExpress.XtraGrid.Columns
Public Class frmRelatorioDetalhadoCaixa
    Dim ds As New DataSet
    Dim wn_loja As Integer
    Dim wd_data As Date
    ''' <summary>
    ''' Win32 CS_NOCLOSE class style, added in CreateParams to disable the window's close button, so
    ''' the form is closed through navSair.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    Private Sub frmRelatorioDetalhadoCaixa_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Restores the saved grid layout keyed by the form name, the same key used by the save and
        ' delete buttons below.
        Rotinas.carregar_layout_grid(GridView1, Me.Name)
        ' When the fetch fails, the form is disposed before any binding happens, so merge_tabelas
        ' only ever runs on a DataSet that has at least one table.
        If carrega_dataset() = False Then
            Me.Dispose()
        Else
            merge_tabelas()
        End If
    End Sub
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property
    Public Function carrega_dataset() As Boolean
        Dim tb As DataRow
        ' Store and date come from the listing grid's current row, read before the Try, so a
        ' missing selection or null cell raises outside the error handling below.
        tb = frmListagemCaixa.tbCaixaDia.Rows(Rotinas.wn_linhadev(frmListagemCaixa.GridView1))
        wn_loja = tb.Item("cod_loja")
        wd_data = tb.Item("dtabre")
        tb = Nothing
        Try
            Rotinas.exibir_aguardando()
            ' Access type "D" queries WebServiceLocal, and any other type queries the SOAP client.
            ' In both branches, an empty station name asks for the whole store and any other value
            ' for that station only.
            If wc_tipoacesso = "D" Then
                If frmListagemCaixa.wc_estacaoselecionada = "" Then
                    ds = WebServiceLocal.frmListagemCaixaDetalhado(wn_wregcliente, wn_loja, wd_data)
                Else
                    ds = WebServiceLocal.frmListagemCaixaDetalhadoEstacao(wn_wregcliente, wn_loja, wd_data, frmListagemCaixa.wc_estacaoselecionada)
                End If
            Else
                Dim serverweb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                serverweb = Rotinas.criar_obj_web(0)
                If frmListagemCaixa.wc_estacaoselecionada = "" Then
                    ds = serverweb.frmListagemCaixaDetalhado(wn_wregcliente, wn_loja, wd_data)
                Else
                    ds = serverweb.frmListagemCaixaDetalhadoEstacao(wn_wregcliente, wn_loja, wd_data, frmListagemCaixa.wc_estacaoselecionada)
                End If
            End If
            Rotinas.fechar_aguardando()
            ' A DataSet with no tables counts as failure, so the caller disposes the form.
            ' Exceptions also close the waiting indicator before their message is shown.
            If ds.Tables.Count = 0 Then
                Rotinas.erro_comum("Não foi possível processar consulta.")
                Return False
            End If
            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Public Function merge_tabelas() As Boolean
        Dim wn_i As Integer, wn_j As Integer
        Dim wn_a As Integer = -1, wn_valor As Decimal
        Dim dr, dr2 As DataRow
        ' Sets the display order from cod_tipo: 6 gets 2, 5 gets 3, and 4 gets 4. Other types keep
        ' their ordem. Merged sales rows get 1 and the cash-result row gets 5.
        For wn_i = 0 To ds.Tables("outras").Rows.Count - 1
            dr = ds.Tables("outras").Rows(wn_i)
            Select Case dr.Item("cod_tipo")
                Case 4
                    dr.Item("ordem") = 4
                Case 5
                    dr.Item("ordem") = 3
                Case 6
                    dr.Item("ordem") = 2
            End Select
            dr = Nothing
        Next
        ' Each sales row is folded into the first type-1 row of "outras" with the same cod_pagto
        ' and cod_grupo. The search also sees rows added earlier in this loop. For example, two
        ' sales rows for payment 3, group 1, with totals 50 and 20 and no prior match, create one
        ' row of 50 that then becomes 70.
        For wn_i = 0 To ds.Tables("vendas").Rows.Count - 1
            dr = ds.Tables("vendas").Rows(wn_i)
            wn_a = -1
            For wn_j = 0 To ds.Tables("outras").Rows.Count - 1
                If ds.Tables("outras").Rows(wn_j).Item("cod_tipo") = 1 Then
                    ' VB's And evaluates both comparisons, and both keys must match.
                    If dr.Item("cod_pagto") = ds.Tables("outras").Rows(wn_j).Item("cod_pagto") And dr.Item("cod_grupo") = ds.Tables("outras").Rows(wn_j).Item("cod_grupo") Then
                        wn_a = wn_j
                        Exit For
                    End If
                End If
            Next
            If wn_a = -1 Then
                ds.Tables("outras").Rows.Add()
                dr2 = ds.Tables("outras").Rows(ds.Tables("outras").Rows.Count - 1)
                dr2.Item("total") = ds.Tables("vendas").Rows(wn_i).Item("total")
                dr2.Item("qtdlancamentos") = ds.Tables("vendas").Rows(wn_i).Item("qtdlancamentos")
                dr2.Item("cod_tipo") = 1
                dr2.Item("cod_pagto") = ds.Tables("vendas").Rows(wn_i).Item("cod_pagto")
                dr2.Item("cod_grupo") = ds.Tables("vendas").Rows(wn_i).Item("cod_grupo")
                dr2.Item("obs") = ds.Tables("vendas").Rows(wn_i).Item("obs")
                dr2.Item("cod_movimento") = ds.Tables("vendas").Rows(wn_i).Item("cod_movimento")
                dr2.Item("ordem") = 1
                dr2 = Nothing
            Else
                dr2 = ds.Tables("outras").Rows(wn_a)
                dr2.Item("total") = dr2.Item("total") + ds.Tables("vendas").Rows(wn_i).Item("total")
                dr2.Item("qtdlancamentos") = dr2.Item("qtdlancamentos") + ds.Tables("vendas").Rows(wn_i).Item("qtdlancamentos")
                dr2 = Nothing
            End If
            dr = Nothing
        Next
        ' Adds a venda_tipo entry with code 99, the same value given below as cod_tipo of the
        ' cash-result row.
        ds.Tables("venda_tipo").Rows.Add()
        ds.Tables("venda_tipo").Rows(ds.Tables("venda_tipo").Rows.Count - 1).Item("codigo") = 99
        ds.Tables("venda_tipo").Rows(ds.Tables("venda_tipo").Rows.Count - 1).Item("descricao") = "RESULTADO DINHEIRO"
        wn_valor = 0
        ' Sums total over every "outras" row in group 1, including the sales just merged. For
        ' example, group-1 totals of 70 and -10 give a result of 60.
        For wn_i = 0 To ds.Tables("outras").Rows.Count - 1
            dr = ds.Tables("outras").Rows(wn_i)
            If dr.Item("cod_grupo") = 1 Then
                wn_valor = wn_valor + dr.Item("total")
            End If
            dr = Nothing
        Next
        ds.Tables("outras").Rows.Add()
        dr2 = ds.Tables("outras").Rows(ds.Tables("outras").Rows.Count - 1)
        dr2.Item("total") = wn_valor
        dr2.Item("qtdlancamentos") = 1
        dr2.Item("cod_tipo") = 99
        dr2.Item("cod_pagto") = 0
        dr2.Item("cod_grupo") = 0
        dr2.Item("obs") = "RESULTADO DINHEIRO"
        dr2.Item("cod_movimento") = 0
        dr2.Item("ordem") = 5
        dr2 = Nothing
        ' Marks all added and edited rows as unchanged before binding.
        ds.Tables("outras").AcceptChanges()
        ' Renames only the first venda_tipo entry whose codigo is 1.
        For wn_i = 0 To ds.Tables("venda_tipo").Rows.Count - 1
            dr = ds.Tables("venda_tipo").Rows(wn_i)
            If dr.Item("codigo") = 1 Then
                dr.Item("descricao") = "VENDAS/TROCAS"
                Exit For
            End If
            dr = Nothing
        Next
        ds.Tables("venda_tipo").AcceptChanges()
        ' The grid is bound only after every row has been added, so it shows the merged and summed
        ' data.
        CaixadetalhadoBindingSource.DataSource = ds.Tables("outras")
        VendatipoBindingSource.DataSource = ds.Tables("venda_tipo")
        VendapagtogrupoBindingSource.DataSource = ds.Tables("venda_pagtogrupo")
        VendapagtoBindingSource.DataSource = ds.Tables("venda_pagto")
        VendamovimentoBindingSource.DataSource = ds.Tables("venda_movimento")
        GridView1.ExpandAllGroups()
        Return True
    End Function
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        Dim tb As DataRow
        Dim wc_fantasia As String
        ' The trade name is read from the listing grid's current row at print time, while the date
        ' comes from wd_data stored at load.
        tb = frmListagemCaixa.tbCaixaDia.Rows(Rotinas.wn_linhadev(frmListagemCaixa.GridView1))
        wc_fantasia = tb.Item("fantasia")
        If frmListagemCaixa.wc_estacaoselecionada = "" Then
            ImpressaoDev.botao_imprimir(GridControl1, GridView1,
                                        "Relatório de Caixa - Loja: " & wc_fantasia & " - Data: " & Rotinas.format_data(wd_data), False)
        Else
            ImpressaoDev.botao_imprimir(GridControl1, GridView1,
                                        "Relatório de Caixa - Loja: " & wc_fantasia & " - Data: " & Rotinas.format_data(wd_data) & " - Estação: " & frmListagemCaixa.wc_estacaoselecionada, False)
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Saves the current grid layout under the form name, which the load handler restores.
        Rotinas.salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        Rotinas.excluir_layout_grid(Me.Name, True)
    End Sub
End Class
