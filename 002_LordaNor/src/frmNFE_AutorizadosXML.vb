' Lists the nfe_autorizados records in a grid and lets the user add or delete them.
' carrega_dataset fetches the table through WebServiceLocal or a SOAP client, depending on
' wc_tipoacesso, and binds it to NfeautorizadosBindingSource. Adding opens a separate dialog and
' reloads only if wl_confirma comes back True. Deleting sends a delete request keyed on codigo
' and, on success, removes the row locally without reloading.
Imports DevExpress.XtraNavBar
Public Class frmNFE_AutorizadosXML

    ''' <summary>
    ''' Replaced on each load; deletion reads and removes rows at the index given by
    ''' wn_linhadev(GridView1).
    ''' </summary>
    Dim tbAutorizados As New DataTable


    Private Sub frmNFE_AutorizadosXML_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A failed load disposes the form before it is shown.
        If Not carrega_dataset() Then Me.Dispose() : Exit Sub

    End Sub
    Public Function carrega_dataset() As Boolean
        tbAutorizados.Rows.Clear()
        Try

            exibir_aguardando()
            ' "D" routes the call to WebServiceLocal; any other value uses the client returned by
            ' criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbAutorizados = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "nfe_autorizados", "codigo")
            Else
                Dim cl As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                cl = criar_obj_web(0)
                tbAutorizados = cl.carrega_cadastro_padrao(wn_wregcliente, "nfe_autorizados", "codigo")
            End If
            fechar_aguardando()
            ' An empty result counts as failure, and the binding keeps its earlier table, which
            ' was already cleared at the start.
            If tb_Vazia(tbAutorizados) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_dataset = False
                Exit Function
            End If

            NfeautorizadosBindingSource.DataSource = tbAutorizados


            carrega_dataset = True




        Catch ex As System.Exception
            fechar_aguardando()
            erro_comum(ex.Message())
            carrega_dataset = False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' Reset first so a dialog closed without confirming does not reload because of an earlier
        ' confirmation.
        wl_confirma = False
        frmNFE_AutorizadosXML_Incluir.ShowDialog()
        If Not wl_confirma Then Exit Sub
        carrega_dataset()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        If confirma("Excluir", "Pode excluir registro ?") = False Then Exit Sub
        Dim l_codautorizado As Integer
        l_codautorizado = tbAutorizados.Rows(wn_linhadev(GridView1))("codigo")
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        tabelas_IUD_criar(tabelas, campos)
        tabelas_IUD_inserirtabela(tabelas, "delete", "nfe_autorizados", "codigo", l_codautorizado)
        Dim continuar As Boolean = True
        Dim vl_retorno As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                vl_retorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                continuar = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim cl As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                cl = criar_obj_web(0)
                vl_retorno = cl.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                continuar = False
            Finally
                fechar_aguardando()
            End Try
        End If
        ' Any exception is reported only as a connection failure; its message is dropped.
        If Not continuar Then mensagem("Atenção!", "Não foi possível conectar Servidor.") : Exit Sub

        ' The reply's first row carries vf, the success flag, and mensagem, the reason for a
        ' refusal.
        If vl_retorno.Rows(0)("vf") = False Then
            erro_comum(vl_retorno.Rows(0)("mensagem"))
            Exit Sub
        End If
        ' Delete followed by AcceptChanges removes the row outright, so the grid updates without
        ' another server load.
        tbAutorizados.Rows(wn_linhadev(GridView1)).Delete()
        tbAutorizados.AcceptChanges()

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
