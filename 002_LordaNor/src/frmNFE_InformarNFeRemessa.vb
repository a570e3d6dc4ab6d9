''' <summary>
''' Lets the user edit the remittance date, number, series and access key of the receipt selected in
''' frmNotasRecebidas' grid. Load copies the row's values into the editors and keeps its codigo in
''' wn_codigo. Save checks the key, sends one update for pedcompra_recebecabec through a web
''' service, and copies the same values back into the grid row only after the server reports
''' success.
''' </summary>
Public Class frmNFE_InformarNFeRemessa
    ''' <summary>
    ''' Holds the selected row's codigo and is used as the key of the update.
    ''' </summary>
    Private wn_codigo As Integer

    ''' <summary>
    ''' The row is found through wn_linhadev on the grid; a null remittance date falls back to
    ''' today.
    ''' </summary>
    Private Sub frmNFE_InformarNFeRemessa_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim row As DataRow = frmNotasRecebidas.tbNotas.Rows(wn_linhadev(frmNotasRecebidas.GridView1))
        LabelControl1.Text = row("numeronf")
        LabelControl2.Text = row("razao").ToString
        If IsDBNull(row("emissaonfRemessa")) Then
            DateEdit1.DateTime = Today
        Else
            DateEdit1.DateTime = row("emissaonfRemessa")
        End If
        TextEdit1.Text = row("numeronfRemessa")
        TextEdit2.Text = row("serienfRemessa")
        txtChaveAcesso.Text = row("chaveacessonfeRemessa")
        wn_codigo = row("codigo")
        row = Nothing
    End Sub

    Private Sub cmdSalvar_Click(sender As Object, e As EventArgs) Handles cmdSalvar.Click
        ' Spaces are stripped before the 44-character length check.
        txtChaveAcesso.Text = tira_espacos(txtChaveAcesso.Text)
        txtChaveAcesso.Text = Trim(txtChaveAcesso.Text)

        ' An empty key skips validation and is saved empty; a non-empty key must have 44
        ' characters and pass validachavenfe.
        If txtChaveAcesso.Text <> "" Then
            If Len(txtChaveAcesso.Text) <> 44 Then
                mensagem("Atenção!", "Chave de Acesso deve conter 44 caracteres.")
                Exit Sub
            Else
                If validachavenfe(txtChaveAcesso.Text) = False Then
                    mensagem("Atenção!", "Chave de Acesso inválida.")
                    Exit Sub
                End If
            End If
        End If
        '===============================================
        'SALVAR ALTERACOES
        '===============================================
        Dim tbs As New DataTable("tabelas")
        Dim cps As New DataTable("campos")

        ' Builds one update row keyed by codigo = wn_codigo; the date field passes its value in
        ' the sixth argument, and the string fields pass theirs in the seventh.
        tabelas_IUD_criar(tbs, cps)
        tabelas_IUD_inserirtabela(tbs, "update", "pedcompra_recebecabec", "codigo", wn_codigo)
        tabelas_IUD_inserircampo(cps, "pedcompra_recebecabec", "emissaonfRemessa", "Date", 0, DateEdit1.DateTime, "", 0, False)
        tabelas_IUD_inserircampo(cps, "pedcompra_recebecabec", "numeronfRemessa", "String", 0, Today, Trim(TextEdit1.Text), 0, False)
        tabelas_IUD_inserircampo(cps, "pedcompra_recebecabec", "serienfRemessa", "String", 0, Today, Trim(TextEdit2.Text), 0, False)
        tabelas_IUD_inserircampo(cps, "pedcompra_recebecabec", "chaveacessonfeRemessa", "String", 0, Today, txtChaveAcesso.Text, 0, False)

        Dim wb_Comunicacao As Boolean = True
        Dim wt_resultado As New DataTable
        ' Access type "D" calls WebServiceLocal directly; any other type uses a SOAP client from
        ' criar_obj_web(0). Any exception marks the call as failed, and Finally always closes the
        ' waiting indicator.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wt_resultado = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbs, cps, "", "", 0)
            Catch ex As Exception
                wb_Comunicacao = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wws = criar_obj_web(0)
                wt_resultado = wws.atualizar_tabelas_padrao(wn_wregcliente, tbs, cps, "", "", 0)
            Catch ex As Exception
                wb_Comunicacao = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If wb_Comunicacao = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The first result row carries vf and mensagem; false shows the message and keeps the form
        ' open.
        If wt_resultado.Rows(0)("vf") = False Then
            erro_comum(wt_resultado.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' Writes the saved values into the grid row, then AcceptChanges leaves it unmarked as
        ' modified, since the database already holds them.
        Dim row As DataRow = frmNotasRecebidas.tbNotas.Rows(wn_linhadev(frmNotasRecebidas.GridView1))
        row("emissaonfRemessa") = DateEdit1.DateTime
        row("numeronfRemessa") = Trim(TextEdit1.Text)
        row("serienfRemessa") = Trim(TextEdit2.Text)
        row("chaveacessonfeRemessa") = txtChaveAcesso.Text
        row = Nothing
        frmNotasRecebidas.tbNotas.Rows(wn_linhadev(frmNotasRecebidas.GridView1)).AcceptChanges()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Closes without saving.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Dispose()
    End Sub
End Class
