''' <summary>
''' Lets the user review and change the ICMS, PIS and COFINS values of each item of the current
''' invoice (stNFE.codnota) and send them back to the server. carrega_dataset fetches the items on
''' load and binds them to the grid, and the save link reads the same tbImpostos rows to build the
''' data it sends. Each server call goes to WebServiceLocal when wc_tipoacesso is "D" and otherwise
''' to a SOAP client from criar_obj_web(0). A failed call keeps the form open with a message, and a
''' successful save or adjustment disposes the form.
''' </summary>
Public Class frmNFE_AjusteImpostos
    ''' <summary>
    ''' Public, and replaced with the server's table by carrega_dataset; the save handler reads its
    ''' rows, so grid edits made through the binding source are what gets sent.
    ''' </summary>
    Public tbImpostos As New DataTable

    Private Sub frmNFE_AjusteImpostos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The invoice-total adjustment is offered only to the user whose descricao is "VELMEREX";
        ' the designer also starts it hidden.
        If stUsuario.descricao = "VELMEREX" Then
            navAjusteValorNota.Visible = True
        Else
            navAjusteValorNota.Visible = False
        End If

        ' A failed load disposes the form, so it is not left open with an empty grid.
        If carrega_dataset() = False Then
            Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when the server returned at least one item row and it was bound to the
    ''' grid; an exception and an empty result both show an error and return False.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        ' Clears the previous table's rows before the variable is pointed at the newly fetched
        ' table.
        tbImpostos.Rows.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' Both branches ask for the same seven columns of nfe_itens, filtered by cod_cabec
                ' equal to the current invoice code.
                tbImpostos = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "nfe_itens", "codigo,codigoproduto,descricaoproduto,qtd,p_icms_valor,p_pis_valor,p_cofins_valor", "codigo", "", "cod_cabec", stNFE.codnota)
            Else
                Dim obj = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                obj = criar_obj_web(0)
                tbImpostos = obj.carrega_cadastro_padrao_int_2order(wn_wregcliente, "nfe_itens", "codigo,codigoproduto,descricaoproduto,qtd,p_icms_valor,p_pis_valor,p_cofins_valor", "codigo", "", "cod_cabec", stNFE.codnota)
            End If
            fechar_aguardando()

            If tb_Vazia(tbImpostos) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            NfeajusteimpostosBindingSource.DataSource = tbImpostos

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        If confirma("Salvar", "Pode salvar impostos ?") = False Then
            Exit Sub
        End If

        ' Totals are summed as Decimal from tbImpostos itself, not from the Single columns of
        ' dtEnvio; for three items with ICMS 1.5, 2.0 and 0.5, c_total_icms ends at 4.0.
        Dim c_total_icms As Decimal = 0
        Dim c_total_pis As Decimal = 0
        Dim c_total_cofins As Decimal = 0

        Dim dtEnvio As New DataTable("envio")
        dtEnvio.Columns.Add("codigo", Type.GetType("System.Int32"))
        dtEnvio.Columns.Add("p_icms_valor", Type.GetType("System.Single"))
        dtEnvio.Columns.Add("p_pis_valor", Type.GetType("System.Single"))
        dtEnvio.Columns.Add("p_cofins_valor", Type.GetType("System.Single"))

        Dim x As Integer
        ' Rows are appended to dtEnvio in the same order, so index x addresses the matching row in
        ' both tables.
        For x = 0 To tbImpostos.Rows.Count - 1
            With tbImpostos.Rows(x)
                dtEnvio.Rows.Add()
                dtEnvio.Rows(x).Item("codigo") = .Item("codigo")
                dtEnvio.Rows(x).Item("p_icms_valor") = .Item("p_icms_valor")
                dtEnvio.Rows(x).Item("p_pis_valor") = .Item("p_pis_valor")
                dtEnvio.Rows(x).Item("p_cofins_valor") = .Item("p_cofins_valor")

                c_total_icms += .Item("p_icms_valor")
                c_total_pis += .Item("p_pis_valor")
                c_total_cofins += .Item("p_cofins_valor")
            End With
        Next

        ' Only an exception clears vf; a refusal by the server comes back instead in the returned
        ' table's vf and mensagem columns.
        Dim vf As Boolean = True

        Dim tb As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = WebServiceLocal.frmNFE_AjsuteImpostos(wn_wregcliente, stNFE.codnota, c_total_icms, c_total_pis, c_total_cofins, dtEnvio)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim obj = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                obj = criar_obj_web(0)
                tb = obj.frmNFE_AjsuteImpostos(wn_wregcliente, stNFE.codnota, c_total_icms, c_total_pis, c_total_cofins, dtEnvio)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        Else
            ' Only the first returned row is read: a false vf shows the server's message and keeps
            ' the form open, otherwise the form closes.
            If tb.Rows(0).Item("vf") = False Then
                erro_comum(tb.Rows(0).Item("mensagem"))
                Exit Sub
            Else
                Dispose()
            End If
        End If
    End Sub

    Private Sub navTrocar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navTrocar.LinkClicked
        ' The value-replacement dialog opens only when linha_valida accepts the current state of
        ' GridView3.
        If linha_valida(GridView3) = False Then
            Exit Sub
        End If

        frmNFE_AjusteImpostosTrocarValor.ShowDialog()
    End Sub

    Private Sub navAjusteValorNota_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAjusteValorNota.LinkClicked
        If confirma("Ajuste Valor", "Pode ajustar valor da nota. EXCLUSIVO USUÁRIO VELMEREX ?") = False Then
            Exit Sub
        End If

        ' Follows the same call and result pattern as saving, but sends only the invoice code and
        ' no item values or totals.
        Dim vf As Boolean = True

        Dim tb As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = WebServiceLocal.frmNFE_AjsuteValorNotaVelmerex(wn_wregcliente, stNFE.codnota)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim obj = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                obj = criar_obj_web(0)
                tb = obj.frmNFE_AjsuteValorNotaVelmerex(wn_wregcliente, stNFE.codnota)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        Else
            If tb.Rows(0).Item("vf") = False Then
                erro_comum(tb.Rows(0).Item("mensagem"))
                Exit Sub
            Else
                Dispose()
            End If
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closes without sending anything, so grid edits are not saved.
        Dispose()
    End Sub
End Class
