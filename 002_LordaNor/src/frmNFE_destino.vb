' Edits the single NFE destination record (name, tax documents and address) belonging to the
' person in stNFE.pessoa. On load it reads the record code from the row selected in
' frmNFE_destinolista, or uses 0 when stNFE.operacao is "I". It then fetches the record through
' the local service or a SOAP client and fills DsNFE.endereco_exibe with formatted text. The
' Include and Alter buttons pass a row to frmEndereco through the shared stEndereco and
' stEnderecoLinha state. Saving sends an insert or update description to the server, copies the
' saved values into the list form's tbDestino, and closes the form.
Imports System.Drawing.Printing
Imports DevExpress.XtraBars.Alerter
Imports DevExpress.XtraGrid
Imports DevExpress.Utils

Public Class frmNFE_destino

    ''' <summary>
    ''' Holds the loaded destination rows. Its rows stay index-aligned with DsNFE.endereco_exibe,
    ''' and only row 0 is ever saved.
    ''' </summary>
    Dim tbEndereco As New DataTable
    ''' <summary>
    ''' Is 0 for a new record; otherwise it is the codigo of the list row being edited, used both to
    ''' load the record and as the update key.
    ''' </summary>
    Dim wn_codigo As Integer

    Private Sub frmNFE_destino_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If stNFE.operacao = "I" Then
            wn_codigo = 0
        Else
            wn_codigo = frmNFE_destinolista.tbDestino.Rows(wn_linhadev(frmNFE_destinolista.GridView1))("codigo")
        End If
        ' If loading fails, the form disposes itself while it is loading, so it is never used with
        ' an empty or partial table.
        If carrega_dataset() = False Then
            Dispose()
        End If
    End Sub

    Function carrega_dataset() As Boolean

        tbEndereco.Rows.Clear()
        Try

            exibir_aguardando()

            ' Access type "D" calls WebServiceLocal directly; any other value goes through the
            ' SOAP client.
            If wc_tipoacesso = "D" Then
                tbEndereco = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "nfe_destino", "codigo", "codigo", wn_codigo)
            Else
                Dim AwLocal As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client actually used is the one returned by criar_obj_web(0), which replaces
                ' the instance created just above.
                AwLocal = criar_obj_web(0)
                tbEndereco = AwLocal.carrega_cadastro_padrao_int(wn_wregcliente, "nfe_destino", "codigo", "codigo", wn_codigo)
            End If

            ' The wait indicator is closed before the result is checked, and the Catch block
            ' closes it too, so no error path leaves it open.
            fechar_aguardando()

            If tb_Vazia(tbEndereco) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Display row i1 is built from tbEndereco row i1, so a grid row index can later be
            ' used directly as a tbEndereco index.
            DsNFE.endereco_exibe.Rows.Clear()
            Dim i1 As Integer
            For i1 = 0 To tbEndereco.Rows.Count - 1
                DsNFE.endereco_exibe.Rows.Add()
                With DsNFE.endereco_exibe.Rows(i1)
                    .Item("razao") = retorna_linha_razao(i1, stNFE.pessoa)
                    .Item("endereco") = retorna_linha_endereco(i1)
                End With
            Next
            ' Marks the rebuilt display rows as unchanged.
            DsNFE.endereco_exibe.AcceptChanges()


            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Returns the trimmed razaonfe and, only if it is not blank, adds a second line with
    ''' documents. Pessoa 2 uses CNPJ/IE; any other value uses CPF/RG. Example: razaonfe " ABC ",
    ''' pessoa 2, cnpj "123", ie "" gives "ABC" + newline + "CNPJ: 123".
    ''' </summary>
    Function retorna_linha_razao(wn_linha As Integer, wn_pessoa As Integer) As String

        retorna_linha_razao = Trim(tbEndereco.Rows(wn_linha)("razaonfe"))
        If retorna_linha_razao <> "" Then
            With tbEndereco.Rows(wn_linha)
                If wn_pessoa = 2 Then
                    If Trim(.Item("cnpj")) <> "" And Trim(.Item("ie")) <> "" Then
                        retorna_linha_razao += vbNewLine & "CNPJ: " & .Item("cnpj") & "  -  IE: " & .Item("ie")
                    Else
                        If Trim(.Item("cnpj")) <> "" Then
                            retorna_linha_razao += vbNewLine & "CNPJ: " & .Item("cnpj")
                        Else
                            If Trim(.Item("ie")) <> "" Then
                                retorna_linha_razao += vbNewLine & "IE: " & .Item("ie")
                            End If
                        End If
                    End If
                Else
                    If Trim(.Item("cpf")) <> "" And Trim(.Item("rg")) <> "" Then
                        retorna_linha_razao += vbNewLine & "CPF: " & .Item("cpf") & "  -  RG: " & .Item("rg")
                    Else
                        If Trim(.Item("cpf")) <> "" Then
                            retorna_linha_razao += vbNewLine & "CPF: " & .Item("cpf")
                        Else
                            If Trim(.Item("rg")) <> "" Then
                                retorna_linha_razao += vbNewLine & "RG: " & .Item("rg")
                            End If
                        End If
                    End If
                End If
            End With
        End If

    End Function

    ''' <summary>
    ''' Builds three lines (street, district/city/state, CEP and IBGE code) only when logradouro is
    ''' not blank; otherwise the result is "". For example, "Rua", "A", "10" and an empty
    ''' complemento give "Rua A 10", because the inner Trim drops the trailing space.
    ''' </summary>
    Function retorna_linha_endereco(wn_linha As Integer) As String

        retorna_linha_endereco = ""

        With tbEndereco.Rows(wn_linha)
            If Trim(.Item("logradouro")) <> "" Then
                retorna_linha_endereco = Trim(Trim(.Item("tipologradouro")) & " " & Trim(.Item("logradouro")) & " " & Trim(.Item("numero")) & " " & Trim(.Item("complemento")))
                retorna_linha_endereco += vbNewLine & Trim(.Item("bairro")) & " " & Trim(.Item("cidade")) & " " & Trim(.Item("estado"))
                retorna_linha_endereco += vbNewLine & "CEP: " & Trim(.Item("cep")) & "  Código IBGE: " & .Item("cidadeibge")
            End If
        End With
        ' Removes spaces around the whole block, including any at the end of the last line.
        retorna_linha_endereco = Trim(retorna_linha_endereco)
    End Function

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' A person may have only one destination, so Include is refused once any row exists.
        If tbEndereco.Rows.Count <> 0 Then
            mensagem("Atenção!", "Somente um endereço pode ser incluido.")
            Exit Sub
        End If
        ' stEndereco is the shared state that frmEndereco reads. Its fields must be set before
        ' ShowDialog, and the dialog reports its result through confirma.
        stEndereco.operacao = "I"
        stEndereco.confirma = False
        stEndereco.mostrartipo = True
        stEndereco.estado = "SP"
        ' The new row uses tbEndereco's schema but is not attached to the table. It is added only
        ' if the dialog confirms.
        stEnderecoLinha = tbEndereco.NewRow
        stEndereco.razao = ""
        stEndereco.pessoa = stNFE.pessoa

        ' Tells frmEndereco which form opened it.
        stEndereco.form = Name

        frmEndereco.ShowDialog()
        If stEndereco.confirma = True Then
            tbEndereco.Rows.Add(stEnderecoLinha)
            ' Appends a display row at the end, keeping it aligned with the row just added to
            ' tbEndereco.
            DsNFE.endereco_exibe.Rows.Add()
            With DsNFE.endereco_exibe.Rows(DsNFE.endereco_exibe.Rows.Count - 1)
                .Item("razao") = retorna_linha_razao(wn_linhadev(GridView4), stNFE.pessoa)
                .Item("endereco") = retorna_linha_endereco(wn_linhadev(GridView4))
            End With
        End If
    End Sub


    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click


        ' Alter needs a valid selected grid row, because that row's index selects the tbEndereco
        ' row.
        If linha_valida(GridView4) = False Then
            Exit Sub
        End If
        stEndereco.operacao = "A"
        stEndereco.confirma = False
        stEndereco.mostrartipo = True
        ' The dialog receives the actual tbEndereco row, so confirmed edits change it in place,
        ' and the Save button sends those values.
        stEnderecoLinha = tbEndereco.Rows(wn_linhadev(GridView4))
        ' The name is taken from row 0, which matches the one-record rule.
        stEndereco.razao = Trim(tbEndereco.Rows(0)("razaonfe"))
        stEndereco.pessoa = stNFE.pessoa
        stEndereco.form = Name
        frmEndereco.ShowDialog()
        If stEndereco.confirma = True Then
            ' Refreshes the display row at the same index so the grid shows the edited values.
            With DsNFE.endereco_exibe.Rows(wn_linhadev(GridView4))
                .Item("razao") = retorna_linha_razao(wn_linhadev(GridView4), stNFE.pessoa)
                .Item("endereco") = retorna_linha_endereco(wn_linhadev(GridView4))
            End With
        End If

    End Sub

    Private Sub cmdSalvar_Click(sender As Object, e As EventArgs) Handles cmdSalvar.Click

        ' There must be a record to save, because everything below reads tbEndereco.Rows(0).
        If tbEndereco.Rows.Count = 0 Then
            mensagem("Atenção!", "É necessário preencher os dados para salvar. Clique em INCLUIR.")
            Exit Sub
        End If

        If confirma("Salvar", "Pode salvar dados ?") = False Then
            Exit Sub
        End If

        ' tb1 describes the operation on each table and tb2 lists field values. tabelas_IUD_criar
        ' prepares both before rows are added.
        Dim tb1 As New DataTable("tabelas")
        Dim tb2 As New DataTable("campos")

        tabelas_IUD_criar(tb1, tb2)
        If stNFE.operacao = "I" Then
            ' An insert passes no key, while an update targets the row whose codigo equals
            ' wn_codigo.
            tabelas_IUD_inserirtabela(tb1, "insert", "nfe_destino", "", 0)
        Else
            tabelas_IUD_inserirtabela(tb1, "update", "nfe_destino", "codigo", wn_codigo)
        End If

        With tbEndereco.Rows(0)
            tabelas_IUD_inserircampo(tb2, "nfe_destino", "razaonfe", "String", 0, Today, .Item("razaonfe"), 0, False)
            tabelas_IUD_inserircampo(tb2, "nfe_destino", "cnpj", "String", 0, Today, .Item("cnpj"), 0, False)
            tabelas_IUD_inserircampo(tb2, "nfe_destino", "ie", "String", 0, Today, .Item("ie"), 0, False)
            tabelas_IUD_inserircampo(tb2, "nfe_destino", "cpf", "String", 0, Today, .Item("cpf"), 0, False)
            tabelas_IUD_inserircampo(tb2, "nfe_destino", "rg", "String", 0, Today, .Item("rg"), 0, False)

            tabelas_IUD_inserircampo(tb2, "nfe_destino", "cep", "String", 0, Today, .Item("cep"), 0, False)
            tabelas_IUD_inserircampo(tb2, "nfe_destino", "tipologradouro", "String", 0, Today, .Item("tipologradouro"), 0, False)
            tabelas_IUD_inserircampo(tb2, "nfe_destino", "logradouro", "String", 0, Today, .Item("logradouro"), 0, False)
            tabelas_IUD_inserircampo(tb2, "nfe_destino", "numero", "String", 0, Today, .Item("numero"), 0, False)
            tabelas_IUD_inserircampo(tb2, "nfe_destino", "complemento", "String", 0, Today, .Item("complemento"), 0, False)
            tabelas_IUD_inserircampo(tb2, "nfe_destino", "bairro", "String", 0, Today, .Item("bairro"), 0, False)
            tabelas_IUD_inserircampo(tb2, "nfe_destino", "cidade", "String", 0, Today, .Item("cidade"), 0, False)
            tabelas_IUD_inserircampo(tb2, "nfe_destino", "estado", "String", 0, Today, .Item("estado"), 0, False)
            ' For Int fields the value goes in the numeric argument and "" in the string argument,
            ' the reverse of the String fields above.
            tabelas_IUD_inserircampo(tb2, "nfe_destino", "cidadeibge", "Int", .Item("cidadeibge"), Today, "", 0, False)
            tabelas_IUD_inserircampo(tb2, "nfe_destino", "email", "String", 0, Today, .Item("email"), 0, False)
            ' codpessoa is sent only on insert, so an update leaves the record's owner unchanged.
            If stNFE.operacao = "I" Then
                tabelas_IUD_inserircampo(tb2, "nfe_destino", "codpessoa", "Int", stNFE.pessoa, Today, "", 0, False)
            End If
        End With

        ' vf records only connection or call failures. Such exceptions are swallowed here and
        ' reported below with a generic message.
        Dim vf As Boolean = True
        Dim tbRetorno As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ' On insert the table and key column names are passed, and the codigo read back
                ' from tbRetorno is used for the new list row. Updates pass empty names.
                If stNFE.operacao = "I" Then
                    tbRetorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tb1, tb2, "nfe_destino", "codigo", 0)
                Else
                    tbRetorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tb1, tb2, "", "", 0)
                End If
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim AwLocal As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                AwLocal = criar_obj_web(0)
                If stNFE.operacao = "I" Then
                    tbRetorno = AwLocal.atualizar_tabelas_padrao(wn_wregcliente, tb1, tb2, "nfe_destino", "codigo", 0)
                Else
                    tbRetorno = AwLocal.atualizar_tabelas_padrao(wn_wregcliente, tb1, tb2, "", "", 0)
                End If
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The server reports its own outcome in the first row of tbRetorno, with a vf flag and a
        ' mensagem text.
        If tbRetorno.Rows(0).Item("vf") = False Then
            erro_comum(tbRetorno.Rows(0)("mensagem"))
            Exit Sub
        End If

        Dim wn_linha As Integer

        ' Insert appends a list row carrying the server-assigned codigo; update overwrites the row
        ' selected in the list grid.
        If stNFE.operacao = "I" Then
            frmNFE_destinolista.tbDestino.Rows.Add()
            wn_linha = (frmNFE_destinolista.tbDestino.Rows.Count - 1)
            frmNFE_destinolista.tbDestino.Rows(wn_linha).Item("codigo") = tbRetorno.Rows(0)("codigo")
        Else
            wn_linha = wn_linhadev(frmNFE_destinolista.GridView1)
        End If
        With frmNFE_destinolista.tbDestino.Rows(wn_linha)
            ' codpessoa is written in both cases so the list row matches the saved record.
            .Item("codpessoa") = stNFE.pessoa
            .Item("razaonfe") = tbEndereco.Rows(0).Item("razaonfe")
            .Item("cnpj") = tbEndereco.Rows(0).Item("cnpj")
            .Item("ie") = tbEndereco.Rows(0).Item("ie")
            .Item("cpf") = tbEndereco.Rows(0).Item("cpf")
            .Item("rg") = tbEndereco.Rows(0).Item("rg")

            .Item("cep") = tbEndereco.Rows(0).Item("cep")
            .Item("tipologradouro") = tbEndereco.Rows(0).Item("tipologradouro")
            .Item("logradouro") = tbEndereco.Rows(0).Item("logradouro")
            .Item("numero") = tbEndereco.Rows(0).Item("numero")
            .Item("complemento") = tbEndereco.Rows(0).Item("complemento")
            .Item("bairro") = tbEndereco.Rows(0).Item("bairro")
            .Item("cidade") = tbEndereco.Rows(0).Item("cidade")
            .Item("estado") = tbEndereco.Rows(0).Item("estado")
            .Item("email") = tbEndereco.Rows(0).Item("email")
            .Item("cidadeibge") = tbEndereco.Rows(0).Item("cidadeibge")
        End With

        ' Marks the list table's changes as accepted, so the mirrored values are not left pending.
        frmNFE_destinolista.tbDestino.AcceptChanges()

        Dispose()

    End Sub

    ''' <summary>
    ''' Closes the form without saving. Changes made only in tbEndereco are not sent to the server.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Dispose()
    End Sub
End Class
