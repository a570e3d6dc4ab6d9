''' <summary>
''' Adds or edits one freight commission rule held in the `tbRegra` table of `frmMP_ComissoesFrete`,
''' with `wc_operacao` = "I" meaning insert. On load, insert mode starts with blank fields, while
''' edit mode copies the row selected in that form's `GridView1`. Confirm validates the input and
''' builds insert/update descriptor tables. It sends them to the server, then writes the saved
''' values back into `tbRegra`. The grid selection is read on load and again on confirm, so it must
''' stay on the same row while this form is open.
''' </summary>
Public Class frmComissoesFreteManutencao

    Private Sub frmComissoesFreteManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If wc_operacao = "I" Then
            Me.txtNome.Text = ""
            Me.calComissao.Value = 0
            Me.optcodbasecalculo.EditValue = 1
            Exit Sub
        End If
        ' The table row is found from the grid's selected row through `wn_linhadev`.
        With frmMP_ComissoesFrete.tbRegra.Rows(wn_linhadev(frmMP_ComissoesFrete.GridView1))
            Me.txtNome.Text = .Item("nomeregra")
            Me.calComissao.Value = .Item("comissao")
            Me.optcodbasecalculo.EditValue = .Item("codbasecalculo")
        End With
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim wl_gravaok As Boolean
        Dim wn_regra, wn_linha As Integer

        Dim wtabelas_IUD, wcampos_IUD, wresult As DataTable

        Me.txtNome.Text = Trim(Me.txtNome.Text)
        If Me.txtNome.Text = "" Then
            mensagem("Atenção!", "Informe o nome da regra.")
            Me.txtNome.Focus()
            Exit Sub
        End If

        ' Accepted commission range is above 0 up to 99.99: 0 and 100 are rejected, 99.99 passes.
        If Me.calComissao.Value <= 0 Then
            mensagem("Atenção!", "Informe a comissão para a regra.")
            Me.calComissao.Focus()
            Exit Sub
        End If

        If Me.calComissao.Value > 99.99 Then
            mensagem("Atenção!", "Comissão inválida.")
            Me.calComissao.Focus()
            Exit Sub
        End If

        wn_regra = 0

        'inicializa tabelas de insert/update/delete 
        wtabelas_IUD = New DataTable("tabelas")
        wcampos_IUD = New DataTable("campos")
        ' The descriptor tables must be created before any table or field entry is added to them.
        Call tabelas_IUD_criar(wtabelas_IUD, wcampos_IUD)

        If wc_operacao = "I" Then
            'insert
            Call tabelas_IUD_inserirtabela(wtabelas_IUD, "insert", "mp_regracomissao", "", 0)
        Else
            ' An update uses the `codigo` key of the same selected row that was loaded.
            wn_regra = frmMP_ComissoesFrete.tbRegra.Rows(wn_linhadev(frmMP_ComissoesFrete.GridView1)).Item("codigo")
            Call tabelas_IUD_inserirtabela(wtabelas_IUD, "update", "mp_regracomissao", "codigo", wn_regra)
        End If

        ' Each value goes in the slot matching its type: text for String, the numeric slot as
        ' Single for Decimal, the integer slot for Int; unused slots get 0, Today or "".
        Call tabelas_IUD_inserircampo(wcampos_IUD, "mp_regracomissao", "nomeregra", "String", 0, Today, Me.txtNome.Text, 0, False)
        Call tabelas_IUD_inserircampo(wcampos_IUD, "mp_regracomissao", "comissao", "Decimal", 0, Today, "", Convert.ToSingle(Me.calComissao.Value), False)
        Call tabelas_IUD_inserircampo(wcampos_IUD, "mp_regracomissao", "codbasecalculo", "Int", CInt(Me.optcodbasecalculo.EditValue), Today, "", 0, False)

        ' A caught exception is reported as a connection failure, separately from a rejection
        ' returned in `wresult`.
        wl_gravaok = True
        wresult = New DataTable
        ' Access type "D" uses `WebServiceLocal`; otherwise a SOAP client from `criar_obj_web(0)`
        ' receives identical arguments.
        If wc_tipoacesso = "D" Then
            Try
                Call exibir_aguardando()
                wresult = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, wtabelas_IUD, wcampos_IUD, "mp_regracomissao", "codigo", 0)
            Catch ex As Exception
                wl_gravaok = False
            Finally
                Call fechar_aguardando()
            End Try
        Else
            Try
                Call exibir_aguardando()
                Dim wobjserver As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wobjserver = criar_obj_web(0)
                wresult = wobjserver.atualizar_tabelas_padrao(wn_wregcliente, wtabelas_IUD, wcampos_IUD, "mp_regracomissao", "codigo", 0)
            Catch ex As Exception
                wl_gravaok = False
            Finally
                Call fechar_aguardando()
            End Try
        End If
        If wl_gravaok = False Then
            Call mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The first result row carries the `vf` success flag and the server's message; on failure
        ' the form stays open for correction.
        If wresult.Rows(0).Item("vf") = False Then
            'informa nao foi possivel gravar
            Call erro_comum(wresult.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        wn_linha = 0
        If wc_operacao = "I" Then
            ' On insert the new key comes from the server's result, and the rule is appended as
            ' the last row of `tbRegra`.
            wn_regra = wresult.Rows(0).Item("codigo")
            Call frmMP_ComissoesFrete.tbRegra.Rows.Add()
            wn_linha = frmMP_ComissoesFrete.tbRegra.Rows.Count - 1
        Else
            wn_linha = wn_linhadev(frmMP_ComissoesFrete.GridView1)
        End If

        ' Updating the parent's table directly keeps its list in step with what was saved, without
        ' querying the server again.
        With frmMP_ComissoesFrete.tbRegra.Rows(wn_linha)
            .Item("codigo") = wn_regra
            .Item("nomeregra") = Me.txtNome.Text
            .Item("comissao") = Me.calComissao.Value
            .Item("codbasecalculo") = Me.optcodbasecalculo.EditValue
        End With
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Cancel leaves `tbRegra` untouched.
        Me.Dispose()
    End Sub
End Class
