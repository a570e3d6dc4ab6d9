' Form for adding a representative user or renaming one, chosen by the global wc_operacao, where
' "I" means insert and any other value edits the row focused in frmRepresentantes.GridView1.
' cmdConfirma checks the name and sends it to gravar_i or gravar_u, and the form disposes itself
' only when the save returns True. Each save calls WebServiceLocal when wc_tipoacesso is "D",
' otherwise a SOAP client from criar_obj_web(0). It then reads "vf" and "mensagem" from the first
' row of the returned table and sets wl_confirma to True on success.
Imports DevExpress.XtraEditors

Public Class frmRepresentanteNovo

    Private Sub frmRepresentanteNovo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If wc_operacao = "I" Then

            txtNome.Text = ""

        Else

            ' The row index comes from wn_linhadev on the other form's grid, and gravar_u reads
            ' that same row again, so the focus there must not move while this form is open.
            With frmRepresentantes.tbusuario.Rows(wn_linhadev(frmRepresentantes.GridView1))

                txtNome.Text = .Item("descricao")

            End With

        End If

    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Closes the form without saving, leaving wl_confirma untouched.
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        ' The name is trimmed before both checks, so "  ab " becomes "ab", passes the empty check,
        ' and is then rejected for being shorter than 3 characters.
        txtNome.Text = Trim(txtNome.Text)

        If txtNome.Text = "" Then

            mensagem("Atenção!", "Informe o nome do usuário.")
            txtNome.Focus()
            Exit Sub

        End If

        If Len(txtNome.Text) < 3 Then

            mensagem("Atenção!", "Nome do usuário deve ter pelo menos 3 caracteres.")
            txtNome.Focus()
            Exit Sub

        End If

        If wc_operacao = "I" Then
            ' On a False return the form stays open so the user can correct the name and retry.
            If gravar_i() Then Me.Dispose()
        Else
            If gravar_u() Then Me.Dispose()
        End If

    End Sub

    Public Function gravar_i() As Boolean

        txtNome.Text = Trim(txtNome.Text)

        Dim wl_conexweb As Boolean = True
        Dim tb As New DataTable

        If wc_tipoacesso = "D" Then

            Try

                exibir_aguardando()

                tb = WebServiceLocal.frmUsuarioRepresentante_Gravar_I(wn_wregcliente, txtNome.Text)

            Catch ex As Exception
                ' Any exception, not only a network failure, is reported below as a failure to
                ' connect.
                wl_conexweb = False
            Finally
                fechar_aguardando()
            End Try

        Else

            Try

                exibir_aguardando()

                Dim _webPro As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                _webPro = criar_obj_web(0)

                tb = _webPro.frmUsuarioRepresentante_Gravar_I(wn_wregcliente, txtNome.Text)

            Catch ex As Exception
                wl_conexweb = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If Not wl_conexweb Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' The server reports its result in row 0, where vf False means it rejected the save and
        ' mensagem holds the text passed to erro_comum.
        If tb.Rows(0).Item("vf") = False Then
            erro_comum(tb.Rows(0).Item("mensagem"))
            Return False
        End If

        wl_confirma = True

        mensagem("Atenção!", "Usuário " & txtNome.Text & " cadastrado com a senha inicial 123. Senha deve ser alterada antes de utilizar o sistema.")

        Return True

    End Function

    Public Function gravar_u() As Boolean

        ' Declining returns False before any request is built, so the form stays open.
        If Not confirma("Alterar Usuário", "Confirma alterações do usuário ?") Then
            Return False
        End If

        txtNome.Text = Trim(txtNome.Text)

        Dim wn_codigo As Integer = frmRepresentantes.tbusuario.Rows(wn_linhadev(frmRepresentantes.GridView1)).Item("codigo")

        Dim _tabelas As DataTable = New DataTable("tabelas")
        Dim _campos As DataTable = New DataTable("campos")

        ' This builds a generic update request with one table entry keyed on codigo = wn_codigo
        ' and one field entry setting descricao to the trimmed name.
        tabelas_IUD_criar(_tabelas, _campos)

        tabelas_IUD_inserirtabela(_tabelas, "update", "usuario_representante", "codigo", wn_codigo)
        tabelas_IUD_inserircampo(_campos, "usuario_representante", "descricao", "String", 0, Today, txtNome.Text, 0, False)

        Dim wl_conexweb As Boolean = True
        Dim tb As New DataTable

        If wc_tipoacesso = "D" Then

            Try

                exibir_aguardando()

                'Servidor fisico
                tb = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, _tabelas, _campos, "", "", 0)

            Catch ex As Exception
                wl_conexweb = False
            Finally
                fechar_aguardando()
            End Try

        Else

            Try

                exibir_aguardando()

                'Servidor internet ou cloud
                Dim _webPro As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()

                _webPro = criar_obj_web(0)

                tb = _webPro.atualizar_tabelas_padrao(wn_wregcliente, _tabelas, _campos, "", "", 0)

            Catch ex As Exception
                wl_conexweb = False
            Finally
                fechar_aguardando()
            End Try

        End If


        If Not wl_conexweb Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        If tb.Rows(0).Item("vf") = False Then
            erro_comum(tb.Rows(0).Item("mensagem"))
            Return False
        End If

        wl_confirma = True

        ' The grid row changes only after the server confirms the save, and AcceptChanges marks it
        ' unchanged so the edit is not left pending.
        With frmRepresentantes.tbusuario.Rows(wn_linhadev(frmRepresentantes.GridView1))
            .Item("descricao") = txtNome.Text
            frmRepresentantes.tbusuario.AcceptChanges()
        End With

        Return True

    End Function

End Class
