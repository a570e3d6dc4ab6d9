''' <summary>
''' Lists stores in a grid bound to a table loaded either from WebServiceLocal or from a SOAP
''' client, depending on wc_tipoacesso, and acts on the focused grid row. When stLoja.selecionar is
''' set the form works as a picker: only the select link is shown, and choosing a row writes its
''' codigo and siglaloja into stLoja and closes the form. Otherwise the links open dialogs that read
''' the current store through stLoja or shared flags. The inventory toggle first saves one field
''' through gravar_u and only then updates the row in memory. Loading must succeed before any link
''' is used, since every handler indexes tbLoja by the grid's row.
''' </summary>
Public Class frmLojas

    ''' <summary>
    ''' Status rows from status_geral, ordered by codigo; a new table replaces this one on each load
    ''' and is then bound to StatusgeralBindingSource.
    ''' </summary>
    Dim tbStatus As New DataTable

    ''' <summary>
    ''' Store rows ordered by fantasia. Each load assigns a new table, so the binding source must be
    ''' pointed at it again after every load.
    ''' </summary>
    Public tbLoja As New DataTable

    ''' <summary>
    ''' Visibility is set before loading so picker mode hides every editing action. If loading
    ''' fails, the form disposes itself and liberar_bloquear_botoes is never reached.
    ''' </summary>
    Private Sub frmLojas_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        navIncluir.Visible = Not stLoja.selecionar
        navAlterar.Visible = Not stLoja.selecionar
        navExcluir.Visible = Not stLoja.selecionar
        navBloqueioTransferencia.Visible = Not stLoja.selecionar
        navLogoTipo.Visible = Not stLoja.selecionar
        navSMS.Visible = Not stLoja.selecionar
        navLiberacaoPedido.Visible = Not stLoja.selecionar
        navEstabelecimentos.Visible = Not stLoja.selecionar

        navSelecionar.Visible = stLoja.selecionar

        If Not carrega_datasets() Then
            Me.Dispose()
            Exit Sub
        End If

        Call liberar_bloquear_botoes(NavBarControl1)

    End Sub

    ''' <summary>
    ''' Clears both tables and then replaces them with the server's results. The wait indicator is
    ''' closed on both the success and the exception path. It fails only when both tables come back
    ''' empty, so one empty table still binds and returns True. On False the error has already been
    ''' shown, and Load closes the form.
    ''' </summary>
    Function carrega_datasets() As Boolean

        tbStatus.Rows.Clear()
        tbLoja.Rows.Clear()

        Try

            exibir_aguardando()

            ' Both branches make the same two calls with the same table and order arguments; only
            ' the target object differs.
            If wc_tipoacesso = "D" Then

                tbStatus = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "status_geral", "codigo")
                tbLoja = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "loja", "fantasia")

            Else

                Dim webserver As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                webserver = criar_obj_web(0)

                tbStatus = webserver.carrega_cadastro_padrao(wn_wregcliente, "status_geral", "codigo")
                tbLoja = webserver.carrega_cadastro_padrao(wn_wregcliente, "loja", "fantasia")
            End If

            fechar_aguardando()

            If tb_Vazia(tbStatus) And tb_Vazia(tbLoja) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Rebinding is required because the fields now hold new DataTable instances, not the
            ' ones bound before.
            StatusgeralBindingSource.DataSource = tbStatus
            LojaBindingSource.DataSource = tbLoja

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked

        ' wn_linhadev turns the grid's focused row into the tbLoja row index used for both reads.
        If Not linha_valida(GridView1) Then Exit Sub

        ' stLoja carries the choice out of the form once Dispose closes it.
        stLoja.confirma = True
        stLoja.codigo = tbLoja.Rows(wn_linhadev(GridView1))("codigo")
        stLoja.siglaloja = tbLoja.Rows(wn_linhadev(GridView1))("siglaloja")

        Me.Dispose()

    End Sub

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked

        ' The maintenance dialog reads wc_operacao and sets wl_confirma when it saves; the list
        ' reloads only in that case.
        wc_operacao = "I"
        wl_confirma = False

        frmLojasManutencao.ShowDialog()

        If wl_confirma Then carrega_datasets()

    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked

        If Not linha_valida(GridView1) Then Exit Sub

        ' Uses the same shared flags as insert, and no reload follows the dialog.
        wc_operacao = "A"
        wl_confirma = False

        frmLojasManutencao.ShowDialog()

    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        With tbLoja.Rows(wn_linhadev(GridView1))

            ' Active stores are refused before any delete request is sent. excluir_registro
            ' receives the table, the row index, the key column and the display column.
            If .Item("ativo") = True Then
                mensagem("Atenção!", "Lojas ativas não podem ser excluídas.")
                Exit Sub
            End If

            Call excluir_registro(tbLoja, wn_linhadev(GridView1), "loja", "codigo", "fantasia", GridView1, False)
        End With
    End Sub

    Private Sub navInventarioInicial_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navInventarioInicial.LinkClicked

        If Not linha_valida(GridView1) Then Exit Sub

        With tbLoja.Rows(wn_linhadev(GridView1))
            Dim texto As String
            Dim valor As Integer

            ' Toggles between 0 and 1. A row at 0 offers initial inventory (valor 1), and any
            ' other value offers standard inventory (valor 0). For example, inventario_inicial = 1
            ' shows the standard-inventory prompt and sends 0.
            If .Item("inventario_inicial") = 0 Then
                texto = "Deseja configurar a loja para fazer Inventário Inicial ?"
                valor = 1
            Else
                texto = "Deseja configurar a loja para fazer Inventário Padrão ?"
                valor = 0
            End If

            If confirma("Tipo de Inventário", texto) Then
                If gravar_u(.Item("codigo"), valor) Then
                    ' The row changes only after the server confirms. AcceptChanges then marks it
                    ' unchanged so it does not count as a pending edit.
                    .Item("inventario_inicial") = valor
                    .AcceptChanges()
                End If
            End If
        End With
    End Sub

    Private Sub navBloqueioTransferencia_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navBloqueioTransferencia.LinkClicked

        If Not linha_valida(GridView1) Then Exit Sub

        frmLojasBloqueioTransferencia.ShowDialog()

    End Sub

    Private Sub navLogoTipo_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navLogoTipo.LinkClicked

        If Not linha_valida(GridView1) Then Exit Sub

        frmLojaLogoTipo.ShowDialog()

    End Sub

    Private Sub navSMS_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSMS.LinkClicked

        If Not linha_valida(GridView1) Then Exit Sub

        frmLojasSMS.ShowDialog()

    End Sub

    Private Sub navLiberacaoPedido_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navLiberacaoPedido.LinkClicked

        If Not linha_valida(GridView1) Then Exit Sub

        frmLojasLetra.ShowDialog()

    End Sub

    Private Sub navEstabelecimentos_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEstabelecimentos.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub

        ' The dialog reads the store from stLoja, so codigo and fantasia must be set before
        ' ShowDialog.
        stLoja.codigo = tbLoja.Rows(wn_linhadev(GridView1))("codigo")
        stLoja.fantasia = tbLoja.Rows(wn_linhadev(GridView1))("fantasia")

        frmLojaCodigosConciliacao.ShowDialog()
    End Sub

    Private Sub navRPE_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navRPE.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub

        ' Same hand-off through stLoja as the establishments link, here for frmLojasCartaoProprio.
        stLoja.codigo = tbLoja.Rows(wn_linhadev(GridView1))("codigo")
        stLoja.fantasia = tbLoja.Rows(wn_linhadev(GridView1))("fantasia")

        frmLojasCartaoProprio.ShowDialog()

    End Sub
    ''' <summary>
    ''' Builds an update request for one table and one field: the loja row keyed by codigo, with
    ''' inventario_inicial as Int. It sends the request to the same target that carrega_datasets
    ''' chose. It returns False with a connection message if the call throws, or with the server's
    ''' message if the reply's first row has vf False.
    ''' </summary>
    Function gravar_u(wn_codigo As Integer, wn_inventario_inicial As Integer) As Boolean

        Dim ok As Boolean = True

        Dim wp_tabelaret As New DataTable

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")

        Call tabelas_IUD_criar(tabelas, campos)

        Call tabelas_IUD_inserirtabela(tabelas, "update", "loja", "codigo", wn_codigo)

        Call tabelas_IUD_inserircampo(campos, "loja", "inventario_inicial", "Int", wn_inventario_inicial, Today, "", 0, False)

        If wc_tipoacesso = "D" Then

            Try

                exibir_aguardando()

                wp_tabelaret = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)

            Catch ex As Exception
                ok = False
            Finally
                fechar_aguardando()
            End Try

        Else

            Try

                exibir_aguardando()

                Dim webserver As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                webserver = criar_obj_web(0)

                wp_tabelaret = webserver.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)

            Catch ex As Exception
                ok = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If ok = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' Reached only when the call did not throw; the server's verdict is read from the first
        ' row of its reply.
        If wp_tabelaret.Rows(0).Item("vf") = False Then
            erro_comum(wp_tabelaret.Rows(0).Item("mensagem"))
            Return False
        End If

        Return True

    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
