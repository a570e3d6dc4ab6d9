''' <summary>
''' Recebe os códigos de cliente (IDCliente da Massa de Dados), um por linha, e marca esses
''' clientes em filtroextra; frmCDESC_GerarCupom lista os marcados quando wl_confirma volta True.
''' </summary>
Public Class frmCDESC_MassaZenmetec

    Public tbClientes As New DataTable("clientes")

    Private Sub frmCDESC_MassaZenmetec_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tbClientes.Columns.Add("codigo", GetType(Integer))
        txtCodigos.Text = ""
    End Sub

    ''' <summary>
    ''' Linhas vazias ou não numéricas são ignoradas, e um código repetido entra uma vez só.
    ''' </summary>
    Public Function montar_lista() As Integer
        tbClientes.Rows.Clear()
        ' Splitting on both CR and LF with RemoveEmptyEntries drops the empty piece between a CR
        ' and its LF, so "12\r\n\r\n34" yields just "12" and "34".
        For Each wc_linha As String In txtCodigos.Text.Split(New Char() {vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Dim wn_codigo As Integer
            ' Zero and negative codes are dropped along with non-numeric lines, so "0" or "-5" add
            ' nothing.
            If Integer.TryParse(Trim(wc_linha), wn_codigo) AndAlso wn_codigo > 0 Then
                If tbClientes.Select("codigo=" & wn_codigo).Length = 0 Then tbClientes.Rows.Add(wn_codigo)
            End If
        Next
        Return tbClientes.Rows.Count
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' montar_lista rebuilds tbClientes on every click, so edits to the text fully replace the
        ' previous list.
        If montar_lista() = 0 Then
            mensagem("Atenção!", "Informe os códigos dos clientes, um por linha.")
            Exit Sub
        End If

        If Not confirma("Massa de Dados", "Confirma filtro com " & Format(tbClientes.Rows.Count, "n0") & " clientes ?") Then Exit Sub

        ' Any exception in either call path only clears this flag and is reported as a connection
        ' failure, without its text.
        Dim wl_conectado As Boolean = True
        Dim tbRetorno As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbRetorno = WebServiceLocal.frmCDESC_MassaZenmetec_salvar(wn_wregcliente, tbClientes)
            Catch ex As Exception
                wl_conectado = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbRetorno = ws.frmCDESC_MassaZenmetec_salvar(wn_wregcliente, tbClientes)
            Catch ex As Exception
                wl_conectado = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not wl_conectado Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' A refusal shows the server's message and leaves the dialog open, so the codes can be
        ' corrected and confirmed again.
        If tbRetorno.Rows(0).Item("vf") = False Then
            erro_comum(tbRetorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' This flag is set only after the server accepts the list; Cancel disposes without
        ' touching it.
        wl_confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
