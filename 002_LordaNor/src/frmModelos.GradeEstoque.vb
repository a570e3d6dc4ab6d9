' Deletes a model's colour variants and sizes through the server, and builds the rows of the
' stock-shortage report held in DsImpressao.relatorio_faltas. Each deletion follows the same path:
' load the affected products, stop if produto_utilizado_lista objects, ask the user to confirm,
' then send the delete request. When wc_tipoacesso is "D" the request goes to WebServiceLocal;
' otherwise it goes to a SOAP client built by criar_obj_web. For the report, preencher_grid writes
' one row per model, using paired size columns tN/eN and a closing "TOT" column.
' apagar_produtos_estoque_zero then prunes rows, and criar_tabela_total followed by
' carregar_linha_total appends a grand-total row.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils

Partial Public Class frmModelos
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True only when the server confirms the deletion. Returns False on a load failure, a
    ''' used product, user cancellation, a connection error or a refusal reported by the server, and
    ''' shows a message for every case except cancellation.
    ''' </summary>
    Public Function excluir_modelocor(wn_codigo As Integer, wc_descricao As String) As Boolean
        Dim tbVazia As New DataTable("produto")
        Dim wvf As Boolean
        Dim tb As DataTable

        Try
            ' The products whose cod_modelocor equals wn_codigo are loaded first. The same table
            ' is later passed to the delete call, so the server receives exactly the rows that
            ' were checked.
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbVazia = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "produto", "produto.codigo", "", "", "cod_modelocor", wn_codigo)
            Else
                Dim wws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wws = criar_obj_web(0)
                tbVazia = wws.carrega_cadastro_padrao_int_2order(wn_wregcliente, "produto", "produto.codigo", "", "", "cod_modelocor", wn_codigo)
            End If
            fechar_aguardando()
            ' An exception leaves this method here after closing the wait indicator. The indicator
            ' is also closed on the normal path, so it never stays open.
            If tb_Vazia(tbVazia) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

        ' produto_utilizado_lista gets a veto before the user is asked to confirm. A True result
        ' aborts without a delete request.
        If produto_utilizado_lista(tbVazia) Then
            Return False
        End If

        If Not confirma("Excluir", "Confirma a exclusão da cor " + wc_descricao + " ?") Then
            Return False
        End If

        'excluir modelo e enviar elas para o servidor.
        wvf = True
        ' wvf separates a transport failure (exception, reported as a connection problem) from a
        ' refusal returned by the server in the result table.
        tb = New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = WebServiceLocal.frmModelos_excluir_modelocor(wn_wregcliente, wn_codigo, tbVazia, dsTabelas.Tables("lojas"))
            Catch ex As Exception
                wvf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wws = criar_obj_web(0)
                tb = wws.frmModelos_excluir_modelocor(wn_wregcliente, wn_codigo, tbVazia, dsTabelas.Tables("lojas"))
            Catch ex As Exception
                wvf = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If wvf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' The server answers with a table whose first row carries a boolean "vf" and a "mensagem"
        ' text. When vf is false, that text is shown as the error.
        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))
            Return False
        End If

        Return True
    End Function
    ''' <summary>
    ''' Works like excluir_modelocor, but selects products by model and size instead of by colour
    ''' variant. It also sends the model's colour variants to the server along with the products.
    ''' </summary>
    Public Function excluir_tamanho(wn_codmodelo As Integer, wn_codtamanho As Integer, wc_descricao As String) As Boolean
        Dim tbVazia As New DataTable("tabelas")
        Dim tbVazia_c As New DataTable("campos")
        Dim tbVazia_j As New DataTable("join")
        Dim tbVazia_w As New DataTable("where")
        Dim tbVazia_o As New DataTable("order")
        Dim tbVazia_g As New DataTable("group")
        Dim tbVazia2 As New DataTable("tabelas2")
        Dim tbVazia_c2 As New DataTable("campos2")
        Dim tbVazia_j2 As New DataTable("join2")
        Dim tbVazia_w2 As New DataTable("where2")
        Dim tbVazia_o2 As New DataTable("order2")
        Dim tbVazia_g2 As New DataTable("group2")

        ' The first query description selects produto.codigo, joining produto to modelo_cor and
        ' modelo, filtered by modelo.codigo = wn_codmodelo and produto.cod_tamanho =
        ' wn_codtamanho.
        tabelas_SELECT_criar(tbVazia, tbVazia_c, tbVazia_j, tbVazia_w, tbVazia_o, tbVazia_g)
        tabelas_SELECT_inserirtabela(tbVazia, "produto", "produto", 0)
        tabelas_SELECT_inserircampos(tbVazia_c, "produto", "produto.codigo")
        tabelas_SELECT_inserirjoin(tbVazia_j, "produto", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(tbVazia_j, "produto", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirwhere(tbVazia_w, "produto", "modelo.codigo", "Int", wn_codmodelo, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(tbVazia_w, "produto", "produto.cod_tamanho", "Int", wn_codtamanho, Today, "", 0, False, "=")
        ' The second description lists every modelo_cor.codigo of the model, regardless of size.
        ' Only the product result is checked for emptiness and passed to produto_utilizado_lista.
        tabelas_SELECT_criar(tbVazia2, tbVazia_c2, tbVazia_j2, tbVazia_w2, tbVazia_o2, tbVazia_g2)
        tabelas_SELECT_inserirtabela(tbVazia2, "modelo_cor", "modelo_cor", 0)
        tabelas_SELECT_inserircampos(tbVazia_c2, "modelo_cor", "modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(tbVazia_j2, "modelo_cor", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirwhere(tbVazia_w2, "modelo_cor", "modelo_cor.cod_modelo", "Int", wn_codmodelo, Today, "", 0, False, "=")
        Dim tb_produto As New DataTable("produto")
        Dim tbModeloCor As New DataTable("modelo_cor")

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' select_tabelas_padrao_unica receives the where table before the join table,
                ' which is a different order from the one used by tabelas_SELECT_criar. Keep this
                ' order when editing the calls.
                tb_produto = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbVazia, tbVazia_c, tbVazia_w, tbVazia_j, tbVazia_o, tbVazia_g)
                tbModeloCor = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbVazia2, tbVazia_c2, tbVazia_w2, tbVazia_j2, tbVazia_o2, tbVazia_g2)
            Else
                Dim wws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wws = criar_obj_web(0)
                tb_produto = wws.select_tabelas_padrao_unica(wn_wregcliente, tbVazia, tbVazia_c, tbVazia_w, tbVazia_j, tbVazia_o, tbVazia_g)
                tbModeloCor = wws.select_tabelas_padrao_unica(wn_wregcliente, tbVazia2, tbVazia_c2, tbVazia_w2, tbVazia_j2, tbVazia_o2, tbVazia_g2)
            End If

            fechar_aguardando()
            If tb_Vazia(tb_produto) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

        ' Only the products of this model and size are checked for use. The colour-variant list is
        ' sent unchecked.
        If produto_utilizado_lista(tb_produto) Then
            Return False
        End If

        If Not confirma("Excluir", "Confirma a exclusão do tamanho " + wc_descricao + " ?") Then
            Return False
        End If

        'excluir modelo e enviar elas para o servidor.
        Dim wvf As Boolean = True
        Dim tb As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = WebServiceLocal.frmModelos_excluir_tamanho(wn_wregcliente, tb_produto, dsTabelas.Tables("lojas"), tbModeloCor)
            Catch ex As Exception
                wvf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wws = criar_obj_web(0)
                tb = wws.frmModelos_excluir_tamanho(wn_wregcliente, tb_produto, dsTabelas.Tables("lojas"), tbModeloCor)
            Catch ex As Exception
                wvf = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If wvf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' The result table has the same contract as in excluir_modelocor: row 0 holds "vf" and
        ' "mensagem".
        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))
            Return False
        End If

        Return True
    End Function
    ''' <summary>
    ''' Linear search of tbEstoque that returns the "quantidade" of the first row matching the code
    ''' and size, or 0 when no row matches. With stProduto.faltasCor = 1 the code is matched against
    ''' "codmodelocor", otherwise against "codmodelo", so the caller must pass the matching kind of
    ''' code.
    ''' </summary>
    Public Function busca_estoque(wn_codigo As Integer, wn_codtamanho As Integer, tbEstoque As DataTable) As Integer
        Dim i As Integer
        busca_estoque = 0
        Dim wc As DataRow
        Dim wSelect As String

        If stProduto.faltasCor = 1 Then
            wSelect = "codmodelocor"
        Else
            wSelect = "codmodelo"
        End If

        For i = 0 To tbEstoque.Rows.Count - 1
            wc = tbEstoque.Rows(i)

            If wc(wSelect) = wn_codigo And wc("codtamanho") = wn_codtamanho Then
                busca_estoque = wc("quantidade")
                Exit For
            End If
            wc = Nothing
        Next
    End Function
    ''' <summary>
    ''' Clears the report table and adds one row per tbModelos entry. Each size of the model goes
    ''' into columns t1/e1, t2/e2 and so on, and a "TOT" column follows the last size. tbTamanhos is
    ''' expected to hold each model's sizes in consecutive rows.
    ''' </summary>
    Public Function preencher_grid(tbModelos As DataTable, tbTamanhos As DataTable, tbEstoque As DataTable) As Boolean
        DsImpressao.relatorio_faltas.Rows.Clear()
        ' wn_totalgeralrelatoriofaltas is only added to here, never reset, so it keeps growing
        ' across calls unless the caller zeroes it.
        Dim i, y, mult, tam_existe, linha, qtd_tamanhos_modelo_estoque, indicecampo, wn_codigocor As Integer

        For i = 0 To tbModelos.Rows.Count - 1

            DsImpressao.relatorio_faltas.Rows.Add()
            ' linha is the index of the row just added. preenche_tamanho_estoque and
            ' preenche_total address the row by this index.
            linha = DsImpressao.relatorio_faltas.Rows.Count - 1

            Dim wc As DataRow = DsImpressao.relatorio_faltas.Rows(linha)
            qtd_tamanhos_modelo_estoque = 0

            wc("marca") = tbModelos.Rows(i)("descricao_marca")
            wc("genero") = tbModelos.Rows(i)("descricao_genero")
            wc("categoria") = tbModelos.Rows(i)("descricao_categoria")
            wc("descricao") = tbModelos.Rows(i)("descricao_modelo")

            ' cor_aux carries the colour only when the report is split by colour. Otherwise it is
            ' blank and stock is keyed by model.
            If stProduto.faltasCor = 1 Then
                wc("cor_aux") = tbModelos.Rows(i)("cor_aux")
            Else
                wc("cor_aux") = ""
            End If

            ' tam_existe is -1 before any size of this model has been seen, 0 while inside the
            ' model's block of sizes, and 1 once a size of another model follows that block.
            tam_existe = -1
            indicecampo = 0
            qtd_tamanhos_modelo_estoque = 0
            Dim wencontrado As Boolean = False
            For y = 0 To tbTamanhos.Rows.Count - 1
                ' The total is written at the start of the iteration after the block ends.
                ' Example: tbTamanhos codmodelo 5,5,7,7 for model 5 gives sizes in columns 1 and
                ' 2, y=2 sets tam_existe to 1, and y=3 writes TOT in t3/e3 and exits.
                If tam_existe = 1 Then
                    indicecampo = indicecampo + 1
                    preenche_total(linha, qtd_tamanhos_modelo_estoque, indicecampo)
                    wn_totalgeralrelatoriofaltas = wn_totalgeralrelatoriofaltas + qtd_tamanhos_modelo_estoque
                    wencontrado = True
                    Exit For
                End If
                If tbModelos.Rows(i)("codmodelo") = tbTamanhos.Rows(y)("codmodelo") Then

                    tam_existe = 0
                    indicecampo = indicecampo + 1
                    If stProduto.faltasCor = 1 Then
                        wn_codigocor = tbModelos.Rows(i)("codmodelocor")
                    Else
                        wn_codigocor = tbModelos.Rows(i)("codmodelo")
                    End If
                    qtd_tamanhos_modelo_estoque = qtd_tamanhos_modelo_estoque + preenche_tamanho_estoque(linha, indicecampo, tbTamanhos.Rows(y)("descricao_tamanho"), tbTamanhos.Rows(y)("codtamanho"), wn_codigocor, tbEstoque)
                Else
                    ' A non-matching row before the block is reached leaves tam_existe at -1, so
                    ' earlier models' sizes are skipped.
                    If tam_existe = 0 Then
                        tam_existe = 1
                    End If
                End If
            Next
            ' Covers the cases where the loop ends without the early exit: the block reaches the
            ' last row, the mismatch is the last row, or no size matched. In the last case TOT
            ' with 0 lands in column 1.
            If wencontrado = False Then
                indicecampo = indicecampo + 1
                preenche_total(linha, qtd_tamanhos_modelo_estoque, indicecampo)
                wn_totalgeralrelatoriofaltas = wn_totalgeralrelatoriofaltas + qtd_tamanhos_modelo_estoque
            End If
            wc = Nothing
        Next
        Return True
    End Function
    ''' <summary>
    ''' Fills column tN with the size description and eN with its stock, where N is wn_indicecampo.
    ''' Returns the stock so the caller can sum the row total.
    ''' </summary>
    Public Function preenche_tamanho_estoque(wn_linha As Integer, wn_indicecampo As Integer, wc_descricaotamanho As String, wn_codtamanho As Integer, wn_codigo As Integer, tbEstoque As DataTable) As Integer
        Dim wn_estoque As Integer
        wn_estoque = 0
        Dim wcDC As String = "t" + wn_indicecampo.ToString
        Dim wcDQ As String = "e" + wn_indicecampo.ToString
        Dim wc As DataRow = DsImpressao.relatorio_faltas.Rows(wn_linha)
        wn_estoque = busca_estoque(wn_codigo, wn_codtamanho, tbEstoque)
        wc(wcDC) = wc_descricaotamanho
        ' Zero stock is stored as DBNull so the report cell stays blank. The returned value is
        ' still 0 and does not affect the total.
        If wn_estoque = 0 Then
            wc(wcDQ) = DBNull.Value
        Else
            wc(wcDQ) = wn_estoque
        End If
        wc = Nothing
        Return wn_estoque
    End Function
    ''' <summary>
    ''' Marks the column after the last size with "TOT" and the row's summed quantity. Unlike the
    ''' size cells, this cell keeps a 0 rather than DBNull.
    ''' </summary>
    Public Function preenche_total(wn_linha As Integer, wn_qtd As Integer, wn_indicecampo As Integer) As Boolean
        Dim wcDC As String = "t" + wn_indicecampo.ToString
        Dim wcDQ As String = "e" + wn_indicecampo.ToString
        Dim wc As DataRow = DsImpressao.relatorio_faltas.Rows(wn_linha)

        wc(wcDC) = "TOT"
        wc(wcDQ) = wn_qtd
        wc = Nothing

        Return True
    End Function
    ''' <summary>
    ''' Removes report rows with nothing to show. With stProduto.faltasOrienta = 0 only column e24
    ''' decides; otherwise every stock column must be zero or empty.
    ''' </summary>
    Public Function apagar_produtos_estoque_zero() As Boolean
        Dim i As Integer
        ' Iterating from the end keeps the indices of rows not yet visited valid. This matters
        ' because verifica_todas_colunas_zero reads the row by index.
        For i = DsImpressao.relatorio_faltas.Rows.Count - 1 To 0 Step -1
            Dim wc As DataRow = DsImpressao.relatorio_faltas.Rows(i)
            If stProduto.faltasOrienta = 0 Then
                If wc("e24") = 0 Then
                    wc.Delete()
                End If
            Else
                If verifica_todas_colunas_zero(i) Then
                    wc.Delete()
                End If
            End If

            wc = Nothing
        Next
        ' Delete only marks rows. AcceptChanges physically removes them, so the table's row count
        ' changes only here.
        DsImpressao.relatorio_faltas.AcceptChanges()

        Return True
    End Function
    ''' <summary>
    ''' Converts a cell value to Integer, treating DBNull as 0. Any other value goes through Visual
    ''' Basic's implicit conversion.
    ''' </summary>
    Public Function intValido(wo_valor As Object) As Integer
        intValido = 0
        If Not IsDBNull(wo_valor) Then
            intValido = wo_valor
        End If
        Return intValido
    End Function
    ''' <summary>
    ''' Returns False as soon as any stock column holds a non-zero value. Blank cells count as zero
    ''' through intValido.
    ''' </summary>
    Public Function verifica_todas_colunas_zero(wn_linha As Integer) As Boolean
        Dim wr As DataRow = DsImpressao.relatorio_faltas.Rows(wn_linha)

        verifica_todas_colunas_zero = True

        If intValido(wr("e1")) <> 0 Then
            Return False
        End If
        If intValido(wr("e2")) <> 0 Then
            Return False
        End If
        If intValido(wr("e3")) <> 0 Then
            Return False
        End If
        If intValido(wr("e4")) <> 0 Then
            Return False
        End If
        If intValido(wr("e5")) <> 0 Then
            Return False
        End If
        If intValido(wr("e6")) <> 0 Then
            Return False
        End If
        If intValido(wr("e7")) <> 0 Then
            Return False
        End If
        If intValido(wr("e8")) <> 0 Then
            Return False
        End If
        If intValido(wr("e9")) <> 0 Then
            Return False
        End If
        If intValido(wr("e10")) <> 0 Then
            Return False
        End If
        If intValido(wr("e11")) <> 0 Then
            Return False
        End If
        If intValido(wr("e12")) <> 0 Then
            Return False
        End If
        If intValido(wr("e13")) <> 0 Then
            Return False
        End If
        If intValido(wr("e14")) <> 0 Then
            Return False
        End If
        If intValido(wr("e15")) <> 0 Then
            Return False
        End If
        If intValido(wr("e16")) <> 0 Then
            Return False
        End If
        If intValido(wr("e17")) <> 0 Then
            Return False
        End If
        If intValido(wr("e18")) <> 0 Then
            Return False
        End If
        If intValido(wr("e19")) <> 0 Then
            Return False
        End If
        If intValido(wr("e20")) <> 0 Then
            Return False
        End If
        If intValido(wr("e21")) <> 0 Then
            Return False
        End If
        If intValido(wr("e22")) <> 0 Then
            Return False
        End If
        If intValido(wr("e23")) <> 0 Then
            Return False
        End If
        If intValido(wr("e24")) <> 0 Then
            Return False
        End If
        If intValido(wr("e25")) <> 0 Then
            Return False
        End If
        If intValido(wr("e2")) <> 0 Then
            Return False
        End If
        wr = Nothing

        Return verifica_todas_colunas_zero
    End Function
    ''' <summary>
    ''' Rebuilds tbTotalGrade from scratch as 24 Int32 columns e1 to e24 with one row set to 0.
    ''' Starting from 0 instead of DBNull lets later additions to these cells work directly.
    ''' </summary>
    Public Function criar_tabela_total() As Boolean
        If tbTotalGrade.Columns.Count <> 0 Then
            tbTotalGrade.Columns.Clear()
        End If
        If tbTotalGrade.Rows.Count <> 0 Then
            tbTotalGrade.Rows.Clear()
        End If
        tbTotalGrade.Columns.Add("e1", GetType(System.Int32))
        tbTotalGrade.Columns.Add("e2", GetType(System.Int32))
        tbTotalGrade.Columns.Add("e3", GetType(System.Int32))
        tbTotalGrade.Columns.Add("e4", GetType(System.Int32))
        tbTotalGrade.Columns.Add("e5", GetType(System.Int32))
        tbTotalGrade.Columns.Add("e6", GetType(System.Int32))
        tbTotalGrade.Columns.Add("e7", GetType(System.Int32))
        tbTotalGrade.Columns.Add("e8", GetType(System.Int32))
        tbTotalGrade.Columns.Add("e9", GetType(System.Int32))
        tbTotalGrade.Columns.Add("e10", GetType(System.Int32))
        tbTotalGrade.Columns.Add("e11", GetType(System.Int32))
        tbTotalGrade.Columns.Add("e12", GetType(System.Int32))
        tbTotalGrade.Columns.Add("e13", GetType(System.Int32))
        tbTotalGrade.Columns.Add("e14", GetType(System.Int32))
        tbTotalGrade.Columns.Add("e15", GetType(System.Int32))
        tbTotalGrade.Columns.Add("e16", GetType(System.Int32))
        tbTotalGrade.Columns.Add("e17", GetType(System.Int32))
        tbTotalGrade.Columns.Add("e18", GetType(System.Int32))
        tbTotalGrade.Columns.Add("e19", GetType(System.Int32))
        tbTotalGrade.Columns.Add("e20", GetType(System.Int32))
        tbTotalGrade.Columns.Add("e21", GetType(System.Int32))
        tbTotalGrade.Columns.Add("e22", GetType(System.Int32))
        tbTotalGrade.Columns.Add("e23", GetType(System.Int32))
        tbTotalGrade.Columns.Add("e24", GetType(System.Int32))

        ' This single row is the one carregar_linha_total reads as Rows(0), so this method must
        ' run first.
        tbTotalGrade.Rows.Add()
        Dim wc As DataRow = tbTotalGrade.Rows(0)
        wc("e1") = 0
        wc("e2") = 0
        wc("e3") = 0
        wc("e4") = 0
        wc("e5") = 0
        wc("e6") = 0
        wc("e7") = 0
        wc("e8") = 0
        wc("e9") = 0
        wc("e10") = 0
        wc("e11") = 0
        wc("e12") = 0
        wc("e13") = 0
        wc("e14") = 0
        wc("e15") = 0
        wc("e16") = 0
        wc("e17") = 0
        wc("e18") = 0
        wc("e19") = 0
        wc("e20") = 0
        wc("e21") = 0
        wc("e22") = 0
        wc("e23") = 0
        wc("e24") = 0
        wc = Nothing

        Return True
    End Function
    ''' <summary>
    ''' Appends a row labelled "Total" in cor_aux to the report, copying e1 to e24 from
    ''' tbTotalGrade's only row.
    ''' </summary>
    Public Function carregar_linha_total() As Boolean
        Dim i As Integer
        ' With the 24 columns made by criar_tabela_total, the loop bound Count - 2 covers e1 to
        ' e23. Zeros in those cells become DBNull so they print blank, the same way
        ' preenche_tamanho_estoque treats zero stock.
        For i = 0 To tbTotalGrade.Columns.Count - 2
            If tbTotalGrade.Rows(0)(i) = 0 Then
                tbTotalGrade.Rows(0)(i) = DBNull.Value
            End If
        Next


        ' The total row is added after the model rows, so it appears last unless the table is
        ' sorted or pruned again afterwards.
        DsImpressao.relatorio_faltas.Rows.Add()
        Dim wc As DataRow = DsImpressao.relatorio_faltas.Rows(DsImpressao.relatorio_faltas.Rows.Count - 1)

        wc("cor_aux") = "Total"
        wc("e1") = tbTotalGrade.Rows(0)("e1")
        wc("e2") = tbTotalGrade.Rows(0)("e2")
        wc("e3") = tbTotalGrade.Rows(0)("e3")
        wc("e4") = tbTotalGrade.Rows(0)("e4")
        wc("e5") = tbTotalGrade.Rows(0)("e5")
        wc("e6") = tbTotalGrade.Rows(0)("e6")
        wc("e7") = tbTotalGrade.Rows(0)("e7")
        wc("e8") = tbTotalGrade.Rows(0)("e8")
        wc("e9") = tbTotalGrade.Rows(0)("e9")
        wc("e10") = tbTotalGrade.Rows(0)("e10")
        wc("e11") = tbTotalGrade.Rows(0)("e11")
        wc("e12") = tbTotalGrade.Rows(0)("e12")
        wc("e13") = tbTotalGrade.Rows(0)("e13")
        wc("e14") = tbTotalGrade.Rows(0)("e14")
        wc("e15") = tbTotalGrade.Rows(0)("e15")
        wc("e16") = tbTotalGrade.Rows(0)("e16")
        wc("e17") = tbTotalGrade.Rows(0)("e17")
        wc("e18") = tbTotalGrade.Rows(0)("e18")
        wc("e19") = tbTotalGrade.Rows(0)("e19")
        wc("e20") = tbTotalGrade.Rows(0)("e20")
        wc("e21") = tbTotalGrade.Rows(0)("e21")
        wc("e22") = tbTotalGrade.Rows(0)("e22")
        wc("e23") = tbTotalGrade.Rows(0)("e23")
        wc("e24") = tbTotalGrade.Rows(0)("e24")

        wc = Nothing

        Return True
    End Function
End Class
