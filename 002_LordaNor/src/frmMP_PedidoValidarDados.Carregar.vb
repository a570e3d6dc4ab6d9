Partial Public Class frmMP_PedidoValidarDados

    ''' <summary>
    ''' Fills both addresses from the order focused in frmMP_Pedidos, then looks up each postcode
    ''' so the Correios data can be copied into the fields.
    ''' </summary>
    Private Sub frmMP_PedidoValidarDados_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim dr As DataRow = frmMP_Pedidos.dsPedido.Tables("mp_pedido").Rows(wn_linhadev(frmMP_Pedidos.GridView1))

        ' A null or blank cnpj makes the buyer a person ("F"), because null & "" gives "" and Trim
        ' of "  " gives "". Any other value makes it a company ("J"), and this choice sets which
        ' frame is shown.
        wc_pessoa = IIf(Trim(dr.Item("cnpj") & "") = "", "F", "J")
        fraFisica.Visible = (wc_pessoa = "F")
        fraJuridica.Visible = (wc_pessoa = "J")

        opttipofatura.EditValue = dr.Item("tipofatura") & ""
        txtfcpf.Text = dr.Item("fcpf") & ""
        txtfnome.Text = dr.Item("fnome") & ""
        txtfnomej.Text = dr.Item("fnome") & ""
        txtCNPJ.Text = dr.Item("cnpj") & ""
        txtIE.Text = dr.Item("ie") & ""
        txtfendereco.Text = dr.Item("fendereco") & ""
        txtfnumero.Text = dr.Item("fnumero") & ""
        txtfcomplemento.Text = dr.Item("fcomplemento") & ""
        txtfbairro.Text = dr.Item("fbairro") & ""
        txtfcidade.Text = dr.Item("fcidade") & ""
        txtfestado.Text = dr.Item("festado") & ""
        txtfcep.Text = dr.Item("fcep") & ""
        ' A null IBGE code becomes 0, which valida_dados rejects. The billing CEP lookup below can
        ' still fill it.
        spfibge.Value = IIf(IsDBNull(dr.Item("fibge")), 0, dr.Item("fibge"))
        txtenome.Text = dr.Item("enome") & ""
        txteendereco.Text = dr.Item("eendereco") & ""
        txtenumero.Text = dr.Item("enumero") & ""
        txtecomplemento.Text = dr.Item("ecomplemento") & ""
        txtebairro.Text = dr.Item("ebairro") & ""
        txtecidade.Text = dr.Item("ecidade") & ""
        txteestado.Text = dr.Item("eestado") & ""
        txtecep.Text = dr.Item("ecep") & ""

        ' Fulfillment orders are invoiced by the channel, so their data is not checked.
        lblFull.Visible = Not IsDBNull(dr.Item("cod_contafull"))

        If frmMP_Pedidos.dsPedido.Tables.Contains("mp_pedidoitem") Then
            ' Clone copies only the schema. ImportRow then adds copies of the rows whose
            ' cod_pedido matches this order, so the grid shows only this order's items without
            ' changing the shared dataset.
            tbItens = frmMP_Pedidos.dsPedido.Tables("mp_pedidoitem").Clone
            For Each rwItem As DataRow In frmMP_Pedidos.dsPedido.Tables("mp_pedidoitem").Rows
                If rwItem("cod_pedido") = dr.Item("codigo") Then tbItens.ImportRow(rwItem)
            Next
            ConferenciaitensBindingSource.DataSource = tbItens
        End If

        ' Both lookups use this one table. The shipping block reads its row 0 after the second
        ' popular_tabela_cep call.
        Dim tbCEP As New dsFornecedor.completa_cepDataTable
        popular_tabela_cep(txtfcep.Text, 1, tbCEP)
        If tbCEP.Rows.Count > 0 Then
            With tbCEP.Rows(0)
                ' Trim drops the leading space when tipologradouro is empty, leaving only the
                ' street name.
                wc_enderecof = Trim(.Item("tipologradouro") & " " & .Item("logradouro"))
                wc_bairrof = .Item("bairro") & ""
                wc_cidadef = .Item("cidade") & ""
                wc_estadof = .Item("estado") & ""
                ' The looked-up code is used only when the order had none, so a stored nonzero
                ' code is kept.
                If spfibge.Value = 0 And Not IsDBNull(.Item("cidadeibge")) Then spfibge.Value = .Item("cidadeibge")
            End With
        End If
        ' The labels are set even when no row came back, and then show whatever the wc_ fields
        ' already hold.
        lblF1.Text = wc_enderecof
        lblF2.Text = wc_bairrof & " - " & wc_cidadef & " - " & wc_estadof

        ' Only the billing side takes an IBGE code from a lookup. The shipping result fills only
        ' the wc_*e fields and their labels.
        popular_tabela_cep(txtecep.Text, 1, tbCEP)
        If tbCEP.Rows.Count > 0 Then
            With tbCEP.Rows(0)
                wc_enderecoe = Trim(.Item("tipologradouro") & " " & .Item("logradouro"))
                wc_bairroe = .Item("bairro") & ""
                wc_cidadee = .Item("cidade") & ""
                wc_estadoe = .Item("estado") & ""
            End With
        End If
        lblE1.Text = wc_enderecoe
        lblE2.Text = wc_bairroe & " - " & wc_cidadee & " - " & wc_estadoe
    End Sub

End Class
