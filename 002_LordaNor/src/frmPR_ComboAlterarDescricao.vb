''' <summary>
''' Edits the description of a combo header. On load it copies the description from the
''' frmPR_Combos.tbCombos row that wn_linhadev picks for GridView1. On confirm it trims and checks
''' the text, then builds an update of pr_combocabec keyed by stPromocao.codcabec and sends it to
''' the server. The local row changes only after the server reports vf true. Either button closes
''' the form by disposing it.
''' </summary>
Public Class frmPR_ComboAlterarDescricao

    Private Sub frmPR_ComboAlterarDescricao_Load(sender As Object, e As EventArgs) Handles Me.Load

        txtDescricao.Text = frmPR_Combos.tbCombos.Rows(wn_linhadev(frmPR_Combos.GridView1))("descricao")

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        txtDescricao.Text = Trim(txtDescricao.Text)
        ' A blank or whitespace-only description is rejected before anything is sent.
        If txtDescricao.Text = "" Then mensagem("Atenção!", "Informe a descrição do combo.") : Exit Sub

        ' criar tabelas
        Dim t As New DataTable("tabelas")
        Dim c As New DataTable("campos")
        tabelas_IUD_criar(t, c)
        ' inserir tabela
        tabelas_IUD_inserirtabela(t, "update", "pr_combocabec", "codigo", stPromocao.codcabec)
        ' campos
        tabelas_IUD_inserircampo(c, "pr_combocabec", "descricao", "String", 0, Today, txtDescricao.Text, 0, False)

        ' enviar informações
        Dim sincronizar As Boolean = True
        Dim ws As New DataTable
        ' When wc_tipoacesso is "D" the update goes through WebServiceLocal; otherwise it goes
        ' through the SOAP client from criar_obj_web(0). Both return the same result table.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ws = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, t, c, "", "", 0)
            Catch ex As Exception
                sincronizar = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim objWeb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objWeb = criar_obj_web(0)
                ws = objWeb.atualizar_tabelas_padrao(wn_wregcliente, t, c, "", "", 0)
            Catch ex As Exception
                sincronizar = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' Any exception from either call lands here with ws still empty, so this check must come
        ' before reading ws.Rows(0).
        If sincronizar = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.") : Exit Sub
        End If

        If ws.Rows(0)("vf") = False Then
            erro_comum(ws.Rows(0)("mensagem")) : Exit Sub
        End If

        ' atualizar registro localmente
        frmPR_Combos.tbCombos.Rows(wn_linhadev(frmPR_Combos.GridView1))("descricao") = txtDescricao.Text
        ' AcceptChanges marks the row unchanged because the server already holds the new value.
        frmPR_Combos.tbCombos.Rows(wn_linhadev(frmPR_Combos.GridView1)).AcceptChanges()

        Me.Dispose()

    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click

        Me.Dispose()

    End Sub

End Class
