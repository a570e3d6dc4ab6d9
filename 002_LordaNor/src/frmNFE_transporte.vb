''' <summary>
''' Edits a single carrier record of the nfe_transportadora table. On load, the record key is 0 when
''' inserting, or is read from the row selected in frmNFE_transportelista. carrega_dataset then
''' fetches the rows directly or through the SOAP service, depending on wc_tipoacesso, and mirrors
''' each one into DsNFE.endereco_exibe as two formatted text columns. The include and alter buttons
''' pass a row to frmEndereco through the shared stEndereco and stEnderecoLinha, then refresh the
''' display text. Saving sends an insert or update description to the server and copies the saved
''' values back into the list form's tbTransporte.
''' </summary>
Public Class frmNFE_transporte
    ''' <summary>
    ''' Rows loaded for wn_codigo. Include refuses to add when a row exists, and save reads only row
    ''' 0.
    ''' </summary>
    Dim tbEndereco As New DataTable
    ''' <summary>
    ''' Key of the record being edited: 0 on insert, otherwise the list's selected "codigo". It is
    ''' used both to load and as the update key.
    ''' </summary>
    Dim wn_codigo As Integer

    Private Sub frmNFE_transporte_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' On insert, code 0 is passed to the load. Otherwise the key comes from the list form's
        ' grid selection, so that form must be open with a valid row selected.
        If stNFE.operacao = "I" Then
            wn_codigo = 0
        Else
            wn_codigo = frmNFE_transportelista.tbTransporte.Rows(wn_linhadev(frmNFE_transportelista.GridView1))("codigo")
        End If

        ' When loading fails, the form disposes itself instead of being shown.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Clears tbEndereco first, then fetches through the same-named routine locally or on the web
    ''' service. It returns False after an error message on an empty result or any exception, and
    ''' True once endereco_exibe holds one display row per loaded row.
    ''' </summary>
    Function carrega_dataset() As Boolean
        tbEndereco.Rows.Clear()

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbEndereco = carrega_cadastro_padrao_int(wn_wregcliente, "nfe_transportadora", "codigo", "codigo", wn_codigo)
            Else
                Dim objdb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objdb = criar_obj_web(0)
                tbEndereco = objdb.carrega_cadastro_padrao_int(wn_wregcliente, "nfe_transportadora", "codigo", "codigo", wn_codigo)
            End If

            fechar_aguardando()

            If tb_Vazia(tbEndereco) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' The display table is rebuilt so that its row i always matches tbEndereco row i. The
            ' alter handler relies on this by using one grid index for both tables.
            DsNFE.endereco_exibe.Rows.Clear()

            Dim wn_ind As Integer
            For wn_ind = 0 To tbEndereco.Rows.Count - 1
                DsNFE.endereco_exibe.Rows.Add()
                With DsNFE.endereco_exibe.Rows(wn_ind)
                    .Item("razao") = retorna_linha_razao(wn_ind, stNFE.pessoa)
                    .Item("endereco") = retorna_linha_endereco(wn_ind)
                End With
            Next

            ' Marks the rebuilt display rows as unchanged.
            DsNFE.endereco_exibe.AcceptChanges()
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns the trimmed razaonfe, followed by a new line with documents. When wn_pessoa is 2 it
    ''' uses CNPJ/IE, and for any other value CPF/RG. Both documents are joined by "  -  " when both
    ''' are non-blank; otherwise only the one present is shown. Example: pessoa 2, razaonfe "ACME",
    ''' cnpj "123" and ie blank give "ACME", a new line, then "CNPJ: 123". A blank name returns an
    ''' empty string with no documents.
    ''' </summary>
    Function retorna_linha_razao(wn_linha As Integer, wn_pessoa As Integer) As String
        Dim wc_texto As String

        retorna_linha_razao = ""

        wc_texto = Trim(tbEndereco.Rows(wn_linha)("razaonfe"))

        If wc_texto <> "" Then
            With tbEndereco.Rows(wn_linha)

                If wn_pessoa = 2 Then
                    If Trim(.Item("cnpj")) <> "" And Trim(.Item("ie")) <> "" Then
                        wc_texto = wc_texto & vbNewLine & "CNPJ: " & .Item("cnpj") & "  -  IE: " & .Item("ie")
                    Else
                        If Trim(.Item("cnpj")) <> "" Then
                            wc_texto = wc_texto & vbNewLine & "CNPJ: " & .Item("cnpj")
                        Else
                            If Trim(.Item("ie")) <> "" Then
                                wc_texto = wc_texto & vbNewLine & "IE: " & .Item("ie")
                            End If
                        End If
                    End If

                Else
                    If Trim(.Item("cpf")) <> "" And Trim(.Item("rg")) <> "" Then
                        wc_texto = wc_texto & vbNewLine & "CPF: " & .Item("cpf") & "  -  RG: " & .Item("rg")
                    Else
                        If Trim(.Item("cpf")) <> "" Then
                            wc_texto = wc_texto & vbNewLine & "CPF: " & .Item("cpf")
                        Else
                            If Trim(.Item("rg")) <> "" Then
                                wc_texto = wc_texto & vbNewLine & "RG: " & .Item("rg")
                            End If
                        End If
                    End If
                End If
            End With
        End If

        Return wc_texto
    End Function

    ''' <summary>
    ''' Builds three lines only when logradouro is non-blank: street type, name, number and
    ''' complement; then neighbourhood, city and state; then CEP and IBGE code. Otherwise it returns
    ''' an empty string. The final Trim drops blanks left at the ends, for example when cidadeibge
    ''' is empty.
    ''' </summary>
    Function retorna_linha_endereco(wn_linha As Integer) As String
        retorna_linha_endereco = ""

        With tbEndereco.Rows(wn_linha)
            If Trim(.Item("logradouro")) <> "" Then
                retorna_linha_endereco = Trim(Trim(.Item("tipologradouro")) & " " & Trim(.Item("logradouro")) & " " & Trim(.Item("numero")) & " " & Trim(.Item("complemento")))
                retorna_linha_endereco = retorna_linha_endereco & vbNewLine & Trim(.Item("bairro")) & " " & Trim(.Item("cidade")) & " " & Trim(.Item("estado"))
                retorna_linha_endereco = retorna_linha_endereco & vbNewLine & "CEP: " & Trim(.Item("cep")) & "  Código IBGE: " & .Item("cidadeibge")
            End If
        End With

        retorna_linha_endereco = Trim(retorna_linha_endereco)
    End Function

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' Only one address may exist, because saving reads row 0 alone.
        If tbEndereco.Rows.Count <> 0 Then
            mensagem("Atenção!", "Somente um endereço pode ser incluido.")
            Exit Sub
        End If

        ' These shared values drive frmEndereco: insert mode, default state "SP", empty name, and
        ' a new detached row with tbEndereco's schema for the dialog to fill. confirma reports
        ' whether the user accepted.
        stEndereco.operacao = "I"
        stEndereco.confirma = False
        stEndereco.mostrartipo = True
        stEndereco.estado = "SP"
        stEnderecoLinha = tbEndereco.NewRow()
        stEndereco.razao = ""
        stEndereco.pessoa = stNFE.pessoa
        stEndereco.form = Me.Name

        frmEndereco.ShowDialog()

        If stEndereco.confirma = True Then
            ' The row joins tbEndereco only after confirmation, so cancelling leaves the table
            ' empty.
            tbEndereco.Rows.Add(stEnderecoLinha)

            DsNFE.endereco_exibe.Rows.Add()

            With DsNFE.endereco_exibe.Rows(DsNFE.endereco_exibe.Rows.Count - 1)
                .Item("razao") = retorna_linha_razao(wn_linhadev(GridView4), stNFE.pessoa)
                .Item("endereco") = retorna_linha_endereco(wn_linhadev(GridView4))
            End With
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Exits when the grid has no valid selected row.
        If linha_valida(GridView4) = False Then Exit Sub

        stEndereco.operacao = "A"
        stEndereco.confirma = False
        stEndereco.mostrartipo = True
        ' Passes the existing row itself, so the dialog's edits land directly in tbEndereco and
        ' only the display text needs refreshing.
        stEnderecoLinha = tbEndereco.Rows(wn_linhadev(GridView4))
        stEndereco.razao = Trim(tbEndereco.Rows(0)("razaonfe"))
        stEndereco.pessoa = stNFE.pessoa
        stEndereco.form = Me.Name

        frmEndereco.ShowDialog()

        If stEndereco.confirma = True Then

            With DsNFE.endereco_exibe.Rows(wn_linhadev(GridView4))
                .Item("razao") = retorna_linha_razao(wn_linhadev(GridView4), stNFE.pessoa)
                .Item("endereco") = retorna_linha_endereco(wn_linhadev(GridView4))
            End With
        End If
    End Sub

    ''' <summary>
    ''' The value written for every column comes from tbEndereco row 0.
    ''' </summary>
    Private Sub cmdSalvar_Click(sender As Object, e As EventArgs) Handles cmdSalvar.Click
        If tbEndereco.Rows.Count = 0 Then
            mensagem("Atenção!", "É necessário preencher os dados para salvar. Clique em INCLUIR.")
            Exit Sub
        End If

        If confirma("Salvar", "Pode salvar dados ?") = False Then Exit Sub

        ' x_tabelas describes the target table and operation. x_campos holds one entry per column
        ' with its type. String values go in the text slot, while Int columns (cidadeibge,
        ' codpessoa) go in the numeric slot with "" as text.
        Dim x_tabelas As New DataTable("tabelas")
        Dim x_campos As New DataTable("campos")
        tabelas_IUD_criar(x_tabelas, x_campos)

        If stNFE.operacao = "I" Then
            tabelas_IUD_inserirtabela(x_tabelas, "insert", "nfe_transportadora", "", 0)
        Else
            tabelas_IUD_inserirtabela(x_tabelas, "update", "nfe_transportadora", "codigo", wn_codigo)
        End If

        With tbEndereco.Rows(0)
            tabelas_IUD_inserircampo(x_campos, "nfe_transportadora", "razaonfe", "String", 0, Today(), .Item("razaonfe"), 0, False)
            tabelas_IUD_inserircampo(x_campos, "nfe_transportadora", "cnpj", "String", 0, Today(), .Item("cnpj"), 0, False)
            tabelas_IUD_inserircampo(x_campos, "nfe_transportadora", "ie", "String", 0, Today(), .Item("ie"), 0, False)
            tabelas_IUD_inserircampo(x_campos, "nfe_transportadora", "cpf", "String", 0, Today(), .Item("cpf"), 0, False)
            tabelas_IUD_inserircampo(x_campos, "nfe_transportadora", "rg", "String", 0, Today(), .Item("rg"), 0, False)

            tabelas_IUD_inserircampo(x_campos, "nfe_transportadora", "cep", "String", 0, Today(), .Item("cep"), 0, False)
            tabelas_IUD_inserircampo(x_campos, "nfe_transportadora", "tipologradouro", "String", 0, Today(), .Item("tipologradouro"), 0, False)
            tabelas_IUD_inserircampo(x_campos, "nfe_transportadora", "logradouro", "String", 0, Today(), .Item("logradouro"), 0, False)
            tabelas_IUD_inserircampo(x_campos, "nfe_transportadora", "numero", "String", 0, Today(), .Item("numero"), 0, False)
            tabelas_IUD_inserircampo(x_campos, "nfe_transportadora", "complemento", "String", 0, Today(), .Item("complemento"), 0, False)
            tabelas_IUD_inserircampo(x_campos, "nfe_transportadora", "bairro", "String", 0, Today(), .Item("bairro"), 0, False)
            tabelas_IUD_inserircampo(x_campos, "nfe_transportadora", "cidade", "String", 0, Today(), .Item("cidade"), 0, False)
            tabelas_IUD_inserircampo(x_campos, "nfe_transportadora", "estado", "String", 0, Today(), .Item("estado"), 0, False)
            tabelas_IUD_inserircampo(x_campos, "nfe_transportadora", "cidadeibge", "Int", .Item("cidadeibge"), Today(), "", 0, False)
            tabelas_IUD_inserircampo(x_campos, "nfe_transportadora", "email", "String", 0, Today(), .Item("email"), 0, False)

            ' codpessoa is written only on insert, so an update keeps the existing owner.
            If stNFE.operacao = "I" Then
                tabelas_IUD_inserircampo(x_campos, "nfe_transportadora", "codpessoa", "Int", stNFE.pessoa, Today(), "", 0, False)
            End If
        End With

        'Salva endereço
        Dim vf As Boolean = True
        Dim x_tbRet As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()

                ' On insert, the table and key column names are passed so the result can carry the
                ' new "codigo", which is later copied into the list.
                If stNFE.operacao = "I" Then
                    x_tbRet = atualizar_tabelas_padrao(wn_wregcliente, x_tabelas, x_campos, "nfe_transportadora", "codigo", 0)
                Else
                    x_tbRet = atualizar_tabelas_padrao(wn_wregcliente, x_tabelas, x_campos, "", "", 0)
                End If

            Catch exPreco As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()

                Dim objdb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objdb = criar_obj_web(0)

                If stNFE.operacao = "I" Then
                    x_tbRet = objdb.atualizar_tabelas_padrao(wn_wregcliente, x_tabelas, x_campos, "nfe_transportadora", "codigo", 0)
                Else
                    x_tbRet = objdb.atualizar_tabelas_padrao(wn_wregcliente, x_tabelas, x_campos, "", "", 0)
                End If

            Catch exPreco As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' vf is False only when the call itself threw. A refusal from the server arrives instead
        ' in row 0 of x_tbRet as "vf" and "mensagem".
        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        If x_tbRet.Rows(0)("vf") = False Then
            erro_comum(x_tbRet.Rows(0)("mensagem"))
            Exit Sub
        End If

        Dim wn_local As Integer
        ' An insert appends a list row holding the returned code. An update reuses the list's
        ' selected row, so that selection must not change while this form is open.
        If stNFE.operacao = "I" Then
            frmNFE_transportelista.tbTransporte.Rows.Add()
            wn_local = frmNFE_transportelista.tbTransporte.Rows.Count - 1
            frmNFE_transportelista.tbTransporte.Rows(wn_local)("codigo") = x_tbRet.Rows(0)("codigo")
        Else
            wn_local = wn_linhadev(frmNFE_transportelista.GridView1)
        End If

        With frmNFE_transportelista.tbTransporte.Rows(wn_local)
            .Item("codpessoa") = stNFE.pessoa
            .Item("razaonfe") = tbEndereco.Rows(0)("razaonfe")
            .Item("cnpj") = tbEndereco.Rows(0)("cnpj")
            .Item("ie") = tbEndereco.Rows(0)("ie")
            .Item("cpf") = tbEndereco.Rows(0)("cpf")
            .Item("rg") = tbEndereco.Rows(0)("rg")

            .Item("cep") = tbEndereco.Rows(0)("cep")
            .Item("tipologradouro") = tbEndereco.Rows(0)("tipologradouro")
            .Item("logradouro") = tbEndereco.Rows(0)("logradouro")
            .Item("numero") = tbEndereco.Rows(0)("numero")
            .Item("complemento") = tbEndereco.Rows(0)("complemento")
            .Item("bairro") = tbEndereco.Rows(0)("bairro")
            .Item("cidade") = tbEndereco.Rows(0)("cidade")
            .Item("estado") = tbEndereco.Rows(0)("estado")
            .Item("email") = tbEndereco.Rows(0)("email")

            .Item("cidadeibge") = tbEndereco.Rows(0)("cidadeibge")
        End With

        ' Marks the copied values as unchanged in the list table.
        frmNFE_transportelista.tbTransporte.AcceptChanges()

        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Closes without saving, so any dialog edits made to tbEndereco are discarded with the form.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Dispose()
    End Sub
End Class
