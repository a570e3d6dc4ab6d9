''' <summary>
''' Form for choosing a location from frmTitulo_Pagar.tbLocal and assigning it to every title
''' selected in frmTitulo_Pagar's grid. The nav link and a grid double-click both call
''' trocar_local_titulo_marcados and dispose the form only when it returns True, so a failure keeps
''' the form open. That function collects the selected title codes into a one-column table and asks
''' for confirmation when more than one is marked. It then sends the codes to a web service chosen
''' by wc_tipoacesso and, on success, writes the new location into the matching local rows.
''' </summary>
Public Class frmCP_LocalTituloSelecionar

    Private Sub frmCP_LocalTituloSelecionar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CplocaltituloBindingSource.DataSource = frmTitulo_Pagar.tbLocal
    End Sub

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked

        If trocar_local_titulo_marcados() Then
            Me.Dispose()
        End If

    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick

        If trocar_local_titulo_marcados() Then
            Me.Dispose()
        End If

    End Sub

    Public Function trocar_local_titulo_marcados() As Boolean

        If Not linha_valida(GridView1) Then
            Return False
        End If

        ' wn_linhadev turns the focused grid row into a tbLocal row index, and that row supplies
        ' the chosen location's code and description.
        Dim wn_codigo_local As Integer = frmTitulo_Pagar.tbLocal.Rows(wn_linhadev(GridView1))("codigo")
        Dim wc_descricao_local As String = frmTitulo_Pagar.tbLocal.Rows(wn_linhadev(GridView1))("descricao")

        Dim tbMarcado As New DataTable("envio")
        tbMarcado.Columns.Add("codigo", GetType(Integer))

        Dim wn_linha As Integer

        Dim wn_qtde_marcado As Integer = 0

        ' Loops over view rows. GetDataSourceRowIndex maps each one back to tbTitulo, whose order
        ' can differ from the sorted or filtered view.
        For wn_linha = 0 To frmTitulo_Pagar.GridView1.RowCount - 1
            If frmTitulo_Pagar.GridView1.IsRowSelected(wn_linha) Then
                With frmTitulo_Pagar.tbTitulo.Rows(frmTitulo_Pagar.GridView1.GetDataSourceRowIndex(wn_linha))
                    tbMarcado.Rows.Add()
                    tbMarcado.Rows(tbMarcado.Rows.Count - 1)("codigo") = .Item("codigo")
                    wn_qtde_marcado = wn_qtde_marcado + 1
                End With
            End If
        Next

        ' With one marked title, the call is sent without asking for confirmation.
        If wn_qtde_marcado > 1 Then
            If Not confirma("Alterar Local", "Confirma alteração de local para " & wn_qtde_marcado & " títulos ?") Then
                Return False
            End If
        End If

        Dim vf As Boolean = True
        Dim tbRetorno As New DataTable

        ' With "D", WebServiceLocal is called. Any other value uses a SOAP client from
        ' criar_obj_web(0).
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbRetorno = WebServiceLocal.frmCP_TituloAlterarLocalMarcados(wn_wregcliente, wn_codigo_local, tbMarcado)
            Catch ex As Exception
                vf = False
            Finally
                ' Runs in Finally, so the waiting indicator closes even when the call throws.
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim webChaveNF As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webChaveNF = criar_obj_web(0)
                tbRetorno = webChaveNF.frmCP_TituloAlterarLocalMarcados(wn_wregcliente, wn_codigo_local, tbMarcado)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        Else
            ' The reply's first row carries a vf flag and a mensagem text.
            If tbRetorno.Rows(0)("vf") = False Then
                erro_comum(tbRetorno.Rows(0)("mensagem"))
                Return False
            Else
                ' Every tbTitulo row is compared with every sent code. For example, 3 codes and
                ' 200 rows make 600 comparisons.
                For wn_linha = 0 To frmTitulo_Pagar.tbTitulo.Rows.Count - 1
                    With frmTitulo_Pagar.tbTitulo.Rows(wn_linha)
                        For wn_contador = 0 To tbMarcado.Rows.Count - 1
                            If .Item("codigo") = tbMarcado.Rows(wn_contador)("codigo") Then
                                .Item("cod_local") = wn_codigo_local
                                .Item("localtitulo_descricao") = wc_descricao_local
                            End If
                        Next
                    End With
                Next
                ' AcceptChanges marks the edited rows as unchanged.
                frmTitulo_Pagar.tbTitulo.AcceptChanges()
                Return True
            End If
        End If

    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
