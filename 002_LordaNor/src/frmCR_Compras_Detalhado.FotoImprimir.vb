Partial Public Class frmCR_Compras_Detalhado

    Private Sub navFoto_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFoto.LinkClicked
        ' The folder setup is checked and an empty photo folder stops the action, both before any
        ' grid row is read.
        If Not verifica_nomes_pastas_digitais() Then
            erro_comum("Não foi possível verificar a configuração da Pasta Digital")
            Exit Sub
        End If
        If stDigital.pasta_fotos = "" Then
            mensagem("Atenção!", "Para utilizar o arquivo digital de fotos, faça a configuração da PASTA DIGITAL no grupo MANUTENÇÃO.")
            Exit Sub
        End If
        If Not linha_valida(GridView1) Then Exit Sub
        With tbRecebimento_detalhado.Rows(wn_linhadev(GridView1))
            stModelo.cod_modelo = .Item("codigo_modelo")
            stModelo.descr_modelo = .Item("modelo_descricao")
            stModelo.descr_marca = .Item("marca_descricao")
            stModelo.descr_genero = .Item("genero_descricao")
        End With
        ' so_exibir is set before the photo form opens. Disposing its default instance makes
        ' ShowDialog build a fresh form with no state from its last use.
        stDigital.so_exibir = True
        frmDigitalFotos.Dispose()
        frmDigitalFotos.ShowDialog()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        botao_imprimir(GridControl1, GridView1, "Compras Detalhadas", True)
    End Sub

End Class
