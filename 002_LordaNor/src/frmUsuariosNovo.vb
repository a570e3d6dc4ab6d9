''' <summary>
''' Form for creating or editing a user, working with the user grid on frmUsuarios. On load it
''' fetches the active stores and the user types other than code 1, either through WebServiceLocal
''' when wc_tipoacesso is "D" or through a SOAP client. When wc_operacao is "I" it starts with blank
''' fields; otherwise it fills them from the grid's selected row and keeps the starting values. On
''' confirm, it checks the name and then calls gravar_i or gravar_u, which send the name, type,
''' store and every loaded store code to the server. Saves that succeed set wl_confirma, and updates
''' are also written back into frmUsuarios.tbusuario.
''' </summary>
Public Class frmUsuariosNovo

    ''' <summary>
    ''' Starting values kept so cmdConfirma can tell whether anything changed. wn_lojainicio holds
    ''' -1 when the row has no store.
    ''' </summary>
    Dim wn_nomeinicio As String
    Dim wn_tipoinicio As String
    Dim wn_lojainicio As String
    Dim tbloja As New DataTable
    Dim tbusuario_tipo As New DataTable

    Private Sub frmUsuariosNovo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' If loading fails, the form disposes itself before any field is set. carrega_datasets has
        ' already shown the error.
        If Not carrega_datasets() Then
            Me.Dispose()
            Return
        End If


        If wc_operacao = "I" Then
            txtNome.Text = ""
            ' Defaults to the first type row. carrega_datasets has already rejected an empty type
            ' table, so row 0 exists. The change also fires LookUpEdit1_EditValueChanged, which
            ' sets the store field.
            LookUpEdit1.EditValue = tbusuario_tipo.Rows(0).Item("codigo")
        Else
            ' Reads the grid's current row through wn_linhadev. gravar_u reads the same index
            ' later, so the selection must still point at this user when saving.
            With frmUsuarios.tbusuario.Rows(wn_linhadev(frmUsuarios.GridView1))
                txtNome.Text = .Item("descricao")
                LookUpEdit1.EditValue = .Item("cod_tipo")
                LookUpEdit2.EditValue = .Item("cod_loja")
                wn_nomeinicio = .Item("descricao")
                wn_tipoinicio = .Item("cod_tipo")
                ' A null store becomes -1 so that it matches the -1 that cmdConfirma uses for an
                ' empty store lookup.
                If IsDBNull(.Item("cod_loja")) Then
                    wn_lojainicio = -1
                Else
                    wn_lojainicio = .Item("cod_loja")
                End If
            End With
        End If

    End Sub

    Function carrega_datasets() As Boolean

        ' Empties both tables so that a repeated load starts fresh.
        tbloja.Rows.Clear()
        tbusuario_tipo.Rows.Clear()

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbloja = WebServiceLocal.dsCadastros_loja_resumo_ativas(wn_wregcliente)
                ' The filter "codigo<>1" keeps type code 1 out of the selectable types.
                tbusuario_tipo = WebServiceLocal.carrega_cadastro_padrao_2order(wn_wregcliente, "usuario_tipo", "*", "codigo", "", "codigo<>1")
            Else
                Dim wsnvr As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsnvr = criar_obj_web(0)
                tbloja = wsnvr.dsCadastros_loja_resumo_ativas(wn_wregcliente)
                tbusuario_tipo = wsnvr.carrega_cadastro_padrao_2order(wn_wregcliente, "usuario_tipo", "*", "codigo", "", "codigo<>1")
            End If


            fechar_aguardando()

            ' If either table is empty, the form cannot be used, so the caller receives False and
            ' closes the form.
            If tb_Vazia(tbloja) Or tb_Vazia(tbusuario_tipo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                LojaBindingSource.DataSource = tbloja
                UsuariotipoBindingSource.DataSource = tbusuario_tipo
                Return True
            End If
        Catch ex As Exception
            ' Closes the waiting indicator before the error message so it does not stay on screen.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub SimpleButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click

        ' Trims first, so a name made only of spaces counts as empty and the length check uses the
        ' trimmed text.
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

        ' New users skip change detection and always go to the server.
        If wc_operacao = "I" Then
            If gravar_i() Then
                Me.Dispose()
            End If
            Exit Sub
        End If

        Dim wn_loja_atual As Integer
        If IsDBNull(LookUpEdit2.EditValue) Then
            wn_loja_atual = -1
        Else
            wn_loja_atual = LookUpEdit2.EditValue
        End If


        ' If nothing changed, the form closes with no server call. For example, an original null
        ' store (-1) and an empty lookup (-1) count as unchanged.
        If wn_nomeinicio = txtNome.Text And wn_tipoinicio = LookUpEdit1.EditValue And wn_lojainicio = wn_loja_atual Then
            Me.Dispose()
            Exit Sub
        End If

        If gravar_u() Then
            Me.Dispose()
        End If

    End Sub

    Function gravar_i() As Boolean

        txtNome.Text = Trim(txtNome.Text)
        Dim wn_loja As Integer = 0
        ' A store is sent only for types above 40; otherwise 0 is sent. For example, type 45 sends
        ' the chosen store, and type 30 sends 0.
        If LookUpEdit1.EditValue > 40 Then
            wn_loja = LookUpEdit2.EditValue
        End If

        Dim k As Integer
        Dim wl_vf As Boolean = True
        Dim tbret As New DataTable
        ' Builds a one-column "lojas" table with the code of each loaded store. AcceptChanges
        ' marks its rows as unchanged before it is sent.
        Dim tblojas As New DataTable("lojas")
        tblojas.Columns.Add("codigo", GetType(Integer))
        For k = 0 To tbloja.Rows.Count - 1
            tblojas.Rows.Add()
            tblojas.Rows(k).Item("codigo") = tbloja.Rows(k).Item("codigo")
        Next
        tblojas.AcceptChanges()


        ' Any exception during the call only clears wl_vf. The Finally block closes the waiting
        ' indicator on both outcomes.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbret = WebServiceLocal.frmUsuarioNovo_Gravar_I(wn_wregcliente, txtNome.Text, LookUpEdit1.EditValue, wn_loja, tblojas)
            Catch ex As Exception
                wl_vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wsnvr As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsnvr = criar_obj_web(0)
                tbret = wsnvr.frmUsuarioNovo_Gravar_I(wn_wregcliente, txtNome.Text, LookUpEdit1.EditValue, wn_loja, tblojas)
            Catch ex As Exception
                wl_vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not wl_vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' The server reports the result in row 0: "vf" is the success flag and "mensagem" is the
        ' text shown on failure.
        If tbret.Rows(0).Item("vf") = False Then
            erro_comum(tbret.Rows(0).Item("mensagem"))
            Return False
        End If

        ' wl_confirma tells the rest of the program that a save succeeded.
        wl_confirma = True
        mensagem("Atenção!", "Usuário " & txtNome.Text & " cadastrado com a senha inicial 123. Orientar o usuário para que a senha seja alterada.")
        Return True

    End Function

    Function gravar_u() As Boolean

        ' If the user declines, the method returns False and the form stays open.
        If Not confirma("Alterar Usuário", "Confirma alterações do usuário ?") Then
            Return False
        End If


        txtNome.Text = Trim(txtNome.Text)
        Dim wn_loja As Integer = 0
        If LookUpEdit1.EditValue > 40 Then
            wn_loja = LookUpEdit2.EditValue
        End If


        ' The user's code comes from the same grid row that Load read.
        Dim wn_cod As Integer = frmUsuarios.tbusuario.Rows(wn_linhadev(frmUsuarios.GridView1)).Item("codigo")

        Dim k As Integer
        Dim wl_vf As Boolean = True
        Dim tbret As New DataTable
        Dim tblojas As New DataTable("lojas")
        tblojas.Columns.Add("codigo", GetType(Integer))
        For k = 0 To tbloja.Rows.Count - 1
            tblojas.Rows.Add()
            tblojas.Rows(k).Item("codigo") = tbloja.Rows(k).Item("codigo")
        Next
        tblojas.AcceptChanges()


        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbret = WebServiceLocal.frmUsuarioNovo_Gravar_U(wn_wregcliente, txtNome.Text, LookUpEdit1.EditValue, wn_loja, wn_cod, tblojas)
            Catch ex As Exception
                wl_vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wsnvr As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsnvr = criar_obj_web(0)
                tbret = wsnvr.frmUsuarioNovo_Gravar_U(wn_wregcliente, txtNome.Text, LookUpEdit1.EditValue, wn_loja, wn_cod, tblojas)
            Catch ex As Exception
                wl_vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not wl_vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        If tbret.Rows(0).Item("vf") = False Then
            erro_comum(tbret.Rows(0).Item("mensagem"))
            Return False
        End If

        wl_confirma = True
        ' Mirrors the saved values into the grid's table. cod_loja takes the lookup value as it
        ' stands, which can be DBNull.
        With frmUsuarios.tbusuario.Rows(wn_linhadev(frmUsuarios.GridView1))
            .Item("descricao") = txtNome.Text
            .Item("cod_tipo") = LookUpEdit1.EditValue
            .Item("cod_loja") = LookUpEdit2.EditValue
        End With

        ' AcceptChanges stops these local edits from being seen as pending changes.
        frmUsuarios.tbusuario.AcceptChanges()

        Return True

    End Function

    Private Sub LookUpEdit1_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles LookUpEdit1.EditValueChanged

        ' ItemIndex is used as a row index into tbusuario_tipo, so the lookup's item order must
        ' match the table. Types up to 40 clear and disable the store; higher types enable it and
        ' preselect the first store.
        If tbusuario_tipo.Rows(LookUpEdit1.ItemIndex).Item("codigo") <= 40 Then
            LookUpEdit2.EditValue = DBNull.Value
            LookUpEdit2.Enabled = False
        Else
            LookUpEdit2.EditValue = tbloja.Rows(0).Item("codigo")
            LookUpEdit2.Enabled = True
        End If

    End Sub


End Class
