''' <summary>
''' Shows the latest stock receipts for one model in a grid, with a title and a print option. The
''' calling form, read from the global wc_nomeform, decides how the data is fetched. From
''' frmEstoque, the per-store colour rows of its grade_loja_cor table are copied into tbEnvio and
''' sent to the service. The other three callers send only stModelo.cod_modelo. Either query
''' replaces tbData with the returned table. When wc_tipoacesso is "D", the local service object is
''' called; any other value goes through the SOAP client.
''' </summary>
Public Class frmEstoqueRecebimentos
    Dim tbEnvio As New DataTable("envio")
    Dim tbData As New DataTable("retorno")

    Private Sub frmEstoqueRecebimentos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Select Case wc_nomeform
            Case "frmEstoque"
                LabelControl1.Text = Trim(frmEstoque.LabelControl2.Text) & " " & Trim(frmEstoque.LabelControl1.Text)
                carregar_local()
                carregar_datas()
            Case "frmCR_Estoque", "frmGradeVendasModelo", "frmCR_Compras_Detalhado"
                LabelControl1.Text = stModelo.descr_marca & " " & stModelo.descr_modelo
                carregar_datas_pelo_modelo()
        End Select

        ' The grid is bound only after the fetch, because each query assigns a new table to
        ' tbData, and binding earlier would leave the grid on the old one. For an unmatched
        ' caller, or a failed query, an empty table is shown.
        RecebeestqoueBindingSource.DataSource = tbData
    End Sub
    Function carregar_local() As Boolean
        ' Columns are created only on the first call. Later calls just drop the old rows, so index
        ' i below always matches row i of the source table.
        If tbEnvio.Columns.Count = 0 Then
            tbEnvio.Columns.Add("cor_aux", GetType(String))
            tbEnvio.Columns.Add("fantasia", GetType(String))
            tbEnvio.Columns.Add("cod_modelocor", GetType(Integer))
            tbEnvio.Columns.Add("codigo", GetType(Integer))
            tbEnvio.Columns.Add("data", GetType(Date))
        Else
            tbEnvio.Rows.Clear()
        End If

        DsEstoque.recebe_estqoue.Rows.Clear()

        For i As Integer = 0 To frmEstoque.ds.Tables("grade_loja_cor").Rows.Count - 1
            Dim lin As DataRow = frmEstoque.ds.Tables("grade_loja_cor").Rows(i)
            ' The data column is left unset here; only the four identifying values are copied.
            tbEnvio.Rows.Add()
            tbEnvio.Rows(i).Item("cor_aux") = lin.Item("cor_aux")
            tbEnvio.Rows(i).Item("fantasia") = lin.Item("fantasia")
            tbEnvio.Rows(i).Item("cod_modelocor") = lin.Item("cod_modelocor")
            tbEnvio.Rows(i).Item("codigo") = lin.Item("codigo")

            lin = Nothing
        Next

        Return True
    End Function
    Function carregar_datas() As Boolean
        tbData.Rows.Clear()

        Try
            Rotinas.exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbData = WebServiceLocal.dsEstoque_consulta_recebimentos(wn_wregcliente, tbEnvio)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = Rotinas.criar_obj_web(0)
                tbData = ws.dsEstoque_consulta_recebimentos(wn_wregcliente, tbEnvio)
            End If

            Rotinas.fechar_aguardando()

            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Function carregar_datas_pelo_modelo() As Boolean
        tbData.Rows.Clear()

        Try
            Rotinas.exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbData = WebServiceLocal.dsEstoque_consulta_recebimentos_pelo_modelo(wn_wregcliente, stModelo.cod_modelo)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = Rotinas.criar_obj_web(0)
                tbData = ws.dsEstoque_consulta_recebimentos_pelo_modelo(wn_wregcliente, stModelo.cod_modelo)
            End If

            Rotinas.fechar_aguardando()

            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub navImprimirA4_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirA4.LinkClicked
        Select Case wc_nomeform
            Case "frmEstoque"
                ' The print title takes the model name from the same source Load used for each
                ' caller.
                ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Últimos recebimentos do modelo: " & Trim(frmEstoque.LabelControl2.Text) & " " & Trim(frmEstoque.LabelControl1.Text), False)
            Case "frmCR_Estoque", "frmGradeVendasModelo", "frmCR_Compras_Detalhado"
                ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Últimos recebimentos do modelo: " & stModelo.descr_marca & " " & stModelo.descr_modelo, False)
        End Select
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form and frees its controls.
        Me.Dispose()
    End Sub
End Class
