' Vale Troca from the main window's ribbon: a voucher's value changed in Alterar Valor.
Imports System.Windows.Forms
Imports LordaNor

Public Class ValeTrocaTests
    Inherits TesteRibbon

    ' Alterar Valor of a voucher linked to an order keeps the order in the list, so Ver Pedido still opens it.
    <Fact>
    Public Sub Alterar_valor_mantem_o_pedido_do_vale()
        ' cpf() gives the voucher's customer document, used to find the voucher both on the screen
        ' and in the table.
        Dim wc_cpf As String = cpf()
        ' The voucher is worth 50, nothing used, valid for 30 days, and linked to order 4321.
        sql("insert into valetroca (cpfcliente, dtvalidade, liberacomp, liberaimp, nomecliente, valor, numero, cod_loja, pedido, dtemissao, cod_status, valorusado, cod_usuario) " &
            "values (@p0, @p1, 0, 1, 'CLIENTE VALE', 50, '1', 1, 4321, @p2, 1, 0, 1)", wc_cpf, Today.AddDays(30), Today)
        Dim wo_pedido As Object = Nothing
        pela_ribbon("BarButtonItem59", Sub(f)
                                           If TypeOf f Is frmValeTroca Then
                                               Dim frm = CType(f, frmValeTroca)
                                               frm.RadioGroup3.EditValue = 1
                                               frm.txtCPF.Text = wc_cpf
                                               ' Clicked after the CPF is typed, so that tbVale
                                               ' holds this voucher as its first row.
                                               frm.SimpleButton5.PerformClick()
                                               ' Alterar Valor opens frmValeTrocaCadastrar, handled
                                               ' below; the order is read from the list only after
                                               ' that screen returns.
                                               frm.cmdAValor.PerformClick()
                                               wo_pedido = frm.tbVale.Rows(0)("pedido")
                                           ElseIf TypeOf f Is frmValeTrocaCadastrar Then
                                               CType(f, frmValeTrocaCadastrar).calValor.Value = 60
                                               CType(f, frmValeTrocaCadastrar).cmdConfirma.PerformClick()
                                           End If
                                       End Sub)
        Assert.Equal("", String.Join(" | ", wl_mensagens))
        ' The value moved from 50 to 60.
        Assert.Equal(60D, CDec(sql("select valor from valetroca where cpfcliente = @p0", wc_cpf)))
        ' The order must still be 4321 after the change.
        Assert.Equal(4321, CInt(wo_pedido))
    End Sub

End Class
