' Screens bound to the typed DataSets (dsPagar, dsVenda, dsCadastros), through their own load and filter routines against the SQL Server stand-in.
Imports System.Data.SqlClient
Imports LordaNor

''' <summary>
''' Forms are created directly, with no ribbon, against the direct connection set in the
''' constructor.
''' </summary>
Public Class DataSetsTests

    Public Sub New()
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wn_wregcliente = 2026570
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
        ' User type 1, read by the screens on load.
        VariaveisPublicas.stUsuario.cod_tipo = 1
        ' The program reads its dates as written in Brazil (dd/MM/yyyy).
        System.Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
    End Sub

    ' Runs one statement with its values as parameters @p0, @p1...
    Private Sub gravar(ByVal wc_sql As String, ByVal ParamArray valores() As Object)
        ' Each statement opens its own connection, apart from the program's routines.
        Using cn As New SqlConnection(VariaveisPublicas.wc_cnDireta)
            cn.Open()
            Using cmd As New SqlCommand(wc_sql, cn)
                For i = 0 To valores.Length - 1
                    ' Parameters are named p0, p1 and so on in argument order. AddWithValue takes
                    ' each type from its value, so Today is sent as a date.
                    cmd.Parameters.AddWithValue("p" & i, valores(i))
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Highest code of the table, read through the program's routine right after an insert, as that
    ''' row's code.
    ''' </summary>
    Private Function codigo(ByVal wc_tabela As String) As Integer
        Return WebServiceLocal.carrega_cadastro_query(1, "select max(codigo) from " & wc_tabela).Rows(0)(0)
    End Function

    ' A row of a table keyed by a given code, when that code is not there yet.
    Private Sub cadastro(ByVal wc_tabela As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String)
        ' Reruns keep an existing row, description included, instead of failing on the duplicate
        ' key.
        gravar("if not exists (select codigo from " & wc_tabela & " where codigo=@p0) insert into " & wc_tabela & " (codigo,descricao) values (@p0,@p1)", wn_codigo, wc_descricao)
    End Sub

    ' The row handle of the grid row whose column holds the value, or -1.
    Private Function linha(ByVal gv As DevExpress.XtraGrid.Views.Grid.GridView, ByVal wc_coluna As String, ByVal valor As Object) As Integer
        ' Walks handles 0 to RowCount − 1 in display order. Equals compares boxed values, so an
        ' Integer cell matches only an Integer value.
        For i = 0 To gv.RowCount - 1
            If Equals(gv.GetRowCellValue(i, wc_coluna), valor) Then Return i
        Next
        Return -1
    End Function

    <Fact>
    Public Sub Contas_a_pagar_filtra_titulo_do_mes_no_grid()
        ' The title below uses local 1 and account 1, so both rows must exist.
        cadastro("cp_localtitulo", 1, "GERAL")
        cadastro("cp_contacorrente", 1, "CAIXA")
        gravar("insert into fornecedor (fantasia,razao) values (@p0,@p0)", "FORN DS")
        Dim wn_fornecedor = codigo("fornecedor")
        gravar("insert into cp_ccusto (descricao,ativo,cod_loja) values (@p0,1,1)", "CCUSTO DS")
        Dim wn_ccusto = codigo("cp_ccusto")
        ' ordem is the next after the current highest, 1 on an empty table.
        gravar("insert into cp_grupo (descricao,ativo,ordem) values (@p0,1,(select isnull(max(ordem),0)+1 from cp_grupo))", "GRUPO DS")
        Dim wn_grupo = codigo("cp_grupo")
        gravar("insert into cp_subgrupo (descricao,cod_grupo,ativo,incidencia) values (@p0,@p1,1,0)", "SUBGRUPO DS", wn_grupo)
        Dim wn_subgrupo = codigo("cp_subgrupo")
        ' The note is dated today and its title falls due today, inside the current-month filter.
        gravar("insert into cp_nota (nota,cod_fornecedor,cod_ccusto,cod_grupo,cod_subgrupo,dtemissao,vlbruto,vldesconto,vlliquido) values (@p0,@p1,@p2,@p3,@p4,@p5,150,0,150)",
               "NOTA DS", wn_fornecedor, wn_ccusto, wn_grupo, wn_subgrupo, Today)
        Dim wn_nota = codigo("cp_nota")
        Dim wc_titulo As String = "DS" & Format(Now, "HHmmssfff")
        gravar("insert into cp_titulo (cod_nota,titulo,cod_local,cod_status,cod_cc,dtvencimento,vloriginal,vldesconto,vljuros,nparcela) values (@p0,@p1,1,1,1,@p2,150,0,0,1)",
               wn_nota, wc_titulo, Today)

        Dim frm As New frmTitulo_Pagar
        frm.Show()
        Try
            ' The load leaves the due-date filter on the current month; the search fills the grid.
            frm.SimpleButton5.PerformClick()
            Dim wn_linha = linha(frm.GridView1, "titulo", wc_titulo)
            ' −1 means the title is absent from the grid.
            Assert.True(wn_linha >= 0)
            Assert.Equal("FORN DS", frm.GridView1.GetRowCellValue(wn_linha, "fornecedor_descricao"))
            Assert.Equal("GERAL", frm.GridView1.GetRowCellValue(wn_linha, "localtitulo_descricao"))
            Assert.Equal(150D, CDec(frm.GridView1.GetRowCellValue(wn_linha, "vloriginal")))
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Formas_de_pagamento_listadas_no_grid()
        ' The payment row below points at group 1 and administrator 1.
        cadastro("venda_pagtogrupo", 1, "DINHEIRO")
        cadastro("co_adm", 1, "ADM DS")
        ' Unique only to the second, which keeps descriptions apart between runs.
        Dim wc_descricao As String = "PAGTO DS " & Format(Now, "HHmmss")
        gravar("insert into venda_pagto (descricao,cod_grupo,cod_adm,controleativo) values (@p0,1,1,0)", wc_descricao)

        Dim frm As New frmVendaPagto
        frm.Show()
        Try
            ' Showing the form loads the grid, with no search to click.
            Dim wn_linha = linha(frm.GridView1, "descricao", wc_descricao)
            Assert.True(wn_linha >= 0)
            Assert.Equal(1, CInt(frm.GridView1.GetRowCellValue(wn_linha, "cod_grupo")))
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Lista_de_lojas_mostra_a_loja_no_grid()
        Dim wc_fantasia As String = "LJ" & Format(Now, "HHmmss")
        gravar("insert into loja (fantasia,razao,siglaloja,ativo,ativoretaguarda,inventario_inicial) values (@p0,@p1,@p2,1,1,0)", wc_fantasia, "LOJA DATASETS", "DS")
        Dim wn_loja = codigo("loja")

        ' frmLojas reads stLoja.selecionar when created, so the flag is cleared first.
        stLoja.selecionar = False
        Dim frm As New frmLojas
        frm.Show()
        Try
            Dim wn_linha = linha(frm.GridView1, "codigo", wn_loja)
            Assert.True(wn_linha >= 0)
            Assert.Equal(wc_fantasia, frm.GridView1.GetRowCellValue(wn_linha, "fantasia"))
            Assert.Equal("DS", frm.GridView1.GetRowCellValue(wn_linha, "siglaloja"))
            ' Grid and table hold the same number of rows, so no filter hides any store.
            Assert.Equal(frm.tbLoja.Rows.Count, frm.GridView1.RowCount)
        Finally
            frm.Dispose()
        End Try
    End Sub

End Class
