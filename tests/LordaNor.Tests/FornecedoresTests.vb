' Suppliers: a supplier saved through its screen with an address.
Imports System.Windows.Forms
Imports LordaNor

Public Class FornecedoresTests
    Inherits TesteRibbon

    <Fact>
    Public Sub Fornecedor_novo_salvo_com_endereco()
        ' The time suffix makes the name unique, so the final query matches only this run's
        ' supplier.
        Dim wc_nome As String = "FORN END " & Format(Now, "HHmmssfff")
        pela_ribbon("BarButtonItem211", Sub(f)
                                            If TypeOf f Is frmFornecedor Then
                                                botao(f, "Incluir").PerformClick()
                                            ElseIf TypeOf f Is frmFornecedorManutencao Then
                                                Dim frm = CType(f, frmFornecedorManutencao)
                                                frm.txtFantasia.Text = wc_nome
                                                frm.txtRazao.Text = wc_nome
                                                ' The person type is left unchanged, so the address
                                                ' form is filled without a CNPJ.
                                                frm.cmdEndIncluir.PerformClick()
                                                frm.cmdConfirma.PerformClick()
                                            ElseIf TypeOf f Is frmEndereco Then
                                                Dim frm = CType(f, frmEndereco)
                                                frm.txtIE.Text = "ISENTO"
                                                frm.txtCEP.Text = "01310-100"
                                                frm.txtLogradouro.Text = "PAULISTA"
                                                frm.txtNumero.Text = "1000"
                                                frm.txtBairro.Text = "BELA VISTA"
                                                frm.txtCidade.Text = "SAO PAULO"
                                                frm.cmdConfirma.PerformClick()
                                            End If
                                        End Sub)
        Assert.Equal("", String.Join(";", wl_mensagens))
        ' The saved first line is built from the street and number with the RUA prefix in front,
        ' e.g. PAULISTA and 1000 give RUA PAULISTA 1000.
        Assert.Equal("RUA PAULISTA 1000", consulta("select linha1 from fornecedor_endereco inner join fornecedor on fornecedor_endereco.cod_fornecedor=fornecedor.codigo where fantasia='" & wc_nome & "'").Rows(0)("linha1").ToString)
    End Sub

End Class
