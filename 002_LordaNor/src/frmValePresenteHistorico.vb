''' <summary>
''' Shows the transaction history of the gift voucher selected in frmValePresente and lets the user
''' issue a cancellation code for one history entry. On load, the form reads the voucher number and
''' key from that form's selected row. It then fetches the matching valepresentehistorico rows,
''' either through WebServiceLocal or through a SOAP client, depending on wc_tipoacesso. It also
''' binds lookup tables owned by frmValePresente. The cancel action checks the selected entry,
''' generates a code, sends an update writing it to codcancela, and reports the code to the user.
''' </summary>
Public Class frmValePresenteHistorico
    Dim tbHistorico As New DataTable
    Dim wn_codvale As Integer

    Private Sub frmValePresenteHistorico_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form depends on frmValePresente's tbVale and GridView2 already being filled with a
        ' row selected.
        Dim row As DataRow = frmValePresente.tbVale.Rows(wn_linhadev(frmValePresente.GridView2))
        Me.LabelControl1.Text = row("numero")
        ' This key filters the history by cod_vale in carregar_dataset.
        Me.wn_codvale = row("codigo")

        ' On failure the form is disposed before any lookup binding happens.
        If Not carregar_dataset() Then
            Me.Dispose()
            Exit Sub
        End If

        LojaBindingSource.DataSource = frmValePresente.tbLoja
        UsuarioBindingSource.DataSource = frmValePresente.tbUsuario
        ValepresenteoperacaoBindingSource.DataSource = frmValePresente.tbOperacao
    End Sub

    Public Function carregar_dataset() As Boolean
        ' The result stays True unless the result is empty or an exception occurs.
        carregar_dataset = True

        tbHistorico.Rows.Clear()
        Try
            exibir_aguardando()

            ' Both routes pass the same arguments. "D" uses WebServiceLocal, and any other value
            ' uses the client returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbHistorico = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "valepresentehistorico", "codigo", "cod_vale", Me.wn_codvale)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbHistorico = ws.carrega_cadastro_padrao_int(wn_wregcliente, "valepresentehistorico", "codigo", "cod_vale", Me.wn_codvale)
            End If

            fechar_aguardando()

            ' When tb_Vazia reports the table empty, this counts as a load failure and the Load
            ' handler disposes the form.
            If tb_Vazia(tbHistorico) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ValepresentehistoricoBindingSource.DataSource = tbHistorico
        Catch ex As Exception
            ' The waiting indicator is closed on this path too, so it never stays open after an
            ' error.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navCancela_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancela.LinkClicked
        If Not linha_valida(Me.GridView2) Then Exit Sub

        ' Only cod_operacao 1 or 2 passes this check. An entry with 3, for example, is rejected.
        If tbHistorico.Rows(wn_linhadev(Me.GridView2))("cod_operacao") <> 1 And tbHistorico.Rows(wn_linhadev(Me.GridView2))("cod_operacao") <> 2 Then
            mensagem("Atenção!", "Rotina disponível apenas para lançamentos de VENDA ou RECARGA.")
            Exit Sub
        End If

        ' A value of 0 or below is rejected, so only positive entries can get a code.
        If tbHistorico.Rows(wn_linhadev(Me.GridView2))("valor") <= 0 Then
            mensagem("Atenção!", "Rotina disponível apenas para lançamentos de CRÉDITO.")
            Exit Sub
        End If

        If Not confirma("Cancelamento", "Pode gerar código de cancelamento para o Vale Presente ?") Then
            Exit Sub
        End If

        ' The code is derived from the entry's codigo and becomes the value stored in codcancela.
        Dim wc_codcancela As String = gerar_cancelamento_generico(tbHistorico.Rows(wn_linhadev(Me.GridView2))("codigo"))

        Dim wn_codigoalterar As Integer = tbHistorico.Rows(wn_linhadev(Me.GridView2))("codigo")

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")

        tabelas_IUD_criar(tabelas, campos)

        ' Definição do id atualizar
        tabelas_IUD_inserirtabela(tabelas, "update", "valepresentehistorico", "codigo", wn_codigoalterar)

        tabelas_IUD_inserircampo(campos, "valepresentehistorico", "codcancela", "String", 0, Today, wc_codcancela, 0, False)

        ' This flag separates a connection failure from a rejection reported by the server in
        ' tb_retorno.
        Dim wl_servicook As Boolean = True

        Dim tb_retorno As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb_retorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                wl_servicook = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)

                tb_retorno = ws.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                wl_servicook = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not wl_servicook Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The server answers with a first row whose vf flag marks success. When vf is False, its
        ' mensagem is shown and tbHistorico is left unreloaded.
        If tb_retorno.Rows(0)("vf") = False Then
            erro_comum(tb_retorno.Rows(0)("mensagem"))
            Exit Sub
        End If

        mensagem("Cancelamento", "Código de cancelamento gerado com número: " & wc_codcancela & "." & vbCrLf & "Informe o código para a Loja concluir a operação.")
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form without saving anything further.
        Me.Dispose()
    End Sub
End Class
