Imports LordaNor
Imports Xunit

' Store users (types above 40) made and changed through Sistema > Usuários.

Public Class UsuariosLojaTests
    Inherits TesteRibbon

    <Fact>
    Public Sub Usuario_de_loja_incluido_e_alterado_pela_lista_de_usuarios()
        ' Store 1 is made active so the new store user can be given it.
        consulta("update loja set ativo=1 where codigo=1")
        Dim wc_nome As String = "LOJA" & Format(Now, "HHmmssfff")
        ' pela_ribbon presses the ribbon item and calls the handler with each form that opens. The
        ' flow runs: list, Incluir, the new-user screen with operation I, back to the list,
        ' Alterar, then the same screen again in change mode.
        pela_ribbon("BarButtonItem20", Sub(f)
                                           If TypeOf f Is frmUsuarios Then
                                               Dim frm = CType(f, frmUsuarios)
                                               botao(f, "Incluir").PerformClick()
                                               ' By now the include has saved, and the type 50 user
                                               ' must have been given store 1.
                                               Assert.Equal(1, CInt(consulta("select cod_loja from usuario where descricao='" & wc_nome & "'").Rows(0)("cod_loja")))
                                               ' The table index is used directly as the row
                                               ' handle, which picks the right row while the grid
                                               ' shows rows in the table's order.
                                               frm.GridView1.FocusedRowHandle = frm.tbusuario.Rows.IndexOf(frm.tbusuario.Select("descricao='" & wc_nome & "'")(0))
                                               botao(f, "Alterar").PerformClick()
                                           ElseIf TypeOf f Is frmUsuariosNovo Then
                                               Dim frm = CType(f, frmUsuariosNovo)
                                               If VariaveisPublicas.wc_operacao = "I" Then
                                                   frm.txtNome.Text = wc_nome
                                                   ' Type 50 is above 40, so this is a store user.
                                                   frm.LookUpEdit1.EditValue = 50
                                               Else
                                                   ' On Alterar the type becomes 20, which is not a
                                                   ' store type.
                                                   frm.LookUpEdit1.EditValue = 20
                                               End If
                                               frm.cmdConfirma.PerformClick()
                                           End If
                                       End Sub)
        ' The only message allowed is the one giving the initial password 123.
        Assert.Empty(wl_mensagens.Where(Function(m) Not m.Contains("senha inicial 123")))
        Dim tb = consulta("select cod_tipo, cod_loja from usuario where descricao='" & wc_nome & "'")
        Assert.Equal(20, CInt(tb.Rows(0)("cod_tipo")))
        ' After the change to a non-store type, cod_loja must be null.
        Assert.True(IsDBNull(tb.Rows(0)("cod_loja")))
    End Sub

    ' Impressão de Recibos (a store user's print of the payslips released to its store) reaches the payslip screen.
    <Fact>
    Public Sub Recibos_da_loja_impressos_pelo_usuario_de_loja()
        ' Month and year come from mes_padrao_combo and ano_padrao_combo. Both the payslip line
        ' and the release use them, so the two match.
        Dim wn_mes = CInt(mes_padrao_combo()), wn_ano = CInt(ano_padrao_combo())
        consulta("insert into func_pd (descricao,pd,idfolha) values ('SALARIO LOJA','P',1)")
        consulta("insert into func_cadastro (nome,cod_lojatrabalho) values ('FUNC LOJA',1)")
        ' The employee and the earning are taken by max(codigo) among rows with the names just
        ' inserted, so same-named rows from earlier runs are passed over.
        consulta("insert into func_pdfuncionario (codfunc,cod_pd,tiporecibo,mesref,anoref,valor,obs) select (select max(codigo) from func_cadastro where nome='FUNC LOJA'),max(codigo),1," & wn_mes & "," & wn_ano & ",1500,'' from func_pd where descricao='SALARIO LOJA'")
        ' Every release is removed, so only the one inserted next is present.
        consulta("delete from func_liberaimpressao")
        ' Store 1, receipt type 1, the same month and year as the payslip line.
        consulta("insert into func_liberaimpressao (cod_loja,tiporecibo,mesref,anoref) values (1,1," & wn_mes & "," & wn_ano & ")")
        ' The current user becomes a type 50 user of store 1, the store released above.
        VariaveisPublicas.stUsuario.cod_tipo = 50
        VariaveisPublicas.stUsuario.cod_loja = 1
        Dim wc_descricao As String = ""
        pela_ribbon("BarButtonItem206", Sub(f)
                                            If TypeOf f Is frmFolhaImpressaoLoja Then
                                                ' Impressão Recibo on the store screen opens the
                                                ' receipts screen, which the next branch handles.
                                                botao(f, "Impressão Recibo").PerformClick()
                                            ElseIf TypeOf f Is frmFolhaImpressaoRecibos Then
                                                ' dsRel is a private field read by reflection;
                                                ' GetField returns Nothing when no such field
                                                ' exists, and GetValue then throws.
                                                Dim dsRel As DataSet = f.GetType().GetField("dsRel", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
                                                ' Only the first detail row is read, so this earning
                                                ' is expected to come first.
                                                wc_descricao = dsRel.Tables("rptReciboDet").Rows(0)("descricao")
                                            End If
                                        End Sub)
        Assert.Equal("SALARIO LOJA", wc_descricao)
    End Sub

    ' A payslip of 100.000,26 and 25.000,55 in earnings totals 125.000,81 to the cent.
    <Fact>
    Public Sub Recibo_soma_os_proventos_ate_o_centavo()
        Dim wn_mes = CInt(mes_padrao_combo()), wn_ano = CInt(ano_padrao_combo())
        consulta("insert into func_pd (descricao,pd,idfolha) values ('SALARIO ALTO','P',1)")
        consulta("insert into func_pd (descricao,pd,idfolha) values ('PREMIO ALTO','P',0)")
        ' The employee's code comes from novo, so both earnings below belong to this employee
        ' alone.
        Dim wn_func As Integer = novo("insert into func_cadastro (nome,cod_lojatrabalho) values ('FUNC ALTO',1)", "func_cadastro")
        ' The earning's code is taken from func_pd by its description inside the insert.
        consulta("insert into func_pdfuncionario (codfunc,cod_pd,tiporecibo,mesref,anoref,valor,obs) select " & wn_func & ",codigo,1," & wn_mes & "," & wn_ano & ",100000.26,'' from func_pd where descricao='SALARIO ALTO'")
        consulta("insert into func_pdfuncionario (codfunc,cod_pd,tiporecibo,mesref,anoref,valor,obs) select " & wn_func & ",codigo,1," & wn_mes & "," & wn_ano & ",25000.55,'' from func_pd where descricao='PREMIO ALTO'")
        consulta("delete from func_liberaimpressao")
        consulta("insert into func_liberaimpressao (cod_loja,tiporecibo,mesref,anoref) values (1,1," & wn_mes & "," & wn_ano & ")")
        VariaveisPublicas.stUsuario.cod_tipo = 50
        VariaveisPublicas.stUsuario.cod_loja = 1
        ' The value -1 fails the check if the receipts screen never opens.
        Dim wn_totc As Decimal = -1
        pela_ribbon("BarButtonItem206", Sub(f)
                                            If TypeOf f Is frmFolhaImpressaoLoja Then
                                                botao(f, "Impressão Recibo").PerformClick()
                                            ElseIf TypeOf f Is frmFolhaImpressaoRecibos Then
                                                Dim dsRel As DataSet = f.GetType().GetField("dsRel", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
                                                ' This employee's header row holds totc, the sum of
                                                ' the earnings: 100000.26 + 25000.55 = 125000.81.
                                                wn_totc = dsRel.Tables("rptReciboCab").Select("codfunc=" & wn_func)(0)("totc")
                                            End If
                                        End Sub)
        ' Decimal comparison with no rounding; the failure text shows the value and any dialog
        ' texts.
        Assert.True(wn_totc = 125000.81D, wn_totc & " " & String.Join(";", wl_mensagens))
    End Sub

End Class
