' A new database: the product codes a model's products start with, the reading layout Carregar Arquivo
' reads, and the pay item and occurrence types no screen writes, reached from the main window's ribbon.
Imports System.Windows.Forms
Imports LordaNor

''' <summary>
''' Names and codes here carry a time suffix (HHmmssfff), so rows from earlier runs on the same
''' database do not match the lookups. Start rows are found or created through primeiro.
''' </summary>
Public Class BancoNovoEstoqueTiposTests
    Inherits TesteRibbon

    ''' <summary>
    ''' Returns the lowest codigo of wc_tabela, first inserting a row described 'BASICO' when the
    ''' table is empty. The table name is joined into the SQL, and the insert gives only descricao.
    ''' It therefore needs a table whose codigo is generated and whose other columns accept the
    ''' insert.
    ''' </summary>
    Private Function primeiro(wc_tabela As String) As Object
        If consulta("select count(*) as n from " & wc_tabela).Rows(0)("n") = 0 Then consulta("insert into " & wc_tabela & " (descricao) values ('BASICO')")
        Return consulta("select min(codigo) as c from " & wc_tabela).Rows(0)("c")
    End Function

    ' A default: a product made by the model screen gets its EAN and its old code from Atribuir EAN and Atribuir
    ' Código Antigo, which compare the codes typed with the codes loaded.
    <Fact>
    Public Sub Produto_do_modelo_recebe_EAN_e_codigo_antigo()
        If consulta("select count(*) as n from fornecedor").Rows(0)("n") = 0 Then consulta("insert into fornecedor (fantasia, razao) values ('FORN CODIGOS', 'FORN CODIGOS')")
        ' The unit is inserted with an explicit codigo 1, and only when the unit table is empty.
        If consulta("select count(*) as n from unidade").Rows(0)("n") = 0 Then consulta("insert into unidade (codigo, descricao) values (1, 'PAR')")
        ' Example: at 14:05:09.123 the suffix is "140509123". The EAN is then "789" + suffix +
        ' "1", 13 characters, and the same suffix becomes the old code.
        Dim wc_sufixo As String = Format(Now, "HHmmssfff")
        Dim wc_ean As String = "789" & wc_sufixo & "1"
        Dim wn_tamanho As Integer = primeiro("tamanho")
        pela_ribbon("BarButtonItem212", Sub(f)
                                            If TypeOf f Is frmModelos Then
                                                Dim frm = CType(f, frmModelos)
                                                ' The product is created first, then row 0 is
                                                ' focused, and EAN and old code are assigned to it.
                                                ' This relies on the new product being at handle 0
                                                ' when both buttons are pressed.
                                                frm.cmdNovoProduto.PerformClick()
                                                frm.GridView1.FocusedRowHandle = 0
                                                frm.cmdAtribuirEAN.PerformClick()
                                                frm.cmdAtribuirCodigoProprio.PerformClick()
                                            ElseIf TypeOf f Is frmTamanhoEscolher Then
                                                ' The size choice is not made on the size form's
                                                ' controls. It is handed over by adding a row to the
                                                ' shared VariaveisPublicas.tbTamanhoAux table, which
                                                ' must have the columns codigo, descricao and ordem.
                                                Dim rw As DataRow = VariaveisPublicas.tbTamanhoAux.NewRow
                                                rw("codigo") = wn_tamanho
                                                rw("descricao") = "UNICO"
                                                rw("ordem") = 1
                                                VariaveisPublicas.tbTamanhoAux.Rows.Add(rw)
                                            ElseIf TypeOf f Is frmProduto Then
                                                Dim frm = CType(f, frmProduto)
                                                ' The model name carries the same suffix, which
                                                ' keeps it distinct from models made in other runs.
                                                frm.TextEdit1.Text = "MODELO CODIGOS " & wc_sufixo
                                                escolher(frm.LookUpEdit1, primeiro("marca"))
                                                escolher(frm.LookUpEdit2, primeiro("grupo"))
                                                escolher(frm.LookUpEdit3, primeiro("genero"))
                                                escolher(frm.LookUpEdit6, primeiro("categoria"))
                                                frm.cmbCor.EditValue = primeiro("cor")
                                                frm.txtCor.Text = "PRETO"
                                                ' The three buttons are pressed in a fixed order:
                                                ' SimpleButton3, SimpleButton4, then SimpleButton1.
                                                frm.SimpleButton3.PerformClick()
                                                frm.SimpleButton4.PerformClick()
                                                frm.SimpleButton1.PerformClick()
                                            ElseIf TypeOf f Is frmAtribuirEAN Then
                                                Dim frm = CType(f, frmAtribuirEAN)
                                                frm.txtEAN.Text = wc_ean
                                                ' The typed EAN is entered with SimpleButton3 before
                                                ' SimpleButton1 confirms. The assertion expects that
                                                ' code on the product.
                                                frm.SimpleButton3.PerformClick()
                                                frm.SimpleButton1.PerformClick()
                                            ElseIf TypeOf f Is frmAtribuirCodProprio Then
                                                Dim frm = CType(f, frmAtribuirCodProprio)
                                                ' The old code is written straight into grid row 0,
                                                ' the only product this model has, before
                                                ' confirming.
                                                frm.GridView1.SetRowCellValue(0, "codproprio", wc_sufixo)
                                                frm.SimpleButton1.PerformClick()
                                            End If
                                        End Sub)
        Assert.Equal("", String.Join(";", wl_mensagens))
        ' stProduto.cod_modelo is the model code left in shared state by the product screen. The
        ' join reaches the model's product through modelo_cor, and Rows(0) is that product.
        Dim r As DataRow = consulta("select codean, codproprio from produto inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo where modelo_cor.cod_modelo=" & stProduto.cod_modelo).Rows(0)
        ' EAN and old code are joined into one string, so a single assertion shows both values
        ' when either is wrong.
        Assert.Equal(wc_ean & "/" & wc_sufixo, r("codean").ToString & "/" & r("codproprio").ToString)
    End Sub

    ' A start row: Inventários › Inventário Geral › Carregar Arquivo reads the layout's one row, takes a code;quantity
    ' file and finds the product by its code, also under the old system 14, which looks it up by its barcode.
    <Theory>
    <InlineData(0)>
    <InlineData(14)>
    Public Sub Carregar_arquivo_le_a_contagem(wn_sistema As Integer)
        ' The model, its colour and its product are made in SQL with the lowest codes of marca,
        ' grupo, genero, categoria, cor and tamanho, each created by primeiro if absent.
        consulta("insert into modelo (descricao, cod_marca, cod_grupo, cod_genero, cod_categoria) values ('MODELO LOTE', " & primeiro("marca") & ", " & primeiro("grupo") & ", " & primeiro("genero") & ", " & primeiro("categoria") & ")")
        consulta("insert into modelo_cor (cod_modelo, cod_cor, cor_aux) values ((select max(codigo) from modelo), " & primeiro("cor") & ", 'AZUL')")
        ' The barcode is "9" plus the time suffix, 10 characters, and it is the code the file
        ' carries.
        Dim wc_barras As String = "9" & Format(Now, "HHmmssfff")
        consulta("insert into produto (cod_modelocor, cod_tamanho, codbarras) values ((select max(codigo) from modelo_cor), " & primeiro("tamanho") & ", '" & wc_barras & "')")
        Dim wn_produto As Integer = consulta("select max(codigo) as c from produto").Rows(0)("c")
        Dim wc_arquivo As String = IO.Path.Combine(IO.Path.GetTempPath(), "LOTE" & Guid.NewGuid().ToString("N").Substring(0, 8) & ".TXT")
        ' The file holds one line "barcode;3" ending in CR LF. It matches the ";" separator given
        ' to the lot form below.
        IO.File.WriteAllText(wc_arquivo, wc_barras & ";3" & vbCrLf)
        Dim wc_lido As String = ""
        ' A file dialog can change the process's current directory. The directory is saved here
        ' and put back after the ribbon run.
        Dim wc_pasta = Environment.CurrentDirectory
        ' The old-system number comes from the theory data (0 or 14) and is reset to 0 afterwards.
        ' Both runs must end with the same product code and quantity.
        VariaveisPublicas.wn_sistema_anterior = wn_sistema
        pela_ribbon("BarButtonItem34", Sub(f)
                                           If TypeOf f Is frmInventarios Then
                                               CType(f, frmInventarios).cmdNovoInventarioGeral.PerformClick()
                                           ElseIf TypeOf f Is frmLojasSelecionar Then
                                               Dim frm = CType(f, frmLojasSelecionar)
                                               ' Store 1 is focused by taking its DataTable index
                                               ' directly as the grid handle before navSelecionar.
                                               frm.GridView1.FocusedRowHandle = frm.tbLoja.Rows.IndexOf(frm.tbLoja.Select("codigo=1")(0))
                                               clicar(f, frm.navSelecionar)
                                           ElseIf TypeOf f Is frmInventario Then
                                               Dim frm = CType(f, frmInventario)
                                               ' After Carregar Arquivo returns, the reading table
                                               ' holds what was read. Each row is appended as
                                               ' "cod_produto:qtde;".
                                               frm.cmdCarregarArquivo.PerformClick()
                                               For Each dr As DataRow In frm.DsInventario.leitura.Rows
                                                   wc_lido &= dr("cod_produto").ToString & ":" & dr("qtde").ToString & ";"
                                               Next
                                           ElseIf TypeOf f Is frmCarregaLote Then
                                               Dim frm = CType(f, frmCarregaLote)
                                               escolher(frm.RadioGroup2, 1)
                                               escolher(frm.TextEdit1, ";")
                                               escolher(frm.RadioGroup1, 0)
                                               ' The two radio groups and the separator are set
                                               ' before cmdConfirma; the separator ";" matches the
                                               ' file's layout.
                                               frm.cmdConfirma.PerformClick()
                                           Else
                                               ' Any form that is not one of the types above is
                                               ' taken to be the file dialog and is handed the
                                               ' temporary file's path.
                                               abrir_arquivo(f, wc_arquivo)
                                           End If
                                       End Sub)
        VariaveisPublicas.wn_sistema_anterior = 0
        Environment.CurrentDirectory = wc_pasta
        Assert.Equal("", String.Join(";", wl_mensagens))
        ' Example: if the product's code is 57, the expected text is "57:3;". The barcode must be
        ' turned into the product's code in both theory runs.
        Assert.Equal(wn_produto & ":3;", wc_lido)
    End Sub

    ' Start rows (with the columns their screens then read): Proventos e Descontos › Incluir makes a pay item of the
    ' type it proposes; Administração de Ocorrências › Dar Andamento takes forward an occurrence of a type that takes a
    ' new contact date.
    <Fact>
    Public Sub Verba_incluida_e_ocorrencia_com_andamento()
        ' ordem is one past the highest existing value, isnull giving 0 + 1 = 1 on an empty table.
        ' The subgroup below hangs off the newest group through max(codigo).
        consulta("insert into cp_grupo (descricao, ativo, ordem) values ('GRUPO VERBA', 1, (select isnull(max(ordem),0)+1 from cp_grupo))")
        consulta("insert into cp_subgrupo (descricao, cod_grupo, ativo, incidencia, iddre) values ('SUB VERBA', (select max(codigo) from cp_grupo), 1, 0, 0)")
        Dim wc_verba As String = "VERBA " & Format(Now, "HHmmssfff")
        pela_ribbon("BarButtonItem209", Sub(f)
                                            If TypeOf f Is frmCadastroPD Then
                                                clicar(f, CType(f, frmCadastroPD).navIncluir)
                                            ElseIf TypeOf f Is frmCadastroPDManutencao Then
                                                CType(f, frmCadastroPDManutencao).txtDescricao.Text = wc_verba
                                                CType(f, frmCadastroPDManutencao).cmdConfirma.PerformClick()
                                            End If
                                        End Sub)
        Assert.Equal("", String.Join(";", wl_mensagens))
        ' The name is unique through the suffix, so Rows(0) is the pay item just saved, and its
        ' type must be 1.
        Assert.Equal(1, CInt(consulta("select cod_tipopd from func_pd where descricao='" & wc_verba & "'").Rows(0)(0)))

        ' The first occurrence type with novadata=1 is taken. If the database has no such type,
        ' Rows(0) throws and the test fails here.
        Dim wn_tipo As Integer = consulta("select codigo from cred_tipochamado where novadata=1").Rows(0)(0)
        consulta("insert into clientes (nome) values ('CLIENTE ANDAMENTO')")
        Dim wn_cliente As Integer = consulta("select max(codigo) as c from clientes").Rows(0)("c")
        ' The first contact is written directly with codstatus 0 and today's date for both
        ' registration and contact.
        consulta("insert into cred_chamado (codcli, codtipo, codstatus, codusuario, datacadastro, datacontato, descricao) values (" & wn_cliente & ", " & wn_tipo & ", 0, 1, getdate(), getdate(), 'PRIMEIRO CONTATO')")
        Dim wn_chamado As Integer = consulta("select max(codigo) as c from cred_chamado").Rows(0)("c")
        pela_ribbon("BarButtonItem3", Sub(f)
                                          If TypeOf f Is frmChamadoAdm Then
                                              Dim frm = CType(f, frmChamadoAdm)
                                              ' The grid focus is moved to that occurrence by its
                                              ' code before navIncluir, so the new contact is
                                              ' added to it.
                                              frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(frm.tbChamado.Rows.IndexOf(frm.tbChamado.Select("codigo=" & wn_chamado)(0)))
                                              clicar(frm, frm.navIncluir)
                                          ElseIf TypeOf f Is frmChamadoIncluir Then
                                              CType(f, frmChamadoIncluir).txtObs.Text = "SEGUNDO CONTATO"
                                              CType(f, frmChamadoIncluir).cmdConfirma.PerformClick()
                                          End If
                                      End Sub)
        Assert.Equal("", String.Join(";", wl_mensagens))
        ' Taking the occurrence forward moves its status from 0 to 1. The new contact, found by
        ' its text, keeps the original type.
        Assert.Equal(1, CInt(consulta("select codstatus from cred_chamado where codigo=" & wn_chamado).Rows(0)(0)))
        Assert.Equal(wn_tipo, CInt(consulta("select codtipo from cred_chamado where codcli=" & wn_cliente & " and descricao='SEGUNDO CONTATO'").Rows(0)(0)))
    End Sub

    ' An identity: an employee's pay item, given through Proventos/Descontos › Incluir, is altered by its key (chave).
    <Fact>
    Public Sub Verba_do_funcionario_incluida_e_alterada()
        Dim wc_nome As String = "FUNC VERBA " & Format(Now, "HHmmssfff")
        ' A pay item of kind 'P' and type 1 and an employee with salary 1500 share the suffixed
        ' name. The employee search below then finds a single row.
        consulta("insert into func_pd (descricao, pd, cod_tipopd) values ('" & wc_nome & "', 'P', 1)")
        consulta("insert into func_cadastro (nome, cod_lojatrabalho, cod_lojaregistro, cod_status, cod_tipo, salario) values ('" & wc_nome & "', 1, 1, 1, 1, 1500)")
        Dim wn_func As Integer = consulta("select max(codigo) as c from func_cadastro").Rows(0)("c")
        ' The lambda reads wn_valor each time the maintenance form opens. The include writes 150,
        ' then the value becomes 200 before navAlterar, so the alteration writes 200.
        Dim wn_valor As Integer = 150
        pela_ribbon("BarButtonItem201", Sub(f)
                                            If TypeOf f Is frmCadastroFuncionarios Then
                                                Dim frm = CType(f, frmCadastroFuncionarios)
                                                ' The status filter and the unique name narrow the
                                                ' list, so row 0 is the new employee when cmdPD is
                                                ' pressed.
                                                frm.radioStatus.EditValue = 2
                                                frm.txtNome.Text = wc_nome
                                                frm.SimpleButton5.PerformClick()
                                                frm.GridView1.FocusedRowHandle = 0
                                                frm.cmdPD.PerformClick()
                                            ElseIf TypeOf f Is frmPD_Funcionario Then
                                                Dim frm = CType(f, frmPD_Funcionario)
                                                clicar(frm, frm.navIncluir)
                                                frm.GridView1.FocusedRowHandle = 0
                                                wn_valor = 200
                                                clicar(frm, frm.navAlterar)
                                            ElseIf TypeOf f Is frmPD_FuncionarioManutencao Then
                                                Dim frm = CType(f, frmPD_FuncionarioManutencao)
                                                ' The pay item is picked by its code, found through
                                                ' the same unique name.
                                                frm.LookUpEdit2.EditValue = consulta("select codigo from func_pd where descricao='" & wc_nome & "'").Rows(0)(0)
                                                frm.calValor.Value = wn_valor
                                                frm.cmdConfirma.PerformClick()
                                            End If
                                        End Sub)
        Assert.Equal("", String.Join(";", wl_mensagens))
        ' Rows(0) of the employee's entries must read 200. This holds when the alteration updated
        ' the included row by its chave, not when it added a second row.
        Assert.Equal(200, CInt(consulta("select valor from func_pdfuncionario where codfunc=" & wn_func).Rows(0)(0)))
    End Sub

    ' Cancelling a single entry after a grouped one (its installments left unconfirmed) shows no installments and
    ' stamps the cancellation code on the single entry.
    <Fact>
    Public Sub Cancelamento_avulso_depois_de_um_agrupado()
        Dim wc_nome As String = "FUNC CANCELA " & Format(Now, "HHmmssfff")
        consulta("insert into func_pd (descricao, pd, cod_tipopd) values ('" & wc_nome & "', 'D', 1)")
        Dim wn_pd As Integer = sql("select max(codigo) from func_pd")
        consulta("insert into func_cadastro (nome, cod_lojatrabalho, cod_lojaregistro, cod_status, cod_tipo, salario) values ('" & wc_nome & "', 1, 1, 1, 1, 1500)")
        Dim wn_func As Integer = sql("select max(codigo) from func_cadastro")
        ' Two entries of 50 and 60 share grupovm, which is set to the employee's code. wn_grupo
        ' below is the larger chave, the entry of 60.
        For Each wn_valor In {50, 60}
            sql("insert into func_pdfuncionario (codfunc,cod_pd,emissao,vencimento,valor,obs,cod_lojalanca,grupovm) values (@p0,@p1,@p2,@p2,@p3,'',1,@p0)", wn_func, wn_pd, Today, wn_valor)
        Next
        Dim wn_grupo As Integer = sql("select max(chave) from func_pdfuncionario")
        ' The entry of 70 has no grupovm, making it the single entry. Its chave is read right
        ' after the insert.
        sql("insert into func_pdfuncionario (codfunc,cod_pd,emissao,vencimento,valor,obs,cod_lojalanca) values (@p0,@p1,@p2,@p2,70,'',1)", wn_func, wn_pd, Today)
        Dim wn_avulso As Integer = sql("select max(chave) from func_pdfuncionario")
        Dim wn_parcelas As Integer = 0
        pela_ribbon("BarButtonItem201", Sub(f)
                                            If TypeOf f Is frmCadastroFuncionarios Then
                                                Dim frm = CType(f, frmCadastroFuncionarios)
                                                frm.radioStatus.EditValue = 2
                                                frm.txtNome.Text = wc_nome
                                                frm.SimpleButton5.PerformClick()
                                                frm.GridView1.FocusedRowHandle = 0
                                                frm.cmdPD.PerformClick()
                                            ElseIf TypeOf f Is frmPD_Funcionario Then
                                                Dim frm = CType(f, frmPD_Funcionario)
                                                ' The grouped entry is cancelled first, then the
                                                ' single one. Each is focused by its chave through
                                                ' tbPD before navCancelar.
                                                For Each wn_chave In {wn_grupo, wn_avulso}
                                                    frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(frm.tbPD.Rows.IndexOf(frm.tbPD.Select("chave=" & wn_chave)(0)))
                                                    clicar(frm, frm.navCancelar)
                                                Next
                                            ElseIf TypeOf f Is frmMostrarParcelasVM Then
                                                ' This counts how often the installments form
                                                ' appears. The expected 1 comes from the grouped
                                                ' cancellation only, with none shown for the single
                                                ' entry.
                                                wn_parcelas += 1
                                            End If
                                        End Sub)
        Assert.Equal(1, wn_parcelas)
        ' The single entry's codcancela must no longer be null after its cancellation.
        Assert.False(IsDBNull(consulta("select codcancela from func_pdfuncionario where chave=" & wn_avulso).Rows(0)(0)), String.Join(";", wl_mensagens))
    End Sub

End Class
