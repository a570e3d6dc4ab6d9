''' <summary>
''' Shows one model's stock as a grid with one row per store and colour, one column per size and a
''' total. consultar_estoque returns a DataSet holding the loja, modelo_cor, tamanhos_disponiveis
''' and estoque_por_modelocor_loja tables. montar_grade pivots these into a grade_loja_cor table
''' added to that same DataSet, and the grid is bound to it. The grid's columns are generated from
''' that table, so the size columns follow the tamanhos_disponiveis rows. The nav bar opens the
''' receipts dialog, prints the grid or closes the form.
''' </summary>
Public Class frmEstoque

    Public ds As New DataSet

    Private Sub frmEstoque_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelControl1.Text = stModelo.descr_modelo
        LabelControl2.Text = stModelo.descr_marca
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    Function carrega_dataset() As Boolean
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ds = WebServiceLocal.consultar_estoque(wn_wregcliente, stModelo.cod_modelo)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                ds = ws.consultar_estoque(wn_wregcliente, stModelo.cod_modelo)
            End If
            fechar_aguardando()
            ' Only a DataSet with no tables counts as failure. If one of the expected tables is
            ' missing, montar_grade throws and the error reaches the Catch.
            If ds.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            montar_grade()
            GridControl1.DataSource = ds.Tables("grade_loja_cor")
            ' Columns are regenerated from the pivoted table, so the hide and caption settings
            ' below must follow this call.
            GridView1.PopulateColumns()
            GridView1.Columns("codigo").Visible = False
            GridView1.Columns("cod_modelocor").Visible = False
            GridView1.Columns("fantasia").Caption = "Loja"
            GridView1.Columns("cor_aux").Caption = "Cor"
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ' Uma linha por loja e cor, uma coluna por tamanho e o total.
    Sub montar_grade()
        Dim tb As New DataTable("grade_loja_cor")
        tb.Columns.Add("codigo", GetType(Integer))
        tb.Columns.Add("fantasia", GetType(String))
        tb.Columns.Add("cod_modelocor", GetType(Integer))
        tb.Columns.Add("cor_aux", GetType(String))
        For Each tam As DataRow In ds.Tables("tamanhos_disponiveis").Rows
            ' Each size gets a column named "t" plus its code, so code 5 gives t5, captioned with
            ' the size's descricao. A repeated size code would make Columns.Add throw.
            tb.Columns.Add("t" & tam.Item("codigo"), GetType(Integer)).Caption = tam.Item("descricao")
        Next
        tb.Columns.Add("total", GetType(Integer))

        For Each loja As DataRow In ds.Tables("loja").Rows
            For Each cor As DataRow In ds.Tables("modelo_cor").Rows
                Dim lin As DataRow = tb.NewRow
                Dim wn_total As Integer = 0
                lin.Item("codigo") = loja.Item("codigo")
                lin.Item("fantasia") = loja.Item("fantasia")
                lin.Item("cod_modelocor") = cor.Item("cod_modelocor")
                lin.Item("cor_aux") = cor.Item("cor_aux")
                ' The filter is built by concatenation, so store 3 and colour 12 give "cod_loja=3
                ' and cod_modelocor=12".
                For Each est As DataRow In ds.Tables("estoque_por_modelocor_loja").Select("cod_loja=" & loja.Item("codigo") & " and cod_modelocor=" & cor.Item("cod_modelocor"))
                    ' A quantity whose size has no column still counts toward the total. If t5
                    ' holds 2 and a size with no column has 1, total is 3.
                    If tb.Columns.Contains("t" & est.Item("codigo")) Then
                        ' nz turns the new column's DBNull into 0, so two entries of 2 and 3 for
                        ' the same size add up to 5.
                        lin.Item("t" & est.Item("codigo")) = nz(lin.Item("t" & est.Item("codigo"))) + est.Item("qtde")
                    End If
                    wn_total += est.Item("qtde")
                Next
                lin.Item("total") = wn_total
                ' Rows whose total is zero are dropped, including rows where +2 and -2 cancel out.
                If wn_total <> 0 Then tb.Rows.Add(lin)
            Next
        Next
        ' Removing a previous grade_loja_cor keeps Add from failing on a duplicate name if the
        ' grid is built again on the same DataSet.
        If ds.Tables.Contains("grade_loja_cor") Then ds.Tables.Remove("grade_loja_cor")
        ds.Tables.Add(tb)
    End Sub

    Private Function nz(ByVal valor As Object) As Integer
        If IsDBNull(valor) Then Return 0
        Return valor
    End Function

    Private Sub navRecebimentos_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navRecebimentos.LinkClicked
        ' The shared wc_nomeform holds "frmEstoque" while the receipts dialog is open.
        wc_nomeform = "frmEstoque"
        frmEstoqueRecebimentos.ShowDialog()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Estoque do modelo: " & Trim(LabelControl2.Text) & " " & Trim(LabelControl1.Text), False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
