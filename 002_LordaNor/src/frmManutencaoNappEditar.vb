''' <summary>
''' Edits one napp_parametros record, either a new one or the one selected in frmManutencaoNapp's
''' grid. On load it binds the combos to that form's tbTipo and tbLoja tables and fills the fields
''' with defaults or from the selected tbParametros row. Confirming validates, builds two DataTables
''' describing the insert or update, sends them through a web service, and on success sets
''' wl_confirma and disposes the form. Load and confirm both read the parent form's tables and grid
''' selection, so these must stay in place while this form is open.
''' </summary>
Public Class frmManutencaoNappEditar

    Private Sub frmManutencaoNappEditar_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        NapptipoBindingSource.DataSource = frmManutencaoNapp.tbTipo
        LojaBindingSource.DataSource = frmManutencaoNapp.tbLoja

        If wc_operacao = "I" Then
            cmbLoja.Enabled = True
            ' Defaults come from the first row of each lookup table, so tbLoja and tbTipo need at
            ' least one row or Rows(0) throws.
            cmbLoja.EditValue = frmManutencaoNapp.tbLoja.Rows(0)("codigo")
            cmbTipo.EditValue = frmManutencaoNapp.tbTipo.Rows(0)("codigo")
            txtHost.Text = ""
            txtUsuario.Text = ""
            txtSenha.Text = ""
            optTipo.EditValue = False
        Else
            ' The same wn_linhadev lookup is repeated on confirm to get the key, so the grid
            ' selection must not change in between.
            With frmManutencaoNapp.tbParametros.Rows(wn_linhadev(frmManutencaoNapp.GridView1))
                ' The store cannot change on edit, which is why the update branch sends no
                ' cod_loja field.
                cmbLoja.Enabled = False
                cmbLoja.EditValue = .Item("cod_loja")
                cmbTipo.EditValue = .Item("cod_tipo")
                txtHost.Text = .Item("wchost")
                txtUsuario.Text = .Item("wcusuario")
                txtSenha.Text = .Item("wcsenha")
                optTipo.EditValue = .Item("enviartotal")
            End With
        End If

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        If consiste_campos() = False Then Exit Sub

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")

        Call tabelas_IUD_criar(tabelas, campos)

        If wc_operacao = "I" Then

            ' Insert passes an empty key column and key 0; update passes "codigo" and the row's
            ' key.
            Call tabelas_IUD_inserirtabela(tabelas, "insert", "napp_parametros", "", 0)

            Call tabelas_IUD_inserircampo(campos, "napp_parametros", "cod_loja", "Int", cmbLoja.EditValue, Today, "", 0, False)
            Call tabelas_IUD_inserircampo(campos, "napp_parametros", "cod_tipo", "Int", cmbTipo.EditValue, Today, "", 0, False)
            ' Each value goes in the argument slot for its type: Int fifth, String seventh, Bit
            ' last, with the unused slots left as 0, "" or False.
            Call tabelas_IUD_inserircampo(campos, "napp_parametros", "wchost", "String", 0, Today, txtHost.Text, 0, False)
            Call tabelas_IUD_inserircampo(campos, "napp_parametros", "wcusuario", "String", 0, Today, txtUsuario.Text, 0, False)
            Call tabelas_IUD_inserircampo(campos, "napp_parametros", "wcsenha", "String", 0, Today, txtSenha.Text, 0, False)
            Call tabelas_IUD_inserircampo(campos, "napp_parametros", "enviartotal", "Bit", 0, Today, "", 0, optTipo.EditValue)

        Else

            Dim cod As Integer = frmManutencaoNapp.tbParametros.Rows(wn_linhadev(frmManutencaoNapp.GridView1)).Item("codigo")

            Call tabelas_IUD_inserirtabela(tabelas, "update", "napp_parametros", "codigo", cod)

            Call tabelas_IUD_inserircampo(campos, "napp_parametros", "cod_tipo", "Int", cmbTipo.EditValue, Today, "", 0, False)
            Call tabelas_IUD_inserircampo(campos, "napp_parametros", "wchost", "String", 0, Today, txtHost.Text, 0, False)
            Call tabelas_IUD_inserircampo(campos, "napp_parametros", "wcusuario", "String", 0, Today, txtUsuario.Text, 0, False)
            Call tabelas_IUD_inserircampo(campos, "napp_parametros", "wcsenha", "String", 0, Today, txtSenha.Text, 0, False)
            Call tabelas_IUD_inserircampo(campos, "napp_parametros", "enviartotal", "Bit", 0, Today, "", 0, optTipo.EditValue)

        End If

        Dim vf As Boolean = True
        Dim tbl As New DataTable

        ' When wc_tipoacesso is "D" the call goes through WebServiceLocal, otherwise through the
        ' SOAP client from criar_obj_web(0), with the same arguments.
        If wc_tipoacesso = "D" Then
            Try
                Call exibir_aguardando()
                tbl = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                vf = False
            Finally
                Call fechar_aguardando()
            End Try
        Else
            Try
                Call exibir_aguardando()
                Dim libs As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                libs = criar_obj_web(0)
                tbl = libs.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                vf = False
            Finally
                Call fechar_aguardando()
            End Try
        End If

        ' Any exception from either path is reported as a connection failure.
        If vf = False Then
            Call mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The reply's first row carries a vf flag and, on failure, the mensagem shown to the user.
        If tbl.Rows(0)("vf") = False Then
            Call erro_comum(tbl.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' wl_confirma tells the caller the record was saved; cancel disposes without setting it.
        wl_confirma = True
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Trims the text boxes in place, then checks in order and stops at the first failure, with a
    ''' message and focus on that control.
    ''' </summary>
    Function consiste_campos() As Boolean

        txtHost.Text = Trim(txtHost.Text)
        txtUsuario.Text = Trim(txtUsuario.Text)
        txtSenha.Text = Trim(txtSenha.Text)

        If wc_operacao = "I" Then
            Dim i As Integer
            ' On insert, an existing row with the same cod_loja blocks the save, so each store
            ' keeps one configuration.
            For i = 0 To frmManutencaoNapp.tbParametros.Rows.Count - 1
                With frmManutencaoNapp.tbParametros.Rows(i)
                    If .Item("cod_loja") = cmbLoja.EditValue Then
                        Call mensagem("Atenção!", "Loja já tem configuração cadastrada.")
                        cmbLoja.Focus()
                        Return False
                    End If
                End With
            Next
        End If

        ' Host is required only for type code 1; user and password are always required.
        If cmbTipo.EditValue = 1 Then
            If txtHost.Text = "" Then
                Call mensagem("Atenção!", "Informe o Host.")
                txtHost.Focus()
                Return False
            End If
        End If

        If txtUsuario.Text = "" Then
            Call mensagem("Atenção!", "Informe o Usuário.")
            txtUsuario.Focus()
            Return False
        End If

        If txtSenha.Text = "" Then
            Call mensagem("Atenção!", "Informe a Senha.")
            txtSenha.Focus()
            Return False
        End If

        Return True

    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
