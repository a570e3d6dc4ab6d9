' User access, bill edit, bag items, employee receipt, order with photos and mass client filter, through their screens' own load and save code against the SQL Server stand-in.
Imports LordaNor

Public Class AcessoTituloSacolaReciboTests

    ''' <summary>
    ''' The VariaveisPublicas values are shared module state, so every test instance rebinds the
    ''' culture, access type, client number and direct connection before any screen runs. Under
    ''' pt-BR culture the receipt expects "850,00" with a comma.
    ''' </summary>
    Public Sub New()
        System.Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wn_wregcliente = 2026570
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
        ' The administrator type opens every screen without the per-user button list.
        stUsuario.cod_tipo = 1
    End Sub

    ' Answers Sim/Ok to the program's own dialogs while a command runs.
    Private Function responder_dialogos() As System.Windows.Forms.Timer
        ' The timer keeps ticking until the caller stops it, so each caller stops it in Finally.
        ' Otherwise it would go on answering dialogs raised by later tests.
        Dim tm As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler tm.Tick, Sub()
                                ' ToList takes a snapshot of OpenForms because PerformClick closes
                                ' forms during the loop.
                                For Each frm As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form).ToList()
                                    If TypeOf frm Is frmConfirma Then CType(frm, frmConfirma).cmdSim.PerformClick()
                                    If TypeOf frm Is frmMensagem Then CType(frm, frmMensagem).cmdOk.PerformClick()
                                Next
                            End Sub
        tm.Start()
        Return tm
    End Function

    Private Function sql(wc_query As String) As DataTable
        Return WebServiceLocal.carrega_cadastro_query(1, wc_query)
    End Function

    Private Function ultimo_codigo(wc_tabela As String) As Integer
        ' Reads the new key as max(codigo) right after an insert, which relies on codes growing.
        ' On an empty table the DBNull result cannot be converted to Integer.
        Return sql("select max(codigo) as codigo from " & wc_tabela).Rows(0)("codigo")
    End Function

    ' Focuses the grid row whose column holds the value, as a click on it would.
    Private Sub focar(gv As DevExpress.XtraGrid.Views.Grid.GridView, wc_campo As String, valor As Object)
        ' Walks the row handles from 0 to RowCount-1 and compares with Equals, so the value's type
        ' must match the column's. For example, an Integer 5 does not equal a Long 5.
        For wn_h As Integer = 0 To gv.RowCount - 1
            If gv.GetDataRow(wn_h)(wc_campo).Equals(valor) Then
                gv.FocusedRowHandle = wn_h
                Exit Sub
            End If
        Next
        ' Throws instead of leaving the focus where it was, so the following steps never work on
        ' some other row.
        Throw New Exception("linha não encontrada: " & wc_campo & "=" & valor.ToString)
    End Sub

    Private Function novo_usuario(wc_prefixo As String) As Integer
        ' The access screens list only the user types from 20 to 60.
        If sql("select codigo from usuario_tipo where codigo=30").Rows.Count = 0 Then sql("insert into usuario_tipo (codigo,descricao) values (30,'GERENTE')")
        ' The description is stamped to the millisecond so it is unique per run. The user is
        ' active in both flags, of type 30 and in store 1.
        sql("insert into usuario (descricao,senha,ativo,ativoloja,cod_tipo,cod_loja) values ('" & wc_prefixo & Format(Now, "HHmmssfff") & "','',1,1,30,1)")
        Return ultimo_codigo("usuario")
    End Function

    Private Function principais_do_usuario(wn_usuario As Integer) As List(Of Integer)
        ' Ordered by cod_principal so the result can be compared to an ordered list.
        Return sql("select cod_principal from acesso_usuario_principal where cod_usuario=" & wn_usuario & " order by cod_principal").Rows.Cast(Of DataRow).Select(Function(r) CInt(r(0))).ToList()
    End Function

    Private Function abrir_controle_acesso(wn_usuario As Integer) As frmControleAcesso
        ' The parent screen is shown as the default instance, and its grid is put on the user
        ' before any child screen is created.
        Dim pai = LordaNor.My.MyProject.Forms.frmControleAcesso
        pai.Show()
        focar(pai.GridView1, "codigo", wn_usuario)
        Return pai
    End Function

    <Fact>
    Public Sub Menus_marcados_passam_a_ser_o_acesso_do_usuario()
        ' The fixed codes are deleted first so every run starts from the same two menus.
        sql("delete from acesso_principal where codigo in (990701,990702)")
        sql("insert into acesso_principal (codigo,descricao,grupo) values (990701,'MENU ACESSO A','ACESSO')")
        sql("insert into acesso_principal (codigo,descricao,grupo) values (990702,'MENU ACESSO B','ACESSO')")
        Dim wn_usuario As Integer = novo_usuario("MENU")
        ' Only menu A starts assigned, so the screen should load A marked and B unmarked.
        sql("insert into acesso_usuario_principal (cod_principal,cod_usuario) values (990701," & wn_usuario & ")")

        Dim pai = abrir_controle_acesso(wn_usuario)
        ' Started before the child screen opens, so any confirmation raised by cmdConfirma is
        ' answered with Sim.
        Dim tm = responder_dialogos()
        Dim frm As New frmControleAcessoPrincipal
        Try
            frm.Show()
            Assert.True(frm.tbPrincipal.Select("codigo=990701")(0)("marcado"))
            Assert.False(frm.tbPrincipal.Select("codigo=990702")(0)("marcado"))

            ' The marks are flipped in the screen's table, not through the grid. After saving, the
            ' user should hold only 990702.
            frm.tbPrincipal.Select("codigo=990701")(0)("marcado") = False
            frm.tbPrincipal.Select("codigo=990702")(0)("marcado") = True
            frm.cmdConfirma.PerformClick()
        Finally
            tm.Stop()
            frm.Dispose()
            pai.Dispose()
        End Try

        ' Read back after both forms are disposed, so this checks what was stored in
        ' acesso_usuario_principal, not the screen's table.
        Assert.Equal(New List(Of Integer) From {990702}, principais_do_usuario(wn_usuario))
    End Sub

    <Fact>
    Public Sub Acessos_copiados_de_outro_usuario_substituem_os_do_destino()
        sql("delete from acesso_principal where codigo in (990711,990712,990713)")
        sql("insert into acesso_principal (codigo,descricao,grupo) values (990711,'MENU ACESSO C','ACESSO')")
        sql("insert into acesso_principal (codigo,descricao,grupo) values (990712,'MENU ACESSO D','ACESSO')")
        sql("insert into acesso_principal (codigo,descricao,grupo) values (990713,'MENU ACESSO E','ACESSO')")
        Dim wn_origem As Integer = novo_usuario("ORIG")
        Dim wn_destino As Integer = novo_usuario("DEST")
        ' The origin holds C and D and the destination holds E. Copying should leave the
        ' destination with C and D only and leave the origin unchanged, as the last two assertions
        ' check.
        sql("insert into acesso_usuario_principal (cod_principal,cod_usuario) values (990711," & wn_origem & ")")
        sql("insert into acesso_usuario_principal (cod_principal,cod_usuario) values (990712," & wn_origem & ")")
        sql("insert into acesso_usuario_principal (cod_principal,cod_usuario) values (990713," & wn_destino & ")")

        Dim pai = abrir_controle_acesso(wn_destino)
        Dim tm = responder_dialogos()
        Dim frm As New frmControleAcessoCopiar
        Try
            frm.Show()
            ' The destination itself is not offered as origin.
            Assert.Empty(frm.tbOrigem.Select("codigo=" & wn_destino))
            ' The origin is chosen by focusing its row in the copy screen's own grid before
            ' confirming.
            focar(frm.GridView1, "codigo", wn_origem)
            frm.cmdConfirma.PerformClick()
        Finally
            tm.Stop()
            frm.Dispose()
            pai.Dispose()
        End Try

        Assert.Equal(New List(Of Integer) From {990711, 990712}, principais_do_usuario(wn_destino))
        Assert.Equal(New List(Of Integer) From {990711, 990712}, principais_do_usuario(wn_origem))
    End Sub

    <Fact>
    Public Sub Titulo_editado_gravado_e_atualizado_na_lista()
        ' Built once as a quoted SQL literal for today and reused for the note's emission date and
        ' the title's due date.
        Dim wc_hoje As String = "'" & Format(Today, "yyyy-MM-dd") & "'"
        sql("insert into fornecedor (fantasia,razao) values ('FORN TITULO','FORN TITULO')")
        Dim wn_fornecedor As Integer = ultimo_codigo("fornecedor")
        ' The order is the current maximum plus one, or 1 on an empty table through isnull, so the
        ' new group sorts last.
        sql("insert into cp_grupo (descricao,ativo,ordem) values ('GRUPO TITULO',1,(select isnull(max(ordem),0)+1 from cp_grupo))")
        Dim wn_grupo As Integer = ultimo_codigo("cp_grupo")
        sql("insert into cp_subgrupo (descricao,cod_grupo,ativo) values ('SUB TITULO'," & wn_grupo & ",1)")
        Dim wn_subgrupo As Integer = ultimo_codigo("cp_subgrupo")
        sql("insert into cp_ccusto (descricao,ativo,cod_loja) values ('CC TITULO',1,1)")
        Dim wn_ccusto As Integer = ultimo_codigo("cp_ccusto")
        ' Local 97 is created only when missing, so reruns reuse it.
        If sql("select codigo from cp_localtitulo where codigo=97").Rows.Count = 0 Then sql("insert into cp_localtitulo (codigo,descricao) values (97,'LOCAL TITULO')")
        sql("insert into cp_nota (nota,cod_fornecedor,cod_grupo,cod_subgrupo,cod_ccusto,dtemissao,vlliquido) values ('NF TITULO'," & wn_fornecedor & "," & wn_grupo & "," & wn_subgrupo & "," & wn_ccusto & "," & wc_hoje & ",300)")
        Dim wn_nota As Integer = ultimo_codigo("cp_nota")
        ' One title with status 1, due today, for 300 with document DOC1 as parcel 1. The list
        ' filter set below must bring it back.
        sql("insert into cp_titulo (cod_nota,cod_local,cod_status,dtvencimento,vloriginal,documento,nparcela) values (" & wn_nota & ",97,1," & wc_hoje & ",300,'DOC1',1)")
        Dim wn_titulo As Integer = ultimo_codigo("cp_titulo")

        Dim pai = LordaNor.My.MyProject.Forms.frmTitulo_Pagar
        Dim tm = responder_dialogos()
        Dim frm As New frmTitulo_Editar
        Try
            pai.Show()
            ' The radios and a due-date range of today to today are set before SimpleButton5 is
            ' clicked. focar throws if the new title is not among the rows that come back.
            pai.radioFornecedor.EditValue = 2
            pai.radioVence.EditValue = 1
            pai.dtVence1.DateTime = Today
            pai.dtVence2.DateTime = Today
            pai.SimpleButton5.PerformClick()
            focar(pai.GridView1, "codigo", wn_titulo)

            ' The edit screen opens with the list's grid already on the title. Its loaded values,
            ' 300 and DOC1, show it read that title.
            frm.Show()
            Assert.Equal(300D, frm.txtValor.Value)
            Assert.Equal("DOC1", frm.txtDocumento.Text)
            frm.dtVencimento.DateTime = Today.AddDays(10)
            frm.txtValor.Value = 275.5D
            frm.txtDocumento.Text = "DOC2"
            frm.cmdConfirma.PerformClick()

            ' Right after confirming, the list's own table row should already carry the new value
            ' and document, without another search.
            Dim linha = pai.tbTitulo.Select("codigo=" & wn_titulo)(0)
            Assert.Equal(275.5D, CDec(linha("vloriginal")))
            Assert.Equal("DOC2", linha("documento"))
        Finally
            tm.Stop()
            frm.Dispose()
            pai.Dispose()
        End Try

        Dim gravado = sql("select dtvencimento,vloriginal,documento from cp_titulo where codigo=" & wn_titulo).Rows(0)
        ' Comparing with Today.AddDays(10) requires the stored due date to have no time part.
        Assert.Equal(Today.AddDays(10), CDate(gravado("dtvencimento")))
        Assert.Equal(275.5D, CDec(gravado("vloriginal")))
        Assert.Equal("DOC2", gravado("documento"))
    End Sub

    ' Model, colour and product rows shared by the bag and order tests.
    Private Function novo_produto(ByRef wn_modelo As Integer, ByRef wn_modelocor As Integer, wc_tamanho As String) As Integer
        If wn_modelo = 0 Then
            sql("insert into marca (descricao) values ('MARCA ITENS')")
            Dim wn_marca As Integer = ultimo_codigo("marca")
            sql("insert into modelo (descricao,cod_marca,ativo) values ('MODELO ITENS'," & wn_marca & ",1)")
            wn_modelo = ultimo_codigo("modelo")
            sql("insert into modelo_cor (cod_modelo,cor_aux,precocusto,precovenda) values (" & wn_modelo & ",'AZUL',40,100)")
            wn_modelocor = ultimo_codigo("modelo_cor")
        End If
        ' The size text is also stored as its ordem, so sizes sort by their text, for example "38"
        ' before "39".
        sql("insert into tamanho (descricao,ordem) values ('" & wc_tamanho & "','" & wc_tamanho & "')")
        Dim wn_tamanho As Integer = ultimo_codigo("tamanho")
        sql("insert into produto (cod_modelocor,cod_tamanho,codbarras) values (" & wn_modelocor & "," & wn_tamanho & ",'ITENS" & wc_tamanho & "')")
        Return ultimo_codigo("produto")
    End Function

    <Fact>
    Public Sub Itens_da_sacola_listados_com_saida_e_retorno()
        sql("insert into clientes (nome) values ('CLIENTE SACOLA TESTE')")
        Dim wn_cliente As Integer = ultimo_codigo("clientes")
        ' The bag code is computed as max+1 (1 on an empty table) and inserted explicitly, unlike
        ' the other tables, which are read back after the insert.
        Dim wn_sacola As Integer = sql("select coalesce(max(codigo),0)+1 as codigo from sacola_cabec").Rows(0)("codigo")
        sql("insert into sacola_cabec (codigo,cod_loja,cod_status,codcliente,dtsaida) values (" & wn_sacola & ",1,1," & wn_cliente & ",'" & Format(Today, "yyyy-MM-dd") & "')")
        Dim wn_modelo, wn_modelocor As Integer
        Dim wn_p1 As Integer = novo_produto(wn_modelo, wn_modelocor, "38")
        Dim wn_p2 As Integer = novo_produto(wn_modelo, wn_modelocor, "39")
        ' Product 1 went out 2 and came back 1, and product 2 went out 1, so qtdsaida sums to 2 +
        ' 1 = 3.
        sql("insert into sacola_item (cod_sacola,cod_produto,qtdsaida,qtdretorno,precovenda) values (" & wn_sacola & "," & wn_p1 & ",2,1,100)")
        sql("insert into sacola_item (cod_sacola,cod_produto,qtdsaida,qtdretorno,precovenda) values (" & wn_sacola & "," & wn_p2 & ",1,0,100)")

        Dim pai = LordaNor.My.MyProject.Forms.frmSacolaCliente
        Dim frm As New frmSacolaItens
        Try
            ' filtrar_sacolas is called directly on the default instance without showing it. The
            ' grid is then put on the bag before the items screen is shown.
            pai.filtrar_sacolas(wn_cliente)
            focar(pai.GridView1, "codigo", wn_sacola)
            frm.Show()
            Assert.Equal(2, frm.tbItens.Rows.Count)
            Assert.Equal({"38", "39"}, frm.tbItens.Rows.Cast(Of DataRow).Select(Function(r) r("descricao_tamanho").ToString).ToArray())
            Assert.Equal(3, frm.tbItens.Compute("sum(qtdsaida)", ""))
            Assert.Contains("CLIENTE SACOLA TESTE", frm.Text)
        Finally
            frm.Dispose()
            pai.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Recibo_do_funcionario_totaliza_proventos_menos_descontos()
        ' The employee code is 97000 plus the current second, so it ranges from 97000 to 97059.
        ' Earlier rows for the same code are deleted first.
        Dim wn_func As Integer = 97000 + Now.Second
        sql("delete from func_pdfuncionario where codfunc=" & wn_func)
        If sql("select codigo from func_tipopd where codigo=97").Rows.Count = 0 Then sql("insert into func_tipopd (codigo,descricao) values (97,'TIPO RECIBO')")
        ' Type 97 and items 971 (pd 'P') and 972 (pd 'D') are created only when 971 is missing, so
        ' an existing 971 is assumed to come with its 972.
        If sql("select codigo from func_pd where codigo=971").Rows.Count = 0 Then
            sql("insert into func_pd (codigo,cod_tipopd,descricao,pd) values (971,97,'SALARIO RECIBO','P')")
            sql("insert into func_pd (codigo,cod_tipopd,descricao,pd) values (972,97,'VALE RECIBO','D')")
        End If
        Dim wc_venc As String = "'" & Format(Today, "yyyy-MM-dd") & "'"
        ' 1000 on item 971 and 150 on item 972, so the expected net is 1000 − 150 = 850.
        sql("insert into func_pdfuncionario (codfunc,cod_pd,emissao,vencimento,valor,obs) values (" & wn_func & ",971," & wc_venc & "," & wc_venc & ",1000,'')")
        sql("insert into func_pdfuncionario (codfunc,cod_pd,emissao,vencimento,valor,obs) values (" & wn_func & ",972," & wc_venc & "," & wc_venc & ",150,'')")

        ' stFuncionario is set before either screen is created. Both screens are expected to use
        ' it: the list shows two rows and the receipt's title carries the name.
        stFuncionario.codigo = wn_func
        stFuncionario.nome = "FUNC RECIBO"
        Dim pai = LordaNor.My.MyProject.Forms.frmPD_Funcionario
        Dim frm As New frmPD_FuncionarioRecibo
        Try
            pai.Show()
            Assert.Equal(2, pai.tbPD.Rows.Count)
            frm.Show()
            Assert.Equal(850D, frm.wn_total)
            Assert.Equal("Valor líquido: R$ 850,00", frm.lblTotal.Text)
            Assert.Equal("Recibo - FUNC RECIBO", frm.Text)
        Finally
            frm.Dispose()
            pai.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Pedido_com_fotos_agrupa_por_modelo_e_cor_com_a_foto_da_pasta()
        Dim wn_modelo, wn_modelocor As Integer
        ' Both products share one model and colour, so the order's two items are expected to fall
        ' into one grouped row.
        Dim wn_p1 As Integer = novo_produto(wn_modelo, wn_modelocor, "40")
        Dim wn_p2 As Integer = novo_produto(wn_modelo, wn_modelocor, "41")
        sql("insert into fornecedor (fantasia,razao) values ('FORN FOTO','FORN FOTO')")
        Dim wn_fornecedor As Integer = ultimo_codigo("fornecedor")
        sql("insert into pedcompra (codigopedido,cod_fornecedor,dtemissao) values ('PFOTO'," & wn_fornecedor & ",'" & Format(Today, "yyyy-MM-dd") & "')")
        Dim wn_pedido As Integer = ultimo_codigo("pedcompra")
        ' Quantities 2 and 3 give the grouped row's qtde_total of 5.
        sql("insert into pedcompra_item (cod_pedcompra,cod_produto,cod_modelo,cod_modelocor,qtde,precocusto,precovenda) values (" & wn_pedido & "," & wn_p1 & "," & wn_modelo & "," & wn_modelocor & ",2,40,100)")
        sql("insert into pedcompra_item (cod_pedcompra,cod_produto,cod_modelo,cod_modelocor,qtde,precocusto,precovenda) values (" & wn_pedido & "," & wn_p2 & "," & wn_modelo & "," & wn_modelocor & ",3,40,100)")

        ' A fresh temp folder named with Ticks keeps runs apart; Finally deletes it with its
        ' contents.
        Dim wc_pasta As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "fotos_pedido_" & Now.Ticks)
        System.IO.Directory.CreateDirectory(wc_pasta)
        Using bmp As New System.Drawing.Bitmap(4, 4)
            ' The file name is "M", then Rotinas.strzeron(wn_modelo, 10), then "_001.png". The
            ' grouped row's foto is expected to be filled from this file.
            bmp.Save(System.IO.Path.Combine(wc_pasta, "M" & Rotinas.strzeron(wn_modelo, 10) & "_001.png"), System.Drawing.Imaging.ImageFormat.Png)
        End Using

        ' The order and photo folder are put in shared state before the screen is created.
        stPedido.codigo = wn_pedido
        stDigital.pasta_fotos = wc_pasta
        Dim frm As New frmImprimirPedidoFoto
        Try
            frm.Show()
            Assert.Equal("Pedido de Compra Nº PFOTO - FORN FOTO", frm.Text)
            Assert.Equal(1, frm.tbItens.Rows.Count)
            Assert.Equal(5, CInt(frm.tbItens.Rows(0)("qtde_total")))
            Assert.False(IsDBNull(frm.tbItens.Rows(0)("foto")))
        Finally
            frm.Dispose()
            System.IO.Directory.Delete(wc_pasta, True)
        End Try
    End Sub

    <Fact>
    Public Sub Massa_de_dados_marca_so_os_clientes_informados()
        ' A starts unmarked (filtroextra 0) and B starts marked. Confirming only A's code should
        ' leave A as the only marked client.
        sql("insert into clientes (nome,filtroextra) values ('CLIENTE MASSA A',0)")
        Dim wn_a As Integer = ultimo_codigo("clientes")
        sql("insert into clientes (nome,filtroextra) values ('CLIENTE MASSA B',1)")
        Dim wn_b As Integer = ultimo_codigo("clientes")

        ' wl_confirma is reset first, so the assertion afterwards shows the screen set it.
        wl_confirma = False
        Dim tm = responder_dialogos()
        Dim frm As New frmCDESC_MassaZenmetec
        Try
            frm.Show()
            ' Repeated and non-numeric lines are left out.
            frm.txtCodigos.Text = wn_a & vbCrLf & "abc" & vbCrLf & wn_a & vbCrLf
            frm.cmdConfirma.PerformClick()
        Finally
            tm.Stop()
            frm.Dispose()
        End Try

        Assert.True(wl_confirma)
        Dim marcados = sql("select codigo from clientes where filtroextra=1").Rows.Cast(Of DataRow).Select(Function(r) CInt(r(0))).ToList()
        ' The query covers all clients, so the result holding only A means every other client, B
        ' included, ended up unmarked.
        Assert.Equal(New List(Of Integer) From {wn_a}, marcados)
    End Sub

    <Fact>
    Public Sub Massa_de_dados_sem_codigos_nao_grava_nem_confirma()
        ' C starts marked. With no valid code the screen should store nothing, so C stays marked
        ' and wl_confirma stays False.
        sql("insert into clientes (nome,filtroextra) values ('CLIENTE MASSA C',1)")
        Dim wn_c As Integer = ultimo_codigo("clientes")

        wl_confirma = False
        Dim tm = responder_dialogos()
        Dim frm As New frmCDESC_MassaZenmetec
        Try
            frm.Show()
            frm.txtCodigos.Text = "abc"
            frm.cmdConfirma.PerformClick()
        Finally
            tm.Stop()
            frm.Dispose()
        End Try

        Assert.False(wl_confirma)
        Assert.Equal(1, sql("select count(*) as n from clientes where filtroextra=1 and codigo=" & wn_c).Rows(0)("n"))
    End Sub

    <Fact>
    Public Sub Tamanhos_do_modelo_listados_para_escolha()
        Dim wn_modelo, wn_modelocor As Integer
        novo_produto(wn_modelo, wn_modelocor, "40")
        novo_produto(wn_modelo, wn_modelocor, "41")
        ' The model and the size result are shared state. confirma is reset so the assertion below
        ' shows the confirm set it.
        stModelo.cod_modelo = wn_modelo
        stTamanho.confirma = False
        Dim frm As New frmSelecionaTamanho
        Try
            frm.Show()
            Assert.Equal({"40", "41"}, CType(frm.GridControl1.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) r("descricao").ToString).ToArray())
            ' Handle 1 is the second listed size, "41". After confirming, stTamanho should hold
            ' that description and qtdetamanhos should hold 2, the number of sizes listed.
            frm.GridView1.FocusedRowHandle = 1
            frm.cmdConfirma.PerformClick()
            Assert.True(stTamanho.confirma)
            Assert.Equal("41", stTamanho.descricao)
            Assert.Equal(2, stTamanho.qtdetamanhos)
        Finally
            frm.Dispose()
        End Try
    End Sub

End Class
