' Metas de Lojas and Metas de Vendedores, reached from the main window's ribbon: the targets shown by Exibir are saved
' under the month and year they were shown for, even when the combos were changed before Salvar.
Imports System.Windows.Forms
Imports LordaNor

Public Class MetasTests
    Inherits TesteRibbon

    ''' <summary>
    ''' Five years before the current year, so the delete and inserts below act on a year that the
    ''' current period's targets are not in; for example, a run in year N works on N-5.
    ''' </summary>
    Private ReadOnly wn_ano As Integer = Today.Year - 5

    <Fact>
    Public Sub Metas_lojas_salvas_no_mes_exibido()
        ' Clearing that year first means the asserted values can come only from the two inserts
        ' below, even when an earlier run left rows for the year.
        sql("delete from metas_loja where ano=@p0", wn_ano)
        ' Months 1 and 2 get different targets (111 and 222), so a save under the wrong month
        ' shows up as a changed value in the other month's row.
        sql("insert into metas_loja (cod_loja, mes, ano, meta_loja, segundameta, terceirameta, meta_vendedor) values (1, 1, @p0, 111, 0, 0, 0)", wn_ano)
        sql("insert into metas_loja (cod_loja, mes, ano, meta_loja, segundameta, terceirameta, meta_vendedor) values (1, 2, @p0, 222, 0, 0, 0)", wn_ano)
        pela_ribbon("BarButtonItem73", Sub(f)
                                           If TypeOf f Is frmMetasLojas Then
                                               Dim frm = CType(f, frmMetasLojas)
                                               ' SimpleButton5 is clicked while month 01 is
                                               ' selected. The month is then moved to 02 before
                                               ' cmdConfirma, so the asserts pass only if the save
                                               ' uses the month that was shown rather than the
                                               ' combo's current value.
                                               frm.cmbMes.EditValue = "01" : frm.cmbAno.EditValue = CStr(wn_ano)
                                               frm.SimpleButton5.PerformClick()
                                               frm.cmbMes.EditValue = "02"
                                               frm.cmdConfirma.PerformClick()
                                           End If
                                       End Sub)
        ' Any message text raised during the run is joined into the failure text.
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        Assert.Equal(111, CInt(sql("select meta_loja from metas_loja where cod_loja=1 and mes=1 and ano=@p0", wn_ano)))
        ' February keeping 222 shows that January's shown targets were not written over February's
        ' row.
        Assert.Equal(222, CInt(sql("select meta_loja from metas_loja where cod_loja=1 and mes=2 and ano=@p0", wn_ano)))
    End Sub

    <Fact>
    Public Sub Metas_vendedores_salvas_no_mes_exibido()
        ' The time-stamped name gives each run its own seller, and the returned code keys the
        ' target rows and the checks below.
        Dim wn_vendedor As Integer = novo("insert into vendedor (descricao, cod_loja, cod_tipo, comissao, ativo) values (@p0, 1, 1, 5, 1)", "vendedor", "METAS " & Format(Now, "HHmmssfff"))
        sql("insert into metas_loja_vendedor (cod_loja, cod_vendedor, mes, ano, meta_vendedor) values (1, @p0, 1, @p1, 111)", wn_vendedor, wn_ano)
        sql("insert into metas_loja_vendedor (cod_loja, cod_vendedor, mes, ano, meta_vendedor) values (1, @p0, 2, @p1, 222)", wn_vendedor, wn_ano)
        pela_ribbon("BarButtonItem74", Sub(f)
                                           If TypeOf f Is frmMetasVendedores Then
                                               Dim frm = CType(f, frmMetasVendedores)
                                               ' Store 1 matches the cod_loja of the rows inserted
                                               ' above.
                                               frm.LookUpEdit1.EditValue = 1
                                               frm.cmbMes.EditValue = "01" : frm.cmbAno.EditValue = CStr(wn_ano)
                                               frm.SimpleButton5.PerformClick()
                                               frm.cmbMes.EditValue = "02"
                                               frm.cmdConfirma.PerformClick()
                                           End If
                                       End Sub)
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        Assert.Equal(111, CInt(sql("select meta_vendedor from metas_loja_vendedor where cod_vendedor=@p0 and mes=1 and ano=@p1", wn_vendedor, wn_ano)))
        ' As with store targets, month 2 must still hold 222 after month 1 is shown and the combo
        ' is moved.
        Assert.Equal(222, CInt(sql("select meta_vendedor from metas_loja_vendedor where cod_vendedor=@p0 and mes=2 and ano=@p1", wn_vendedor, wn_ano)))
    End Sub

End Class
