' Cashback and coupon statuses (cb_status): the control and contact screens name a credit's status, Alterar Status e
' Validade chooses it by name and the status filter finds it.
Imports System.Windows.Forms
Imports LordaNor

Public Class CashbackStatusTests
    Inherits TesteRibbon

    ' The grid's Status cell of the customer's credit, after a search by the status named.
    Private Function filtrar(frm As Form, wc_status As String, wn_cliente As Integer) As String
        For Each wc_opcao As String In {"optEmissao", "optValidade", "optDias", "optComprasPeriodo"}
            ctl(frm, wc_opcao).EditValue = 2
        Next
        ctl(frm, "optStatus").EditValue = 1
        ctl(frm, "cmbStatus").Text = wc_status
        ctl(frm, "SimpleButton8").PerformClick()
        Return status(frm, wn_cliente)
    End Function

    Private Function status(frm As Form, wn_cliente As Integer) As String
        Dim gv As DevExpress.XtraGrid.Views.Grid.GridView = ctl(frm, "GridView1")
        Dim tb As DataTable = CType(ctl(frm, "CbadministrarBindingSource").DataSource, DataTable)
        Dim r() As DataRow = tb.Select("cod_cliente=" & wn_cliente)
        If r.Length = 0 Then Return "(não listado)"
        gv.FocusedRowHandle = gv.GetRowHandle(tb.Rows.IndexOf(r(0)))
        Return gv.GetRowCellDisplayText(gv.FocusedRowHandle, gv.Columns("cod_status"))
    End Function

    <Fact>
    Public Sub Status_do_cashback_e_do_cupom_pelo_nome()
        ' The customer as its screen saves it; the credits as Gerar Crédito Cashback and Gerar Cupom record them.
        sql("insert into clientes (nome,fonecelular) values ('CLIENTE STATUS','11955556666')")
        Dim wn_cliente As Integer = sql("select max(codigo) from clientes")
        Dim tbVendas As New DataTable("vendas")
        tbVendas.Columns.Add("codigo", GetType(Integer))
        Assert.True(WebServiceLocal.CB_RegistrarLordaNor(1, wn_cliente, "444444", "11955556666", 8, 1, 1, 1, 30, 1, tbVendas).Rows(0)("vf"))
        Assert.True(WebServiceLocal.CDESC_RegistrarLordaNor(1, wn_cliente, "555555", "11955556666", 10, 2, 1, 1, 30, 1, 0).Rows(0)("vf"))

        Dim wl_status As New List(Of String)
        For Each wc_item As String In {"BarButtonItem227", "BarButtonItem233"}
            pela_ribbon(wc_item, Sub(f)
                                     If TypeOf f Is frmCB_Administrar Or TypeOf f Is frmCDESC_Administrar Then
                                         ctl(f, "opTipoFiltro").EditValue = 1
                                         wl_status.Add(filtrar(f, "EM ABERTO", wn_cliente))
                                         If wc_item = "BarButtonItem227" Then
                                             CType(ctl(f, "cmdBarItem4"), DevExpress.XtraBars.BarItem).PerformClick()
                                             wl_status.Add(filtrar(f, "VENCIDO", wn_cliente))
                                         End If
                                     ElseIf TypeOf f Is frmCB_AlteraValidadeStatus Then
                                         wl_status.Add(ctl(f, "cmbStatus").Text)
                                         ctl(f, "cmbStatus").Text = "VENCIDO"
                                         ctl(f, "cmdConfirma").PerformClick()
                                     End If
                                 End Sub)
        Next
        ' Contato com o Cliente Cupom de Desconto, store 1 (the first store by name is preselected), validity up to the coupon's.
        pela_ribbon("BarButtonItem239", Sub(f)
                                            If TypeOf f Is frmCB_ContatoLoja Then
                                                ctl(f, "dtValidade2").DateTime = Today.AddDays(30)
                                                ctl(f, "LookUpEdit2").EditValue = 1
                                                ctl(f, "SimpleButton5").PerformClick()
                                                wl_status.Add(status(f, wn_cliente))
                                            End If
                                        End Sub)
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        Assert.Equal("EM ABERTO;EM ABERTO;VENCIDO;EM ABERTO;EM ABERTO", String.Join(";", wl_status))
        Assert.Equal(4, CInt(sql("select cod_status from cb_cabec where codigocb='444444' and cod_cliente=" & wn_cliente)))
    End Sub

End Class
