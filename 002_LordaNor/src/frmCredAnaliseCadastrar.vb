''' <summary>
''' A form that records a new credit analysis for the current client. On load it binds the store
''' list to the analyses form's dataset and either locks the store to the user's own store or
''' preselects the client's registration store. Saving describes one insert into cred_analise, sends
''' it to a local or remote service depending on the access type, and on success adds a matching row
''' to the analyses form's table. frmCredAnalisesEfetuadas must already hold the "loja", "datahoje"
''' and "cred_analise" tables.
''' </summary>
Public Class frmCredAnaliseCadastrar
    Private Sub frmCredAnaliseCadastrar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LojaBindingSource.DataSource = My.Forms.frmCredAnalisesEfetuadas.dsTabelas.Tables("loja")

        ' A nonzero cod_loja ties the user to one store, so the choice is fixed. Zero lets the
        ' user pick any store.
        If stUsuario.cod_loja <> 0 Then
            cmbLoja.EditValue = stUsuario.cod_loja
            cmbLoja.Enabled = False
        Else
            ' Takes the store from the client row currently selected in frmClientesCrediario's
            ' grid, using the row index from wn_linhadev.
            cmbLoja.EditValue = My.Forms.frmClientesCrediario.tbClientes.Rows(wn_linhadev(My.Forms.frmClientesCrediario.GridView1))("cod_lojacadastro")
            cmbLoja.Enabled = True
        End If


        RadioGroup1.EditValue = 0
        SpinEdit1.Value = 0
        limitec.Value = 0
        limites.Value = 0
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' The form closes only after a successful save, so on failure it stays open and the user
        ' can retry.
        If gravar_nova_analise() Then
            Me.Dispose()
        End If
    End Sub

    Public Function gravar_nova_analise() As Boolean
        ' The date comes from the "datahoje" table rather than the local clock. It is used both in
        ' the request and in the local row.
        Dim wd_hoje As Date = CDate(My.Forms.frmCredAnalisesEfetuadas.dsTabelas.Tables("datahoje").Rows(0)("hoje"))

        Dim tabelas_c As New DataTable("tabelas")
        Dim campos_c As New DataTable("campos")
        ' Builds the descriptor tables. The insert is registered on cred_analise, and each field
        ' below refers to that table by name.
        tabelas_IUD_criar(tabelas_c, campos_c)
        tabelas_IUD_inserirtabela(tabelas_c, "insert", "cred_analise", "", 0)
        tabelas_IUD_inserircampo(campos_c, "cred_analise", "data", "Date", 0, wd_hoje, "", 0, False)
        tabelas_IUD_inserircampo(campos_c, "cred_analise", "codcli", "Int", stCliente.codigo, Today(), "", 0, False)
        tabelas_IUD_inserircampo(campos_c, "cred_analise", "codloja", "Int", CInt(cmbLoja.EditValue), Today(), "", 0, False)
        tabelas_IUD_inserircampo(campos_c, "cred_analise", "codusuario", "Int", stUsuario.codigo, Today(), "", 0, False)
        tabelas_IUD_inserircampo(campos_c, "cred_analise", "codorigem", "Int", 1, Today(), "", 0, False)
        tabelas_IUD_inserircampo(campos_c, "cred_analise", "restricao", "Int", CInt(RadioGroup1.EditValue), Today(), "", 0, False)
        tabelas_IUD_inserircampo(campos_c, "cred_analise", "score", "Int", CInt(SpinEdit1.Value), Today(), "", 0, False)
        tabelas_IUD_inserircampo(campos_c, "cred_analise", "acsp_restricao", "String", 0, Today(), "", 0, False)
        tabelas_IUD_inserircampo(campos_c, "cred_analise", "acsp_score", "String", 0, Today(), "", 0, False)
        ' Decimal limits go in the later numeric argument, converted with CSng.
        tabelas_IUD_inserircampo(campos_c, "cred_analise", "limitec", "Decimal", 0, Today(), "", CSng(limitec.Value), False)
        tabelas_IUD_inserircampo(campos_c, "cred_analise", "limites", "Decimal", 0, Today(), "", CSng(limites.Value), False)

        Dim wl_retorno As Boolean = True
        Dim dstabelas As New DataTable
        ' Access type "D" calls the local service. Any other value creates a remote client through
        ' criar_obj_web(0).
        If wc_tipoacesso = "D" Then
            'local
            Try
                exibir_aguardando()
                dstabelas = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tabelas_c, campos_c, "cred_analise", "codigo", 0)
            Catch ex As Exception
                wl_retorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            'remoto
            Try
                exibir_aguardando()
                Dim NvRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                NvRetaguarda = CType(criar_obj_web(0), webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient)
                dstabelas = NvRetaguarda.atualizar_tabelas_padrao(wn_wregcliente, tabelas_c, campos_c, "cred_analise", "codigo", 0)
            Catch ex As Exception
                wl_retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If wl_retorno = False Then
            Call mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        ' The first row of the reply carries the success flag vf, an error message and the
        ' generated codigo.
        If dstabelas.Rows(0)("vf") = False Then
            Call erro_comum(CStr(dstabelas.Rows(0)("mensagem")))
            Return False
        End If

        ' Copies the saved values into the local table so the analyses list shows the new record
        ' without reloading. usuario_descricao is filled only locally.
        My.Forms.frmCredAnalisesEfetuadas.dsTabelas.Tables("cred_analise").Rows.Add()
        With My.Forms.frmCredAnalisesEfetuadas.dsTabelas.Tables("cred_analise").Rows(My.Forms.frmCredAnalisesEfetuadas.dsTabelas.Tables("cred_analise").Rows.Count - 1)
            .Item("codigo") = dstabelas.Rows(0)("codigo")
            .Item("data") = My.Forms.frmCredAnalisesEfetuadas.dsTabelas.Tables("datahoje").Rows(0)("hoje")
            .Item("codcli") = stCliente.codigo
            .Item("codloja") = cmbLoja.EditValue
            .Item("codusuario") = stUsuario.codigo
            .Item("codorigem") = 1
            .Item("restricao") = RadioGroup1.EditValue
            .Item("score") = SpinEdit1.Value
            .Item("acsp_restricao") = ""
            .Item("acsp_score") = ""
            .Item("limitec") = limitec.Value
            .Item("limites") = limites.Value
            .Item("usuario_descricao") = stUsuario.descricao
        End With
        Return True
    End Function

    ''' <summary>
    ''' Closes without saving.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub
End Class
