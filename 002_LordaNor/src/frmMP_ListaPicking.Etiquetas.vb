' Manages shipping-label links for the picking list's order rows and handles the toolbar buttons
' for grid layouts and closing the form. carregar_etiqueta fetches a label link for a row that has
' none, and cmdEtiquetaAlternativa takes it from a lookup of the order by its idplugg. Both
' persist the link through atualizar_link_etiqueta, which reaches the data either directly or
' through the web service, depending on wc_tipoacesso. Both then call AcceptChanges on mp_pedido
' so the edited row is not left as a pending change.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Partial Public Class frmMP_ListaPicking
    Inherits DevExpress.XtraEditors.XtraForm

    Function carregar_etiqueta(wn_linha As Integer) As Boolean
        'carrega etiqueta de envio

        Dim wc_linktemp As String = ""
        ' A row whose link is null or only spaces counts as having no link, so it is the only case
        ' that triggers a fetch. An existing link is kept untouched.
        If IsDBNull(dsPedido.Tables("mp_pedido").Rows(wn_linha).Item("linketiqueta")) = False Then
            If Trim(dsPedido.Tables("mp_pedido").Rows(wn_linha).Item("linketiqueta")) <> "" Then
                wc_linktemp = Trim(dsPedido.Tables("mp_pedido").Rows(wn_linha).Item("linketiqueta"))
            End If
        End If

        If wc_linktemp = "" Then
            ' retornar_label_plug takes a one-row table carrying the order's idPlugg. After it
            ' succeeds, the code reads the link from the first row of tbLinksPdf.
            Dim tb As DataTable = New DataTable
            tb.Columns.Add("idPlugg", GetType(String))
            tb.Rows.Add()
            tb.Rows(0).Item("idPlugg") = dsPedido.Tables("mp_pedido").Rows(wn_linha).Item("idPlugg")

            If retornar_label_plug(tb) Then

                ' Keeps the previous value so the row can be restored if saving the new link fails
                ' or throws.
                Dim wo_linkant As Object = dsPedido.Tables("mp_pedido").Rows(wn_linha).Item("linketiqueta")
                Try
                    ' Rows.Count converts to Boolean here, so any nonzero count counts as true.
                    ' When the table is empty, the row is left unchanged and the function still
                    ' returns True.
                    If tbLinksPdf.Rows.Count Then
                        dsPedido.Tables("mp_pedido").Rows(wn_linha).Item("linketiqueta") = tbLinksPdf.Rows(0).Item("linkpdf")
                        If atualizar_link_etiqueta(dsPedido.Tables("mp_pedido").Rows(wn_linha).Item("codigo"), dsPedido.Tables("mp_pedido").Rows(wn_linha).Item("linketiqueta")) = False Then
                            dsPedido.Tables("mp_pedido").Rows(wn_linha).Item("linketiqueta") = wo_linkant
                            Return False
                        End If
                    End If
                Catch ex As Exception
                    dsPedido.Tables("mp_pedido").Rows(wn_linha).Item("linketiqueta") = wo_linkant
                    Return False
                End Try

            End If

        End If


        ' AcceptChanges also runs when no fetch happened or no link was found, so the function
        ' returns True in those cases too.
        dsPedido.Tables("mp_pedido").AcceptChanges()

        ' The result is True unless saving the fetched link failed.
        Return True
    End Function

    Function atualizar_link_etiqueta(ByVal wn_codigopedido As Integer, ByVal wc_link As String) As Boolean

        Dim tabelas As DataTable = New DataTable("tabelas")
        Dim campos As DataTable = New DataTable("campos")

        ' Builds a description of one update on mp_pedido, keyed by codigo, that sets only the
        ' linketiqueta field.
        tabelas_IUD_criar(tabelas, campos)
        tabelas_IUD_inserirtabela(tabelas, "update", "mp_pedido", "codigo", wn_codigopedido)
        tabelas_IUD_inserircampo(campos, "mp_pedido", "linketiqueta", "String", 0, Today, wc_link, 0, True)

        Dim wl_passou As Boolean = True
        Dim tb_ret As DataTable = New DataTable


        ' With "D" the update runs through the local atualizar_tabelas_padrao. Any other value
        ' sends the same tables through the web service client from criar_obj_web(0).
        If wc_tipoacesso = "D" Then
            Try
                tb_ret = atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                wl_passou = False
            End Try
        Else
            Try
                Dim wsnv As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsnv = criar_obj_web(0)

                tb_ret = wsnv.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                wl_passou = False
            End Try

        End If

        If wl_passou = False Then Return False

        ' Success needs both no exception and a true "vf" flag in the first result row.
        If tb_ret.Rows(0).Item("vf") = False Then
            Return False
        End If

        Return True

    End Function

    Private Sub cmdSalvarLayout1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdSalvarLayout1.ItemClick
        ' The two grids are saved under separate keys, the form name and the form name plus "2".
        ' The delete handler below uses the same keys.
        salvar_layout_grid(GridView1, Me.Name, True)
        salvar_layout_grid(GridView2, Me.Name & "2", False)
    End Sub

    Private Sub cmdExcluirLayout1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdExcluirLayout1.ItemClick
        excluir_layout_grid(Me.Name, True)
        excluir_layout_grid(Me.Name & "2", False)
    End Sub

    Private Sub cmdSair1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdSair1.ItemClick
        Me.Dispose()
    End Sub

    Private Sub cmdEtiquetaAlternativa_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdEtiquetaAlternativa.ItemClick
        If linha_valida(GridView1) = False Then Exit Sub

        Dim wc_idplugg As String = ""
        With dsPedido.Tables("mp_pedido").Rows(wn_linhadev(GridView1))
            wc_idplugg = Trim(.Item("idplugg").ToString)
        End With

        If wc_idplugg = "" Then Exit Sub


        ' Takes the campo_originalid setting from the first parameters row and passes it to the
        ' order lookup.
        Dim wn_campocod As Integer = dsTabelas.Tables("mp_parametros").Rows(0).Item("campo_originalid")

        Dim ds As New DataSet
        ds = receber_pedidos_pluggto_ID(wc_idplugg, tbCanalAux, wn_campocod)


        If ds.Tables("pai").Rows.Count = 0 Then
            mensagem("Atenção!", "Pedido não encontrado.")
            Exit Sub
        End If

        ' The link is used only when the idplugg lookup returns exactly one order.
        If ds.Tables("pai").Rows.Count > 1 Then
            mensagem("Atenção!", "Mais de um pedido com mesmo ID. Entre em contato com o Suporte LordaNor.")
            Exit Sub
        End If


        If ds.Tables("pai").Rows(0).Item("linketiqueta") <> "" Then
            Try
                With dsPedido.Tables("mp_pedido").Rows(wn_linhadev(GridView1))
                    ' The link is saved to storage first. Only after that succeeds is the grid row
                    ' updated and accepted, so a failed save leaves the row as it was.
                    If atualizar_link_etiqueta(.Item("codigo"), ds.Tables("pai").Rows(0).Item("linketiqueta")) = False Then
                        mensagem("Atenção!", "Não foi possível gravar o link da etiqueta.")
                        Exit Sub
                    End If
                    .Item("linketiqueta") = ds.Tables("pai").Rows(0).Item("linketiqueta")
                    dsPedido.Tables("mp_pedido").AcceptChanges()
                End With
            Catch ex As Exception
                mensagem("Atenção!", "Não foi possível gravar o link da etiqueta.")
            End Try
        Else
            mensagem("Atenção!", "Não foram encontrados documentos para impressão.")
            Exit Sub
        End If


    End Sub

End Class
