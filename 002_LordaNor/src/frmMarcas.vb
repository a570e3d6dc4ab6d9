''' <summary>
''' Lists brands and supplier names fetched from the server and binds them to the grid's binding
''' sources. The fetch goes through the local web service when wc_tipoacesso is "D" and through the
''' SOAP client otherwise. When stMarca.seleciona is set, the form acts as a picker that copies the
''' chosen row into stMarca and closes. Otherwise it offers include, alter, delete and print, where
''' inclusion reloads the tables only if the maintenance dialog sets wl_confirma. A further link
''' asks the server to relate brands to suppliers from purchase order history.
''' </summary>
Public Class frmMarcas

    ''' <summary>
    ''' Reassigned by carrega_dataset to the tables the service returns, so the Clear calls there
    ''' only empty the previous instances.
    ''' </summary>
    Public tbMarca As DataTable = New DataTable
    Public tbFornecedor As DataTable = New DataTable

    Private Sub frmMarcas_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' A failed load disposes the form during Load, so it is never shown with empty grids.
        If Not carrega_dataset() Then
            Dispose()
            Exit Sub
        End If
        ' Picker mode shows only Selecionar; otherwise the four editing links show instead.
        navSelecionar.Visible = stMarca.seleciona
        navIncluir.Visible = Not stMarca.seleciona
        navAlterar.Visible = Not stMarca.seleciona
        navExcluir.Visible = Not stMarca.seleciona
        navImprimir.Visible = Not stMarca.seleciona
    End Sub

    Function carrega_dataset() As Boolean
        tbMarca.Rows.Clear()
        tbFornecedor.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbMarca = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
                tbFornecedor = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "fornecedor", "codigo,fantasia", "fantasia", "")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The freshly created client is replaced by the one Rotinas.criar_obj_web(0)
                ' returns.
                ws = Rotinas.criar_obj_web(0)
                tbMarca = ws.carrega_cadastro_padrao(wn_wregcliente, "marca", "descricao")
                tbFornecedor = ws.carrega_cadastro_padrao_campos(wn_wregcliente, "fornecedor", "codigo,fantasia", "fantasia", "")
            End If

            Rotinas.fechar_aguardando()

            ' An empty result from either table counts as failure, so brands without any supplier
            ' rows also abort the load.
            If Rotinas.tb_Vazia(tbMarca) Or Rotinas.tb_Vazia(tbFornecedor) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            MarcaBindingSource.DataSource = tbMarca
            FornecedorBindingSource.DataSource = tbFornecedor
            Return True

        Catch ex As Exception
            ' The waiting indicator is closed here too, so an exception does not leave it open.
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If Not Rotinas.linha_valida(GridView1) Then Exit Sub

        ' The index from Rotinas.wn_linhadev is applied directly to tbMarca's rows.
        With tbMarca.Rows(Rotinas.wn_linhadev(GridView1))
            stMarca.codigo = .Item("codigo")
            stMarca.descricao = .Item("descricao")
            ' confirma tells the caller that a brand was chosen rather than the form being closed.
            stMarca.confirma = True
        End With
        Me.Dispose()

    End Sub

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        wc_operacao = "I"
        ' Reset before the dialog, so only the maintenance form setting it triggers a reload.
        wl_confirma = False
        frmMarcasManutencao.ShowDialog()
        If wl_confirma Then
            carrega_dataset()
        End If
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not Rotinas.linha_valida(GridView1) Then Exit Sub
        wc_operacao = "A"

        frmMarcasManutencao.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        RotinasDados.excluir_registro(tbMarca, Rotinas.wn_linhadev(GridView1), "marca", "codigo", "descricao", GridView1, False)
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Marcas", False)
    End Sub

    Private Sub NavBarItem1_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem1.LinkClicked
        If Not Rotinas.confirma("Relacionar", "Deseja relacionar as marcas com o fornecedor de acordo com o histórico de Pedidos de Compra ?") Then Exit Sub

        ' Set to False by an exception on either access path; the waiting indicator is closed in
        ' Finally regardless.
        Dim vl_conectou As Boolean = True
        Dim tbMsg As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                tbMsg = WebServiceLocal.FrmMarcasRelacionarAutomatico(wn_wregcliente)
            Catch ex As Exception
                vl_conectou = False
            Finally
                Rotinas.fechar_aguardando()
            End Try

        Else

            Try
                Rotinas.exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = Rotinas.criar_obj_web(0)
                tbMsg = ws.FrmMarcasRelacionarAutomatico(wn_wregcliente)
            Catch ex As Exception
                vl_conectou = False
            Finally
                Rotinas.fechar_aguardando()
            End Try

        End If
        If Not vl_conectou Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The server answers with a first row holding flag vf and text mensagem; False shows the
        ' text as an error, while success closes the form.
        If tbMsg.Rows(0)("vf") = False Then
            Rotinas.erro_comum(tbMsg.Rows(0)("mensagem"))
        Else
            Rotinas.mensagem("Atenção!", "Relacionamento efetuado com sucesso.")
            Me.Dispose()
        End If

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
