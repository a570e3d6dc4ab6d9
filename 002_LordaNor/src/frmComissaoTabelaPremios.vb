''' <summary>
''' Loads the rows of the server table named in stMenuComissoes.tabela for store
''' stMenuComissoes.codloja and copies their faixa, premio and premioespecial values into the bound
''' DsFinanceito.premios table for editing. It then sends the edited table back to be saved for that
''' store or for all stores. Load sets number formats, then calls carregar_dataset to fill tbPremios
''' and preenche_faixa to copy it into the grid table. Each server call goes to WebServiceLocal when
''' wc_tipoacesso is "D", and otherwise to a SOAP client from criar_obj_web(0). The form disposes
''' itself after a failed load, a successful save or cancel.
''' </summary>
Public Class frmComissaoTabelaPremios
    ''' <summary>
    ''' Replaced wholesale by the service result in carregar_dataset and read only by
    ''' preenche_faixa.
    ''' </summary>
    Dim tbPremios As New DataTable

    Private Sub frmComissaoTabelaPremios_Load(sender As Object, e As EventArgs) Handles Me.Load
        LabelControl1.Text = stMenuComissoes.nomeloja
        Me.Text = stMenuComissoes.titulo

        ' Must be empty before preenche_faixa runs, because that method writes to Rows(x) assuming
        ' row x is the one it just added.
        DsFinanceito.premios.Rows.Clear()

        ' Store tables "loja_pecas" and "loja_atendimentos" show faixa as whole numbers,
        ' "loja_ponta" also uses whole numbers but relabels faixa as a placing, and any other
        ' table shows two decimal places.
        Select Case stMenuComissoes.tabela
            Case "loja_pecas", "loja_atendimentos"
                RepositoryItemCalcEdit2.DisplayFormat.FormatString = "n0"
                RepositoryItemCalcEdit2.EditMask = "n0"
                RepositoryItemCalcEdit2.Mask.EditMask = "n0"

                GridView1.Columns("faixa").DisplayFormat.FormatString = "n0"
                GridView1.Columns("faixa").Caption = "Faixa"

            Case "loja_ponta"
                RepositoryItemCalcEdit2.DisplayFormat.FormatString = "n0"
                RepositoryItemCalcEdit2.EditMask = "n0"
                RepositoryItemCalcEdit2.Mask.EditMask = "n0"

                GridView1.Columns("faixa").DisplayFormat.FormatString = "n0"
                GridView1.Columns("faixa").Caption = "Colocação"

            Case Else
                RepositoryItemCalcEdit2.DisplayFormat.FormatString = "n2"
                RepositoryItemCalcEdit2.EditMask = "n2"
                RepositoryItemCalcEdit2.Mask.EditMask = "n2"

                GridView1.Columns("faixa").DisplayFormat.FormatString = "n2"
                GridView1.Columns("faixa").Caption = "Faixa"
        End Select

        ' carregar_dataset has already shown the error, so a failed load just closes the form
        ' before any grid rows are built.
        If carregar_dataset() = False Then
            Me.Dispose()
            Return
        End If

        preenche_faixa()

    End Sub
    Function carregar_dataset() As Boolean
        tbPremios.Rows.Clear()

        Try

            exibir_aguardando()

            ' The same table, key column and store filter are requested on both paths; only the
            ' endpoint differs.
            If wc_tipoacesso = "D" Then
                tbPremios = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, stMenuComissoes.tabela, "faixa", "cod_loja", stMenuComissoes.codloja)
            Else
                Dim wsWeb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsWeb = criar_obj_web(0)
                tbPremios = wsWeb.carrega_cadastro_padrao_int(wn_wregcliente, stMenuComissoes.tabela, "faixa", "cod_loja", stMenuComissoes.codloja)

            End If

            fechar_aguardando()

            ' A result that tb_Vazia reports as empty is treated as a load failure, and the form
            ' then closes.
            If tb_Vazia(tbPremios) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            Return True
        Catch ex As Exception
            ' The wait indicator is closed here too, because an exception skips the call after the
            ' service request.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Function preenche_faixa()
        Dim x As Integer = 0

        ' With the table emptied in Load, row x is the row added on this pass; otherwise the
        ' values would overwrite older rows.
        For x = 0 To tbPremios.Rows.Count - 1
            With tbPremios.Rows(x)
                DsFinanceito.premios.Rows.Add()
                DsFinanceito.premios.Rows(x)("faixa") = .Item("faixa")
                DsFinanceito.premios.Rows(x)("premio") = .Item("premio")
                DsFinanceito.premios.Rows(x)("premioespecial") = .Item("premioespecial")

            End With
        Next
        ' Marks the copied rows as unchanged, so only later grid edits show as modifications.
        DsFinanceito.premios.AcceptChanges()
        Return True
    End Function
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim tbRetorno As New DataTable
        Dim vf As Boolean = True
        Dim tbFaixa As New DataTable("premios")

        ' Commits the cell still being edited, so its value is in the table before nulls are
        ' replaced and the table is copied.
        PremiosBindingSource.EndEdit()

        zerar_nulos()

        ' The copy replaces the empty "premios" table created above and is what the service
        ' receives.
        tbFaixa = DsFinanceito.premios.Copy

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbRetorno = WebServiceLocal.frmComissoesTabelaPremioSalvar(wn_wregcliente, stMenuComissoes.tabela, stMenuComissoes.codloja, tbFaixa)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wsWeb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsWeb = criar_obj_web(0)
                tbRetorno = wsWeb.frmComissoesTabelaPremioSalvar(wn_wregcliente, stMenuComissoes.tabela, stMenuComissoes.codloja, tbFaixa)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' vf is false only when the call threw, so a server-side rejection is handled separately
        ' below.
        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return

        End If

        ' The service reports its outcome in the first returned row; on false its mensagem is
        ' shown and the form stays open for correction.
        If tbRetorno.Rows(0).Item("vf") = False Then
            erro_comum(tbRetorno.Rows(0).Item("mensagem"))
            Return
        End If

        Me.Dispose()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Nothing is saved unless the user confirms; this call passes no store code, so the table
        ' applies to all stores.
        If confirma("Configurações", "Pode usar este padrão para todas as lojas ?") = False Then Return

        Dim vf As Boolean = True
        Dim tbRetorno As New DataTable
        Dim tbFaixa As New DataTable("premios")

        PremiosBindingSource.EndEdit()

        zerar_nulos()

        tbFaixa = DsFinanceito.premios.Copy

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbRetorno = WebServiceLocal.frmComissoesTabelaPremioSalvarTodas(wn_wregcliente, stMenuComissoes.tabela, tbFaixa)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wsWeb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsWeb = criar_obj_web(0)
                tbRetorno = wsWeb.frmComissoesTabelaPremioSalvarTodas(wn_wregcliente, stMenuComissoes.tabela, tbFaixa)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return

        End If

        ' Same outcome check as the single-store save.
        If tbRetorno.Rows(0).Item("vf") = False Then
            erro_comum(tbRetorno.Rows(0).Item("mensagem"))
            Return
        End If

        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Replaces nulls with 0 in all three columns so every row sent to the server has numeric
    ''' values, then accepts the changes so each row is marked unchanged.
    ''' </summary>
    Function zerar_nulos() As Boolean
        Dim I As Integer = 0
        With DsFinanceito.premios
            For I = 0 To .Rows.Count - 1
                With .Rows(I)
                    If (IsDBNull(.Item("faixa"))) Then .Item("faixa") = 0
                    If (IsDBNull(.Item("premio"))) Then .Item("premio") = 0
                    If (IsDBNull(.Item("premioespecial"))) Then .Item("premioespecial") = 0
                End With
            Next
        End With

        DsFinanceito.premios.AcceptChanges()

        Return True
    End Function

    ''' <summary>
    ''' Closes without saving, discarding any grid edits.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub
End Class
