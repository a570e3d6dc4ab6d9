' Promotions (Programação de Promoções, Programação com Brinde): their screens' own save and authorization code against the SQL Server stand-in.
Imports LordaNor

''' <summary>
''' Each test marks its names with the time in HHmmssfff, so it can read back its own rows by
''' description. Rows are written with consulta or through WebServiceLocal and the promotion
''' screens.
''' </summary>
Public Class PromocoesTests

    ''' <summary>
    ''' Besides the culture, access, client, connection and user set for every test, it sets the
    ''' shared form width and height to 1280 by 800 before any screen is created.
    ''' </summary>
    Public Sub New()
        System.Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wn_wregcliente = 2026570
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
        VariaveisPublicas.stUsuario.codigo = 1
        VariaveisPublicas.wn_widthform = 1280
        VariaveisPublicas.wn_heightform = 800
    End Sub

    Private Function consulta(wc_sql As String) As DataTable
        ' Runs SQL with client number 1, while the frmPR_ service calls below are given 2026570.
        Return WebServiceLocal.carrega_cadastro_query(1, wc_sql)
    End Function

    ''' <summary>
    ''' A one-row table for store 1, passed as the stores of a promotion to both save calls.
    ''' </summary>
    Private Function lojas() As DataTable
        Dim tb As New DataTable("lojas")
        tb.Columns.Add("cod_loja", GetType(Integer))
        tb.Rows.Add(1)
        Return tb
    End Function

    ' The stores saved with the discounts let the promotion be authorized.
    <Fact>
    Public Sub Promocao_com_descontos_e_loja_autorizada()
        Dim wc_nome As String = "PROMO " & Format(Now, "HHmmssfff")
        ' A header of type 1 with status 1. Its code is read back by the stamped description.
        consulta("insert into pr_cabec (descricao, dtinicio, dtfinal, dtcriacao, cod_status, cod_usuario, cod_tipo) values ('" & wc_nome & "', '2026-12-01', '2026-12-31', '2026-12-01', 1, 1, 1)")
        Dim wn_cabec As Integer = consulta("select codigo from pr_cabec where descricao='" & wc_nome & "'").Rows(0)("codigo")
        Dim tbItens As New DataTable("itens")
        tbItens.Columns.Add("cod_marca", GetType(Integer))
        tbItens.Columns.Add("cod_categoria", GetType(Integer))
        tbItens.Columns.Add("desconto", GetType(Single))
        tbItens.Columns.Add("ordem", GetType(Integer))
        ' One discount line of 15 with brand and category left null, in order 1.
        tbItens.Rows.Add(DBNull.Value, DBNull.Value, 15, 1)
        ' The service answers with a table whose first row's "vf" column holds its success flag.
        Assert.True(WebServiceLocal.frmPR_SalvarTipo1(2026570, wn_cabec, tbItens, lojas()).Rows(0)("vf"))
        Using frm As New frmPR_MarcaCategoria
            Assert.True(frm.Promocao_tem_conteudo(wn_cabec))
        End Using
        Assert.True(WebServiceLocal.frmPR_aprovarpromocao(2026570, wn_cabec).Rows(0)("vf"))
        ' Approval moves the header's status from 1 to 2.
        Assert.Equal(2, consulta("select cod_status from pr_cabec where codigo=" & wn_cabec).Rows(0)("cod_status"))
    End Sub

    ' A new gift promotion is listed by Programação com Brinde, not by Programação de Promoções; with its store it can be authorized.
    <Fact>
    Public Sub Promocao_com_brinde_nova_listada_e_com_loja()
        Dim wc_nome As String = "BRINDE " & Format(Now, "HHmmssfff")
        Using frm As New frmPR_CriarPromocaoBrinde
            frm.txtDescricao.Text = wc_nome
            frm.dtInicio.DateTime = Today
            frm.dtFinal.DateTime = Today.AddDays(30)
            Assert.True(frm.gravar())
        End Using
        ' The new promotion is found in the gift list by its description, while the direct query
        ' on pr_cabec returns no row for that name.
        Dim tb As DataTable = WebServiceLocal.frmPRBrinde_carregarpromocoes(2026570, True, 0, 0)
        Dim wn_cabec As Integer = tb.Select("descricao='" & wc_nome & "'")(0)("codigo")
        Assert.Equal(0, consulta("select codigo from pr_cabec where descricao='" & wc_nome & "'").Rows.Count)
        ' An empty models table with the four columns the gift save reads; cod_modelo is Integer
        ' and the price columns are Single.
        Dim tbModelos As New DataTable("modelos")
        For Each wc In {"cod_modelo", "precopadrao", "desconto_v", "precoliquido"}
            tbModelos.Columns.Add(wc, If(wc = "cod_modelo", GetType(Integer), GetType(Single)))
        Next
        Assert.True(WebServiceLocal.frmPR_SalvarTipo2Brinde(2026570, wn_cabec, tbModelos, lojas()).Rows(0)("vf"))
        Using frm As New frmPR_Brinde
            Assert.True(frm.Promocao_tem_conteudo(wn_cabec))
        End Using
    End Sub

    ' Incluir Todos Produtos lists a model with two colours priced above the price given once.
    <Fact>
    Public Sub Todos_os_produtos_listam_o_modelo_de_duas_cores_uma_vez()
        Dim wc_nome As String = "PROMO " & Format(Now, "HHmmssfff")
        consulta("insert into pr_cabec (descricao, dtinicio, dtfinal, dtcriacao, cod_status, cod_usuario, cod_tipo) values ('" & wc_nome & "', '2026-12-01', '2026-12-31', '2026-12-01', 1, 1, 2)")
        ' The promotion code and edit mode go into stPromocao before frmPR_EditarLista is created.
        VariaveisPublicas.stPromocao.codcabec = consulta("select codigo from pr_cabec where descricao='" & wc_nome & "'").Rows(0)("codigo")
        VariaveisPublicas.stPromocao.sovisualizar = False
        consulta("insert into modelo (descricao, cod_marca, cod_grupo, cod_genero, cod_categoria, ativo) values ('MODELO DUAS CORES', 1, 1, 1, 1, 1)")
        Dim wn_modelo As Integer = consulta("select max(codigo) as c from modelo").Rows(0)("c")
        ' Two colours of one model, priced 99001 and 99002, both above the 99000 typed into the
        ' price dialog.
        consulta("insert into modelo_cor (cod_modelo, cod_cor, cor_aux, precocusto, precovenda) values (" & wn_modelo & ", 1, 'PRETO', 10, 99001)")
        consulta("insert into modelo_cor (cod_modelo, cod_cor, cor_aux, precocusto, precovenda) values (" & wn_modelo & ", 1, 'AZUL', 10, 99002)")
        ' Both the timer and the form are in the Using, so both are disposed. The timer answers
        ' every frmPR_InformarPreco with 99000.
        Using tm As New Windows.Forms.Timer With {.Interval = 200}, frm As New frmPR_EditarLista
            AddHandler tm.Tick, Sub()
                                    For Each p In Windows.Forms.Application.OpenForms.OfType(Of frmPR_InformarPreco).ToList()
                                        p.CalcEdit1.Value = 99000
                                        p.SimpleButton1.PerformClick()
                                    Next
                                End Sub
            tm.Start()
            frm.Show()
            ' The link's handler is private, so it is invoked through reflection with Nothing for
            ' the sender and the arguments. It runs synchronously while the timer answers its
            ' price dialogs.
            frm.GetType().GetMethod("navIncluirTodosProdutos_LinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm, {Nothing, Nothing})
            ' Exactly one row for the model, although it has two qualifying colours.
            Assert.Equal(1, frm.dsPromo.Tables("pr_modelos").Select("cod_modelo=" & wn_modelo).Length)
        End Using
    End Sub

    ' The gift list's model search shows the average markup of the stock: its sale value over its cost.
    <Fact>
    Public Sub Modelos_da_lista_mostram_markup_medio_do_estoque()
        Dim wc_marca As String = "MARCA MARKUP " & Format(Now, "HHmmssfff")
        consulta("insert into marca (descricao) values ('" & wc_marca & "')")
        Dim wn_marca As Integer = consulta("select codigo from marca where descricao='" & wc_marca & "'").Rows(0)("codigo")
        consulta("insert into modelo (descricao, cod_marca, cod_grupo, cod_genero, cod_categoria) values ('MODELO MARKUP', " & wn_marca & ", 1, 1, 1)")
        Dim wn_modelo As Integer = consulta("select max(codigo) as c from modelo").Rows(0)("c")
        ' Cost 10 and sale 25 per unit. With 2 units in stock, the sale value is 50 over a cost of
        ' 20, which gives the 2.5 asserted below.
        consulta("insert into modelo_cor (cod_modelo, cod_cor, cor_aux, precocusto, precovenda) values (" & wn_modelo & ", 1, 'PRETO', 10, 25)")
        consulta("insert into produto (cod_modelocor, cod_tamanho) values (" & consulta("select max(codigo) as c from modelo_cor").Rows(0)("c") & ", 1)")
        consulta("insert into estoque (cod_loja, cod_produto, cod_modelo, qtde) values (1, " & consulta("select max(codigo) as c from produto").Rows(0)("c") & ", " & wn_modelo & ", 2)")
        ' User type 1 is set before frmPR_ModelosEstoque is created.
        VariaveisPublicas.stUsuario.cod_tipo = 1
        Using tm As New Windows.Forms.Timer With {.Interval = 200}, frm As New frmPR_ModelosEstoque
            ' Acknowledges any message the search raises, so the test does not block on it.
            AddHandler tm.Tick, Sub() Windows.Forms.Application.OpenForms.OfType(Of frmMensagem).ToList().ForEach(Sub(m) m.cmdOk.PerformClick())
            tm.Start()
            frm.Show()
            ' Filters by brand through optMarca, picks the brand just created, sets the store
            ' option to 2 and runs the search.
            frm.optMarca.EditValue = 1
            frm.LookUpEdit1.EditValue = wn_marca
            frm.optLoja.EditValue = 2
            frm.SimpleButton5.PerformClick()
            ' The pt-BR culture prints 2.5 as "2,50".
            Assert.Equal("2,50", frm.lblMarkupMedio.Text)
        End Using
    End Sub

End Class
