' Central de Lançamentos - Contas a Pagar › Parcela Única Paga: the instalment entered paid is debited on its account's statement.
Imports LordaNor

Public Class ParcelaUnicaPagaTests
    Inherits TesteRibbon

    <Fact>
    Public Sub Parcela_unica_paga_lanca_o_debito_no_extrato_da_conta()
        ' The suffix built from the current minutes, seconds and milliseconds makes this run's
        ' cost centre, group, subgroup, supplier, note and description unique, so the lookups by
        ' description below find this run's rows and not those of an earlier run.
        Dim wc_sufixo As String = "PG" & Format(Now, "mmssfff")
        WebServiceLocal.frmCP_CentroCustoManutencao_UINovo(1, 0, "CC " & wc_sufixo, 1, False, 0, 0)
        WebServiceLocal.frmCP_GrupoManutencao_UI(1, 0, "GRUPO " & wc_sufixo, 0)
        ' The subgroup is tied to the group created on the line before, whose code is found again
        ' by its description.
        WebServiceLocal.frmCP_SubgrupoManutencao_UI(1, 0, "SUB " & wc_sufixo, sql("select codigo from cp_grupo where descricao=@p0", "GRUPO " & wc_sufixo), False, 0, 1)
        Dim wn_fornecedor As Integer = novo("insert into fornecedor (fantasia, razao) values (@p0, @p0)", "fornecedor", "FORN " & wc_sufixo)
        ' Posting a 'C' entry of 1000 on account 2 gives that account a latest statement row
        ' before the payment is entered.
        WebServiceLocal.frmContaCorrente_Lancar(1, 2, "SALDO " & wc_sufixo, "C", 1000, 1)
        ' The newest statement row of account 2 holds the balance that the payment starts from. If
        ' that row were the account's first, the saldo would be 1000 and the final assertion would
        ' expect 849.65.
        Dim wn_saldo As Decimal = sql("select top 1 saldo from cp_extrato where cod_cc=2 order by codigo desc")
        ' The callback gets each form the ribbon item leads to. The notes list starts a new entry,
        ' the supplier picker selects this run's supplier, and the paid-instalment form is filled
        ' and confirmed.
        pela_ribbon("BarButtonItem217", Sub(f)
                                            If TypeOf f Is frmNotas Then
                                                CType(f, frmNotas).cmdNovo3.PerformClick()
                                            ElseIf TypeOf f Is frmFornecedor Then
                                                Dim frm = CType(f, frmFornecedor)
                                                For k = 0 To frm.tbFornecedor.Rows.Count - 1
                                                    ' The row whose codigo is the supplier inserted
                                                    ' above gets the focus, so Selecionar picks it and
                                                    ' not the row that happened to be focused.
                                                    If frm.tbFornecedor.Rows(k)("codigo") = wn_fornecedor Then frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(k)
                                                Next
                                                botao(f, "Selecionar").PerformClick()
                                            ElseIf TypeOf f Is frmNotasLancarPaga Then
                                                With CType(f, frmNotasLancarPaga)
                                                    .txtNota.Text = wc_sufixo
                                                    .LookUpEdit2.EditValue = sql("select codigo from cp_ccusto where descricao=@p0", "CC " & wc_sufixo)
                                                    .SearchLookUpEdit1.EditValue = sql("select codigo from cp_subgrupo where descricao=@p0", "SUB " & wc_sufixo)
                                                    .CalcEdit3.Value = 150.35
                                                    .LookUpEdit1.EditValue = 1
                                                    .LookUpEdit3.EditValue = 2
                                                    .LookUpEdit4.EditValue = 1
                                                    .optDescricaoExtrato.EditValue = 2
                                                    .cmbDescricao.Text = "PAGTO " & wc_sufixo
                                                    .cmdConfirma.PerformClick()
                                                End With
                                            End If
                                        End Sub)
        ' Every program message shown during the flow is kept in wl_mensagens. Any one of them
        ' fails the test, and they are listed joined by semicolons.
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        ' The statement is joined to its title and the title to its note, so that only this run's
        ' note number, title status 2 and account 2 qualify. Exactly one row is expected.
        Dim tb As DataTable = consulta("select cp_extrato.descricao, cp_extrato.tipodc, cp_extrato.valord, cp_extrato.saldo from cp_extrato inner join cp_titulo on cp_extrato.cod_titulo=cp_titulo.codigo inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo where cp_extrato.cod_cc=2 and cp_titulo.cod_status=2 and cp_nota.nota='" & wc_sufixo & "'")
        Assert.Equal(1, tb.Rows.Count)
        ' Description and D/C type are compared as one string, so a failure shows both values at
        ' once.
        Assert.Equal("PAGTO " & wc_sufixo & " D", tb.Rows(0)("descricao") & " " & tb.Rows(0)("tipodc"))
        Assert.Equal(150.35D, CDec(tb.Rows(0)("valord")))
        Assert.Equal(wn_saldo - 150.35D, CDec(tb.Rows(0)("saldo")))
    End Sub

End Class
