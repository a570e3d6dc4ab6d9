' Lets the user create or rename a grade record by its name. On load, the insert mode ("I") starts
' with an empty name; otherwise the name comes from the row selected in frmCadastroGrade.
' Confirming builds a table and field change description and sends it to the server. A successful
' reply patches the grid row when editing, sets wl_confirma and closes the form.
Imports DevExpress.XtraEditors


Public Class frmCadastroGradeManutencao
    Private Sub frmCadastroGradeManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If VariaveisPublicas.wc_operacao = "I" Then
            txtNome.Text = ""
        Else
            ' The row is found through wn_linhadev on frmCadastroGrade.GridView1, so that form
            ' must stay open with a row selected.
            With frmCadastroGrade.tbGrade.Rows(wn_linhadev(frmCadastroGrade.GridView1))
                txtNome.Text = .Item("nome")
            End With
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim chave As Integer

        ' Because of Trim, a name made only of spaces is rejected before any request is built.
        If Trim(txtNome.Text) = "" Then
            mensagem("Atenção!", "Informe o nome da grade.")
            Exit Sub
        End If

        'grava
        tabelas_IUD_criar(tabelas, campos)
        ' Insert sends key 0 with an empty descricao and the nome; update uses codigo as the key
        ' column with the selected row's value and sends only nome.
        If VariaveisPublicas.wc_operacao = "I" Then
            chave = 0
            tabelas_IUD_inserirtabela(tabelas, "insert", "grade", "", 0)
            tabelas_IUD_inserircampo(campos, "grade", "descricao", "String", 0, Today, "", 0, False)
            tabelas_IUD_inserircampo(campos, "grade", "nome", "String", 0, Today, Trim(txtNome.Text), 0, False)
        Else
            chave = frmCadastroGrade.tbGrade.Rows(wn_linhadev(frmCadastroGrade.GridView1)).Item("codigo")
            tabelas_IUD_inserirtabela(tabelas, "update", "grade", "codigo", chave)
            tabelas_IUD_inserircampo(campos, "grade", "nome", "String", 0, Today, Trim(txtNome.Text), 0, False)
        End If

        Dim l_webservicenuvemconecta As Boolean = True

        Dim tbretornows As New DataTable

        ' Access type "D" goes through WebServiceLocal; any other value uses the SOAP client from
        ' criar_obj_web(0), with the same arguments.
        If VariaveisPublicas.wc_tipoacesso = "D" Then

            Try
                exibir_aguardando()
                tbretornows = WebServiceLocal.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                l_webservicenuvemconecta = False
            Finally
                fechar_aguardando()
            End Try

        Else

            Try
                exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                ws = criar_obj_web(0)
                tbretornows = ws.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                l_webservicenuvemconecta = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If l_webservicenuvemconecta = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' The reply's first row carries the vf success flag and the mensagem text.
            If tbretornows.Rows(0)("vf") = False Then
                erro_comum(tbretornows.Rows(0)("mensagem"))
            Else

                ' AcceptChanges leaves the edited row with no pending change; the insert case adds
                ' no row here.
                If VariaveisPublicas.wc_operacao = "A" Then
                    With frmCadastroGrade.tbGrade.Rows(wn_linhadev(frmCadastroGrade.GridView1))
                        .Item("nome") = Trim(txtNome.Text)
                        .AcceptChanges()
                    End With
                End If

                ' Only this path sets wl_confirma; cancelling disposes without setting it.
                VariaveisPublicas.wl_confirma = True
                Me.Dispose()
            End If
        End If

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
