' A dialog edits the cashback value of the payment method selected in frmCB_Parametros.GridView1,
' reading and writing that form's "venda_pagto" row directly. Load shows the current value and a
' "group - method" label. Confirm validates the value, builds a one-field update with the
' tabelas_IUD helpers, and sends it through either the local service or a SOAP client. Only after
' the server accepts it is the in-memory row updated and the dialog closed. Both events assume the
' parameters form is still open with the same row selected.
Partial Public Class frmCB_PercentualCashBack

    Private Sub frmCB_PercentualCashBack_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With frmCB_Parametros.dsTabelas.Tables("venda_pagto").Rows(wn_linhadev(frmCB_Parametros.GridView1))
            calCashBack.Value = .Item("cashback")
            Dim c_grupo As String
            ' The group code is resolved to its description through the "venda_pagtogrupo" table's
            ' codigo column.
            Dim n_grupo As Integer = .Item("cod_grupo")
            c_grupo = find_dataset(frmCB_Parametros.dsTabelas.Tables("venda_pagtogrupo"), "codigo", "descricao", n_grupo)
            lblForma.Text = c_grupo & " - " & .Item("descricao")
        End With
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Negative values are rejected. Values above 30 only warn, so 35 shows the warning and
        ' still goes on to confirmation.
        If Not calCashBack.Value >= 0 Then
            mensagem("Atenção!", "Cashback inválido.")
            Exit Sub
        End If
        If calCashBack.Value > 30 Then
            mensagem("Atenção!", "Cashback com valor acima do usual.")
        End If
        If Not confirma("Salvar", "Confirma Cashback ?") Then
            Exit Sub
        End If
        Dim bf As Boolean
        Dim retorno As DataTable
        ' bf records only whether the call threw. Failures reported by the service come back
        ' inside retorno.
        bf = True
        retorno = New DataTable
        Dim pag As Integer = frmCB_Parametros.dsTabelas.Tables("venda_pagto").Rows(wn_linhadev(frmCB_Parametros.GridView1)).Item("codigo")
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Call tabelas_IUD_criar(tabelas, campos)
        ' The request is one update on venda_pagto keyed by codigo = pag, changing only cashback.
        Call tabelas_IUD_inserirtabela(tabelas, "update", "venda_pagto", "codigo", pag)
        Call tabelas_IUD_inserircampo(campos, "venda_pagto", "cashback", "Decimal", 0, Today, "", calCashBack.Value, False)
        ' Access type "D" uses WebServiceLocal. Any other value goes through the client returned
        ' by criar_obj_web(0).
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                retorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                bf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim webserv As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webserv = criar_obj_web(0)
                retorno = webserv.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                bf = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not bf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        Else
            ' The first result row's vf flag decides success. On false, its mensagem is shown and
            ' the dialog stays open.
            If retorno.Rows(0).Item("vf") = False Then
                erro_comum(retorno.Rows(0).Item("mensagem"))
                Exit Sub
            End If
        End If
        ' The local row changes only after the server accepted the update, so the grid matches
        ' what was saved.
        frmCB_Parametros.dsTabelas.Tables("venda_pagto").Rows(wn_linhadev(frmCB_Parametros.GridView1)).Item("cashback") = calCashBack.Value
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Cancel closes without touching the row.
        Me.Dispose()
    End Sub

End Class
