''' <summary>
''' Loads the active loja table from a server into a lookup and sends bracketed script segments to
''' the server for one chosen loja or for code 0. On load, carrega_dataset fills the lookup, and the
''' form disposes itself if that fails. The option control enables the lookup only when its value is
''' 1. Generating splits the text into rows of a one-column table and picks the local or SOAP
''' service by wc_tipoacesso. The form closes only when the server's first row reports success.
''' </summary>
Public Class frmScriptLojas
    ''' <summary>
    ''' Replaced by the table each service call returns, so Rows.Clear only empties the previous
    ''' instance.
    ''' </summary>
    Dim tbLoja As New DataTable

    Private Sub frmScriptLojas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub

        End If

        ' Starting at option 2 keeps the lookup disabled, so scripts target loja 0 unless the user
        ' picks option 1.
        optLoja.EditValue = 2
        LookUpEdit2.Enabled = False
        txtScript.Text = ""

    End Sub


    Public Function carrega_dataset() As Boolean
        tbLoja.Rows.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" calls WebServiceLocal directly; any other value builds a SOAP client
            ' through criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbLoja = WebServiceLocal.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            Else
                Dim retVendas As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                retVendas = criar_obj_web(0)
                tbLoja = retVendas.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)

            End If
            fechar_aguardando()

            ' Rejecting an empty table also guards the Rows(0) read below.
            If tb_Vazia(tbLoja) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            LojaBindingSource.DataSource = tbLoja
            LookUpEdit2.EditValue = tbLoja.Rows(0)("codigo")
            Return True

        Catch ex As Exception
            ' Closes the waiting indicator here too, because the call above is skipped when the
            ' service throws.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False

        End Try

    End Function

    Private Sub optLoja_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged
        If optLoja.EditValue = 1 Then
            LookUpEdit2.Enabled = True
        Else
            LookUpEdit2.Enabled = False
        End If

    End Sub

    Private Sub navGerar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navGerar.LinkClicked
        txtScript.Text = Trim(txtScript.Text)
        If txtScript.Text = "" Then
            Exit Sub

        End If

        If Not confirma("Gear", "Pode gerar Script ?") Then
            Exit Sub

        End If

        Dim tbScript As New DataTable("script")
        tbScript.Columns.Add("texto", GetType(String))

        Dim wlinha As String = ""
        Dim wtexto As String = Trim(txtScript.Text)

        ' Each pass takes the text inside a bracket pair, then continues after that exact "[...]"
        ' text, so "[A] x [B]" gives rows "A" and "B". The loop ends when nothing is extracted.
        Do
            wlinha = conteudo_linha_entretexto(wtexto, "[", "]")
            If wlinha = "" Then
                Exit Do

            End If

            tbScript.Rows.Add()
            With tbScript.Rows(tbScript.Rows.Count - 1)
                .Item("texto") = wlinha
            End With

            wtexto = conteudo_linha_apostexto(wtexto, "[" & wlinha & "]")
        Loop

        If tbScript.Rows.Count = 0 Then
            mensagem("Atenção!", "Não existe Script para gerar.")
            Exit Sub

        End If

        ' Stays 0 unless option 1 is selected, in which case the lookup's codigo is sent.
        Dim wn_loja As Integer = 0
        If optLoja.EditValue = 1 Then
            wn_loja = LookUpEdit2.EditValue

        End If

        ' Set to False when either service call throws; the exception is discarded and only a
        ' generic message is shown.
        Dim wconect As Boolean = True
        Dim tb As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                '+++++++++++++++++++++++++++++++++++++++++++++++++
                tb = WebServiceLocal.frmScriptVelmerex(wn_wregcliente, wn_loja, tbScript)
                '+++++++++++++++++++++++++++++++++++++++++++++++++

            Catch ex As Exception
                wconect = False

            Finally
                fechar_aguardando()

            End Try

        Else
            Try
                exibir_aguardando()
                '+++++++++++++++++++++++++++++++++++++++++++++++++
                Dim retRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                retRetaguarda = criar_obj_web(0)
                tb = retRetaguarda.frmScriptVelmerex(wn_wregcliente, wn_loja, tbScript)
                '+++++++++++++++++++++++++++++++++++++++++++++++++
            Catch ex As Exception
                wconect = False

            Finally
                fechar_aguardando()

            End Try

        End If

        If wconect = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub

        End If

        ' The server reports through row 0: vf False shows its mensagem and keeps the form open
        ' with the text intact.
        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))
            Exit Sub

        End If

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Closes at once when the script box is blank; otherwise asks before discarding the text.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        txtScript.Text = Trim(txtScript.Text)
        If txtScript.Text = "" Then
            Me.Dispose()
            Exit Sub

        End If

        If Not confirma("Sair", "Pode sair ser gerar Script ?") Then
            Exit Sub

        End If

        Me.Dispose()

    End Sub

End Class
