' Collects a free-text history note for the current marketplace order and saves it as a new row in
' mp_statuspedidohistorico. The confirm handler validates the text and asks for confirmation. It
' then describes the insert as a table list plus a field list and sends both to the server's
' atualizar_tabelas_padrao. On success it sets wl_confirma and closes the form.
Imports System.Data

Public Class frmMP_PedidoHistoricoIncluir

    Private Sub frmMP_PedidoHistoricoIncluir_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        memoHistorico.Text = ""

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        ' Trimming before the empty check rejects whitespace-only input and stores the note
        ' without surrounding blanks.
        memoHistorico.Text = Trim(memoHistorico.Text)

        If memoHistorico.Text = "" Then
            mensagem("Atenção!", "Informe o histórico.")
            Exit Sub
        End If

        If confirma("Incluir", "Confirma inclusão ?") = False Then Exit Sub

        Dim dtTabelas As New DataTable("tabelas")
        Dim dtCampos As New DataTable("campos")
        ' Both DataTables must be shaped by tabelas_IUD_criar before rows are added to them.
        tabelas_IUD_criar(dtTabelas, dtCampos)


        tabelas_IUD_inserirtabela(dtTabelas, "insert", "mp_statuspedidohistorico", "", 0)

        tabelas_IUD_inserircampo(dtCampos, "mp_statuspedidohistorico", "cod_pedido", "Int", stMarketPlace.codpedido, Today, "", 0.0F, False)
        tabelas_IUD_inserircampo(dtCampos, "mp_statuspedidohistorico", "cod_usuario", "Int", stUsuario.codigo, Today, "", 0.0F, False)
        tabelas_IUD_inserircampo(dtCampos, "mp_statuspedidohistorico", "cod_statusde", "Int", stMarketPlace.codstatusatual, Today, "", 0.0F, False)
        ' Both status fields receive the current status, so the row records a note without a
        ' status change.
        tabelas_IUD_inserircampo(dtCampos, "mp_statuspedidohistorico", "cod_statuspara", "Int", stMarketPlace.codstatusatual, Today, "", 0.0F, False)
        tabelas_IUD_inserircampo(dtCampos, "mp_statuspedidohistorico", "dtmovimento", "Date", 0, Today, "", 0.0F, False)
        tabelas_IUD_inserircampo(dtCampos, "mp_statuspedidohistorico", "obs", "String", 0, Today, memoHistorico.Text, 0.0F, False)

        Dim vl_conectou As Boolean = True
        Dim dtRetorno As New DataTable

        ' Access type "D" calls WebServiceLocal directly. Any other value goes through the SOAP
        ' client, with the same arguments.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dtRetorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, dtTabelas, dtCampos, "", "", 0)
            Catch ex As Exception
                vl_conectou = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim soap_s As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                soap_s = criar_obj_web(0)
                dtRetorno = soap_s.atualizar_tabelas_padrao(wn_wregcliente, dtTabelas, dtCampos, "", "", 0)
            Catch ex As Exception
                vl_conectou = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' Checked first because dtRetorno is still empty when the call threw.
        If vl_conectou = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' Column vf in the first returned row flags success, and mensagem carries the server's
        ' error text.
        If dtRetorno.Rows(0)("vf") = False Then
            erro_comum(dtRetorno.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' Set only after a successful insert.
        wl_confirma = True
        Me.Dispose()


    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs)
        Me.Dispose()

    End Sub
End Class
