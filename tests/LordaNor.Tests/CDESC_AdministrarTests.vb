' Controle de Cupons de Desconto: the last-call filter (Última Chamada) searches with the days and validity that its own frame shows.
Imports System.Windows.Forms
Imports LordaNor

Public Class CDESC_AdministrarTests
    Inherits TesteRibbon

    <Fact>
    Public Sub Ultima_chamada_busca_com_os_dias_do_seu_quadro()
        ' A coupon as Gerar Cupom records it, valid for 35 days.
        sql("insert into clientes (nome,fonecelular) values ('CLIENTE ULTIMA CHAMADA','11977778888')")
        Dim wn_cliente As Integer = sql("select max(codigo) from clientes")
        Assert.True(WebServiceLocal.CDESC_RegistrarLordaNor(1, wn_cliente, "666666", "11977778888", 10, 2, 1, 1, 35, 1, 0).Rows(0)("vf"))

        Dim wl_listado As Boolean = False
        pela_ribbon("BarButtonItem233", Sub(f)
                                            If TypeOf f Is frmCDESC_Administrar Then
                                                ' Última Chamada: coupons expiring within 40 days, validity from today to 60 days ahead.
                                                ctl(f, "opTipoFiltro").EditValue = 2
                                                ctl(f, "spDiasUltima").Value = 40
                                                ctl(f, "dtValidadeUltima1").DateTime = Today
                                                ctl(f, "dtValidadeUltima2").DateTime = Today.AddDays(60)
                                                ctl(f, "SimpleButton8").PerformClick()
                                                Dim tb As DataTable = CType(ctl(f, "CbadministrarBindingSource").DataSource, DataTable)
                                                wl_listado = tb.Select("cod_cliente=" & wn_cliente).Length = 1
                                            End If
                                        End Sub)
        Assert.True(wl_listado)
    End Sub
End Class
