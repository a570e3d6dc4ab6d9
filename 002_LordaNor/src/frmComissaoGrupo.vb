''' <summary>
''' Loads the "grupo" table from either a local service or a SOAP web service, chosen by
''' wc_tipoacesso, binds it for editing and writes each row's comissaogrupo back one row at a time.
''' carrega_dataset runs at load, and the form disposes itself if loading fails. Saving walks
''' tbGrupo in order, stops at the first row whose update fails and closes the form only when none
''' failed. tbGrupo is shared by both steps, so edits made through the binding are what get saved.
''' </summary>
Public Class frmComissaoGrupo
    Public tbGrupo As New DataTable

    Private Sub frmComissaoGrupo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If carrega_dataset() = False Then
            Dispose()
        End If
    End Sub

    Public Function carrega_dataset() As Boolean
        ' The old rows are cleared before the service call, so a failed load leaves no stale rows
        ' in the current table.
        tbGrupo.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbGrupo = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "grupo", "descricao")
            Else
                Dim ws_Servico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_Servico = criar_obj_web(0)
                tbGrupo = ws_Servico.carrega_cadastro_padrao(wn_wregcliente, "grupo", "descricao")
            End If
            fechar_aguardando()

            ' An empty or missing result counts as a failure, which makes the Load handler dispose
            ' the form.
            If tb_Vazia(tbGrupo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Through this binding, grid edits go straight into the tbGrupo rows that navSalvar
            ' later reads.
            GrupoBindingSource.DataSource = tbGrupo

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        Dim i As Integer
        Dim wf As Boolean = True
        For i = 0 To tbGrupo.Rows.Count - 1
            With tbGrupo.Rows(i)
                wf = salvar_grupo(.Item("codigo"), .Item("comissaogrupo"))
            End With
            If wf = False Then
                Exit For
            End If
        Next
        'fim for i
        If wf Then
            ' With zero rows the loop never runs and wf stays True, so the form closes without
            ' calling the service.
            Dispose()
        End If
    End Sub

    Public Function salvar_grupo(wn_codigo As Integer, wn_valor As Single) As Boolean
        'grava o parametro 
        Dim tabelas As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")
        Dim wf As Boolean

        tabelas_IUD_criar(tabelas, tbcampos) 'or- cria as tabelas para geracao do insert, update, delete ou baixa geral 
        ' Describes a single update: table grupo, row where codigo equals wn_codigo, setting
        ' comissaogrupo as Decimal from wn_valor.
        tabelas_IUD_inserirtabela(tabelas, "update", "grupo", "codigo", wn_codigo) 'or- inclui as tabelas para update, insert, read ou delete
        tabelas_IUD_inserircampo(tbcampos, "grupo", "comissaogrupo", "Decimal", 0, Today, "", wn_valor, False) 'or- inclui os campos para update or insert, ou coloca criterio para leitura ou delete
        wf = True
        Dim tb As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tabelas, tbcampos, "", "", 0)
            Catch ex As Exception
                wf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws_Servico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_Servico = criar_obj_web(0)
                tb = ws_Servico.atualizar_tabelas_padrao(wn_wregcliente, tabelas, tbcampos, "", "", 0)
            Catch ex As Exception
                wf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' An exception on either path ends here with a generic connection message, and its text is
        ' not shown.
        If wf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' The first returned row carries the outcome: vf False means the server refused the
        ' update, with mensagem giving its reason.
        If tb.Rows(0).Item("vf") = False Then
            erro_comum(tb.Rows(0).Item("mensagem"))
            Return False
        End If

        Return True
    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closes without saving, so edits not yet sent to the service are lost.
        Dispose()
    End Sub
End Class
