''' <summary>
''' Form for assigning EAN barcodes to the rows of the current model. On load, carregar_dataset
''' fetches the barcode rows and the active stores, and tbInicial keeps a copy of the rows as they
''' first arrived. Users type codes into the grid, paste a list for one color run or for the whole
''' table, or clear them all. Saving validates code lengths and compares each row by position
''' against tbInicial. Only changed rows are checked for duplicates and then sent with every store
''' code. When stMarketPlace is active, each cod_modelocor also gets a flag saying whether all its
''' rows have an EAN. Every server call goes to WebServiceLocal when wc_tipoacesso is "D", and
''' otherwise to the SOAP client returned by criar_obj_web(0).
''' </summary>
Public Class frmAtribuirEAN
    ''' <summary>
    ''' Snapshot compared by row index when saving, so rows must keep their count and order between
    ''' load and save for changes to be matched correctly.
    ''' </summary>
    Dim tbInicial As New DataTable
    Dim tbatribuir_codbarras As New DataTable
    Dim tbloja As New DataTable

    Private Sub frmAtribuirEAN_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelControl1.Text = stModelo.descr_modelo
        LabelControl3.Text = stModelo.descr_marca
        txtEAN.Text = ""

        ' On load failure the form closes before the snapshot is taken.
        If carregar_dataset() = False Then
            Dispose()
            Exit Sub
        End If

        tbInicial = tbatribuir_codbarras.Copy

        GridControl1.Focus()

    End Sub

    ''' <summary>
    ''' Returns True only when both tables arrive non-empty; the grid is bound only in that case.
    ''' Any exception or empty result shows an error and returns False, closing the wait indicator
    ''' on both paths.
    ''' </summary>
    Function carregar_dataset() As Boolean
        tbatribuir_codbarras.Rows.Clear()
        tbloja.Rows.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbatribuir_codbarras = WebServiceLocal.dsProduto_atribuir_codbarras(wn_wregcliente, stModelo.cod_modelo)
                tbloja = WebServiceLocal.dsCadastros_loja_resumo_ativas(wn_wregcliente)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbatribuir_codbarras = ws.dsProduto_atribuir_codbarras(wn_wregcliente, stModelo.cod_modelo)
                tbloja = ws.dsCadastros_loja_resumo_ativas(wn_wregcliente)

            End If
            fechar_aguardando()
            ' An empty store list also fails the load, since saving sends every store.
            If tb_Vazia(tbatribuir_codbarras) Or tb_Vazia(tbloja) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            AtribuircodbarrasBindingSource.DataSource = tbatribuir_codbarras
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        If confirma("Cancelar", "Deseja sair sem salvar ?") Then
            Dispose()
        End If
    End Sub
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Codes are normalised in place before validation. A null becomes an empty string and
        ' spaces are trimmed. A blank code passes, while a non-blank one must be 12 or 13
        ' characters long. The first bad row stops the save with a message.
        tbatribuir_codbarras.AcceptChanges()
        For i As Integer = 0 To tbatribuir_codbarras.Rows.Count - 1
            Dim r = tbatribuir_codbarras.Rows(i)
            If IsDBNull(r("codEAN")) Then r("codEAN") = ""
            r("codEAN") = Trim(r("codEAN"))
            If r("codEAN") <> "" Then
                If Len(r("codEAN")) <> 12 And Len(r("codEAN")) <> 13 Then
                    mensagem("Atenção!", "Código EAN deve conter 12 ou 13 dígitos.")
                    Exit Sub
                End If
            End If
            r = Nothing
        Next
        If confirma("Salvar", "Pode atualizar código EAN ?") = False Then Exit Sub
        Dim blRetorno = True
        Dim tbRetorno As New DataTable()
        Dim tbProdutos As New DataTable("produtos")
        tbProdutos.Columns.Add("codigo", GetType(Integer))
        tbProdutos.Columns.Add("codEAN", GetType(String))
        For i As Integer = 0 To tbatribuir_codbarras.Rows.Count - 1
            ' A row is sent only when its code differs from the snapshot. For example, if row 3
            ' went from "" to a 13-character code, it becomes one row of tbProdutos carrying row
            ' 3's codigo and new code.
            If tbatribuir_codbarras.Rows(i).Item("codEAN") <> tbInicial.Rows(i).Item("codEAN") Then
                tbProdutos.Rows.Add()
                Dim r = tbProdutos.Rows(tbProdutos.Rows.Count - 1)
                r("codigo") = tbatribuir_codbarras.Rows(i).Item("codigo")
                r("codEAN") = tbatribuir_codbarras.Rows(i).Item("codEAN")
                r = Nothing
            End If
        Next
        tbProdutos.AcceptChanges()
        ' If nothing changed, the form closes without calling the server.
        If tbProdutos.Rows.Count = 0 Then
            Dispose()
            Exit Sub
        End If
        ' Duplicate checking covers only the changed rows, and a failure keeps the form open for
        ' editing.
        If consiste_duplicidade(tbProdutos) = False Then Exit Sub
        Dim tbLojas As New DataTable("lojas")
        tbLojas.Columns.Add("codigo", GetType(Integer))
        ' All active stores loaded at startup are sent, regardless of which products changed.
        For i As Integer = 0 To tbloja.Rows.Count - 1
            tbLojas.Rows.Add()
            tbLojas.Rows(i).Item("codigo") = tbloja.Rows(i).Item("codigo")
        Next
        tbLojas.AcceptChanges()

        Dim tbmp As New DataTable("mp")
        Dim tbRetorno_mp As New DataTable

        ' Builds one tbmp row per distinct cod_modelocor by a linear search over rows already
        ' added. Its eanok flag is computed over every grid row of that color, not only the
        ' changed ones.
        If stMarketPlace.ativo Then
            tbmp.Columns.Add("codigo", GetType(Integer))
            tbmp.Columns.Add("eanok", GetType(Boolean))

            For i As Integer = 0 To tbatribuir_codbarras.Rows.Count - 1
                Dim r = tbatribuir_codbarras.Rows(i)
                Dim blNaoTem As Boolean = True
                For t As Integer = 0 To tbmp.Rows.Count - 1
                    If r("cod_modelocor") = tbmp.Rows(t).Item("codigo") Then
                        blNaoTem = False
                        Exit For
                    End If
                Next

                If blNaoTem = True Then
                    tbmp.Rows.Add()
                    tbmp.Rows(tbmp.Rows.Count - 1).Item("codigo") = r("cod_modelocor")
                    tbmp.Rows(tbmp.Rows.Count - 1).Item("eanok") = verifica_todos_ean_cor_ok(CInt(r("cod_modelocor")))
                End If

                r = Nothing
            Next

        End If

        ' Both service calls share one Try, so a failure in either reports the same generic
        ' connection message. The marketplace call runs only after the confirm call has returned.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbRetorno = WebServiceLocal.frmAtribuirEAN_Confirma(wn_wregcliente, tbProdutos, tbLojas)
                If stMarketPlace.ativo Then
                    tbRetorno_mp = WebServiceLocal.frmMP_EanOK(wn_wregcliente, tbmp)
                End If
            Catch ex As Exception
                blRetorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbRetorno = ws.frmAtribuirEAN_Confirma(wn_wregcliente, tbProdutos, tbLojas)
                If stMarketPlace.ativo Then
                    tbRetorno_mp = ws.frmMP_EanOK(wn_wregcliente, tbmp)
                End If
            Catch ex As Exception
                blRetorno = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If blRetorno = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The services answer with a table whose first row holds vf and mensagem. The form closes
        ' only when the confirm succeeds and, if the marketplace is active, its result also
        ' succeeds; otherwise it stays open after the error.
        If tbRetorno.Rows(0).Item("vf") = False Then
            erro_comum(tbRetorno.Rows(0).Item("mensagem"))
        Else
            If stMarketPlace.ativo Then
                If tbRetorno_mp.Rows(0).Item("vf") = False Then
                    erro_comum(tbRetorno_mp.Rows(0).Item("mensagem"))
                    Exit Sub
                End If
            End If
            Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Returns False at the first row of the given color whose trimmed code is blank. For example,
    ''' color 5 with codes "7891234567890" and "" gives False, and a color with no rows gives True.
    ''' </summary>
    Function verifica_todos_ean_cor_ok(wn_codmodelocor As Integer) As Boolean
        verifica_todos_ean_cor_ok = True

        For i As Integer = 0 To tbatribuir_codbarras.Rows.Count - 1
            Dim r = tbatribuir_codbarras.Rows(i)
            If r("cod_modelocor") = wn_codmodelocor Then
                If Trim(r("codEAN")) = "" Then
                    Return False
                End If
            End If
            r = Nothing
        Next
        Return True
    End Function


    ''' <summary>
    ''' Sends the changed rows to the server's duplicate check. Returns False with a message when
    ''' the call throws or the first returned row has vf False; otherwise returns True.
    ''' </summary>
    Function consiste_duplicidade(tbProdutos As DataTable) As Boolean
        Dim tbRetorno As New DataTable()
        Dim blRetorno As Boolean = True
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbRetorno = WebServiceLocal.frmAtribuirEAN_VerificarDuplicidade(wn_wregcliente, tbProdutos)
            Catch ex As Exception
                blRetorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbRetorno = ws.frmAtribuirEAN_VerificarDuplicidade(wn_wregcliente, tbProdutos)
            Catch ex As Exception
                blRetorno = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If blRetorno = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        If tbRetorno.Rows(0).Item("vf") = False Then
            mensagem("Atenção!", tbRetorno.Rows(0).Item("mensagem"))
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Only the grid is cleared; nothing is saved until the save button runs.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        If confirma("Limpar", "Pode limpar códigos EAN ?") = False Then Exit Sub
        For i As Integer = 0 To tbatribuir_codbarras.Rows.Count - 1
            Dim r = tbatribuir_codbarras.Rows(i)
            r("codEAN") = ""
            r = Nothing
        Next
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        If linha_valida(GridView1) = False Then Exit Sub
        If txtEAN.Text = "" Then Exit Sub
        ' The text goes through tira_ultimo_enter twice before its lines are counted, so that
        ' result decides the comparison below.
        txtEAN.Text = tira_ultimo_enter(txtEAN.Text)
        txtEAN.Text = tira_ultimo_enter(txtEAN.Text)
        Dim wn_qtd_ean As Integer = 0
        Dim wn_qtd_prod_mesma_cor As Integer = 0
        Dim i, t As Integer
        ' The grid row number is used directly as a table index, which relies on the grid showing
        ' rows in table order.
        Dim wn_linha As Integer = wn_linhadev(GridView1)
        Dim wc_cor As String = CStr(tbatribuir_codbarras.Rows(wn_linha)("cor_aux"))
        For i = wn_linha To tbatribuir_codbarras.Rows.Count - 1
            Dim r = tbatribuir_codbarras.Rows(i)
            If r("cor_aux") = wc_cor Then
                wn_qtd_prod_mesma_cor += 1
            Else
                Exit For
            End If
            r = Nothing
        Next
        wn_qtd_ean = CInt(txtEAN.Lines.Count)
        If wn_qtd_prod_mesma_cor <> wn_qtd_ean Then
            mensagem("Atenção!", "Você deve informar a lista de EANs com a mesma quantidade da lista de produtos de uma única cor.")
            Exit Sub
        End If
        t = 0
        For i = wn_linha To tbatribuir_codbarras.Rows.Count - 1
            Dim r = tbatribuir_codbarras.Rows(i)
            If r("cor_aux") <> wc_cor Then Exit For
            r("codEAN") = txtEAN.Lines(t)
            t += 1
            r = Nothing
        Next
        txtEAN.Text = ""
        ' AcceptChanges does not hide these edits from saving, which compares against tbInicial
        ' rather than row state.
        tbatribuir_codbarras.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Same as the color-run paste, but the line count must equal the whole table's row count, and
    ''' line i is written to row i.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        If linha_valida(GridView1) = False Then Exit Sub
        If txtEAN.Text = "" Then Exit Sub
        txtEAN.Text = tira_ultimo_enter(txtEAN.Text)
        txtEAN.Text = tira_ultimo_enter(txtEAN.Text)

        Dim wn_qtd_ean As Integer = 0
        Dim wn_qtd_total As Integer = 0
        wn_qtd_ean = CInt(txtEAN.Lines.Count)
        wn_qtd_total = tbatribuir_codbarras.Rows.Count
        If wn_qtd_total <> wn_qtd_ean Then
            mensagem("Atenção!", "Você deve informar a lista de EANs com a mesma quantidade da lista de produtos.")
            Exit Sub
        End If
        For i As Integer = 0 To tbatribuir_codbarras.Rows.Count - 1
            Dim r = tbatribuir_codbarras.Rows(i)
            r("codEAN") = txtEAN.Lines(i)
            r = Nothing
        Next
        txtEAN.Text = ""
        tbatribuir_codbarras.AcceptChanges()
    End Sub

End Class
