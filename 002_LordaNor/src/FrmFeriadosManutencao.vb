''' <summary>
''' Add/edit dialog for a single holiday record. `wc_operacao` picks the mode: "I" means insert, and
''' any other value means edit. On load, the fields are either cleared or filled from the grid row
''' selected in `frmFeriados.tbFeriado`. Confirm validates the input, then calls `feriado_incluir`
''' or `feriado_alterar`. Each of these asks for confirmation and sends the data through
''' `WebServiceLocal` or a SOAP client. On success it mirrors the change into
''' `frmFeriados.tbFeriado` so the list updates without a reload, and the form is disposed.
''' </summary>
Public Class frmFeriadosManutencao
    ''' <summary>
    ''' Key of the record being edited. It is 0 in insert mode and is the key sent with the update
    ''' request.
    ''' </summary>
    Private wn_codigo As Integer
    Private Sub frmFeriadosManutencao_Load(sender As Object, e As EventArgs) Handles Me.Load
        If wc_operacao = "I" Then
            dtInicio.DateTime = Today
            txtDescricao.Text = ""
            wn_codigo = 0
        Else
            Dim x_dr As DataRow
            ' The row index comes from `frmFeriados.GridView1`, so that form must be open with a
            ' row selected.
            x_dr = frmFeriados.tbFeriado.Rows(wn_linhadev(frmFeriados.GridView1))
            dtInicio.DateTime = x_dr("dtferiado")
            txtDescricao.Text = x_dr("descricao")
            wn_codigo = x_dr("codigo")
        End If
    End Sub
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Trimming first means a description of only spaces is rejected.
        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição para o feriado.")
            Exit Sub
        End If
        ' Dates earlier than six months before today are rejected. For example, on 15 March the
        ' limit is 15 September of the previous year: 14 September fails and 15 September passes.
        If dtInicio.DateTime < Today.AddMonths(-6) Then
            mensagem("Atenção!", "Data inválida para o feriado.")
            Exit Sub
        End If

        ' The form is disposed only when saving succeeds. On failure it stays open so the user can
        ' retry.
        If wc_operacao = "I" Then
            If feriado_incluir() Then
                Me.Dispose()
            End If
        Else
            If feriado_alterar() Then
                Me.Dispose()
            End If
        End If
    End Sub
    Public Function feriado_incluir() As Boolean
        If Not confirma("Incluir", "Pode incluir feriado ?") Then
            Return False
        End If

        ' Builds a one-column table with the `codigo` of every row in `frmFeriados.tbLoja`. The
        ' new row added each pass lands at index `wnr` because the table starts empty.
        Dim dtLojas As New DataTable("envio")
        dtLojas.Columns.Add("codigo", GetType(Integer))

        For wnr As Integer = 0 To frmFeriados.tbLoja.Rows.Count - 1
            Dim x_drloja As DataRow
            x_drloja = frmFeriados.tbLoja.Rows(wnr)
            dtLojas.Rows.Add()
            dtLojas.Rows(wnr).Item("codigo") = x_drloja("codigo")
        Next

        Dim conectado As Boolean = True
        Dim dt As New DataTable

        ' "D" calls `WebServiceLocal` directly; any other value uses the client from
        ' `criar_obj_web(0)`. Any exception becomes a connection failure, and the wait indicator
        ' is closed either way.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dt = WebServiceLocal.frmFuncFeriadoIncluir(wn_wregcliente, dtInicio.DateTime, txtDescricao.Text, dtLojas)
            Catch ex As Exception
                conectado = False
            End Try
            fechar_aguardando()
        Else
            Try
                exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                dt = ws.frmFuncFeriadoIncluir(wn_wregcliente, dtInicio.DateTime, txtDescricao.Text, dtLojas)
            Catch ex As Exception
                conectado = False
            End Try
            fechar_aguardando()
        End If

        If Not conectado Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        ' The first reply row carries the success flag `vf` and an error `mensagem`. At least one
        ' row is expected.
        If dt.Rows(0).Item("vf") = False Then
            erro_comum(dt.Rows(0).Item("mensagem"))
            Return False
        End If

        ' The new local row takes the `codigo` returned by the server, so later edits can key on
        ' it.
        frmFeriados.tbFeriado.Rows.Add()
        Dim x_dr As DataRow
        x_dr = frmFeriados.tbFeriado.Rows(frmFeriados.tbFeriado.Rows.Count - 1)
        x_dr("codigo") = dt.Rows(0).Item("codigo")
        x_dr("dtferiado") = dtInicio.DateTime
        x_dr("descricao") = txtDescricao.Text

        Return True
    End Function
    Public Function feriado_alterar() As Boolean
        If Not confirma("Alterar", "Pode alterar feriado ?") Then
            Return False
        End If
        Dim conectado As Boolean = True
        Dim dt As New DataTable
        Dim dt_tabelas As New DataTable("tabelas")
        Dim dt_campos As New DataTable("campos")
        ' Describes an update on `func_feriadocab` where `codigo = wn_codigo`. The date field
        ' passes its value in the date slot, the text field in the string slot, and unused slots
        ' get filler values.
        tabelas_IUD_criar(dt_tabelas, dt_campos)
        tabelas_IUD_inserirtabela(dt_tabelas, "update", "func_feriadocab", "codigo", wn_codigo)
        tabelas_IUD_inserircampo(dt_campos, "func_feriadocab", "dtferiado", "Date", 0, dtInicio.DateTime, "", 0.0F, False)
        tabelas_IUD_inserircampo(dt_campos, "func_feriadocab", "descricao", "String", 0, Today, txtDescricao.Text, 0.0F, False)
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dt = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, dt_tabelas, dt_campos, "", "", 0)
            Catch ex As Exception
                conectado = False
            End Try
            fechar_aguardando()
        Else
            Try
                exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                dt = ws.atualizar_tabelas_padrao(wn_wregcliente, dt_tabelas, dt_campos, "", "", 0)
            Catch ex As Exception
                conectado = False
            End Try
            fechar_aguardando()
        End If

        If Not conectado Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        If dt.Rows(0).Item("vf") = False Then
            erro_comum(dt.Rows(0).Item("mensagem"))
            Return False
        End If

        Dim x_dr As DataRow
        ' Re-reads the current grid selection, so it must still be the row that was loaded.
        x_dr = frmFeriados.tbFeriado.Rows(wn_linhadev(frmFeriados.GridView1))
        x_dr("dtferiado") = dtInicio.DateTime
        x_dr("descricao") = txtDescricao.Text

        Return True
    End Function
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Cancelling leaves `tbFeriado` unchanged.
        Me.Dispose()
    End Sub
End Class
