''' <summary>
''' Edits the note text and movement type of the payment entry selected in frmPagamentosLoja's grid,
''' then saves the change through a web service. Load copies the selected row's obs and codigo,
''' fills tbMovimento from the venda_movimento rows whose cod_tipo matches the parent's
''' wn_codtipofiltro, binds it to the lookup and preselects the row's current cod_movimento. Confirm
''' reads the same grid row again, gathers payables data when the entry is linked to a payables
''' note, and calls the service. Only when the service reports success are obs and cod_movimento
''' written back to the parent's row. Both buttons close the form by disposing it.
''' </summary>
Public Class frmPagamentosLojaEditar
    ''' <summary>
    ''' Key of the edited entry, read at load and sent to the service as the record to update.
    ''' </summary>
    Dim wn_codigo As Integer

    ''' <summary>
    ''' Movement types listed in LookUpEdit1; confirm uses LookUpEdit1.ItemIndex as a row position
    ''' in this table, so rows keep the order they were added in.
    ''' </summary>
    Dim tbMovimento As New DataTable

    Private Sub frmPagamentosLojaEditar_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim mdr As DataRow
        Dim wr_linha1 As DataRow

        ' The index from wn_linhadev selects the row in tbConsulta; confirm looks it up again, so
        ' the parent's grid selection must not change while this form is open.
        wr_linha1 = frmPagamentosLoja.tbConsulta.Rows(wn_linhadev(frmPagamentosLoja.GridView1))

        TextEdit1.Text = wr_linha1("obs")
        wn_codigo = wr_linha1("codigo")

        wr_linha1 = Nothing

        tbMovimento.Columns.Add("codigo", GetType(Integer))
        tbMovimento.Columns.Add("descricao", GetType(String))
        tbMovimento.Columns.Add("cod_subgrupo", GetType(Integer))
        tbMovimento.Columns.Add("cod_formapagto", GetType(Integer))
        tbMovimento.Columns.Add("cod_local", GetType(Integer))

        For I = 0 To frmPagamentosLoja.dsTabelas.Tables("venda_movimento").Rows.Count - 1

            mdr = frmPagamentosLoja.dsTabelas.Tables("venda_movimento").Rows(I)

            ' Only movement types of the parent's current type filter are offered.
            If mdr("cod_tipo") = frmPagamentosLoja.wn_codtipofiltro Then
                tbMovimento.Rows.Add()
                tbMovimento.Rows(tbMovimento.Rows.Count - 1)("codigo") = mdr("codigo")
                tbMovimento.Rows(tbMovimento.Rows.Count - 1)("descricao") = mdr("descricao")
                tbMovimento.Rows(tbMovimento.Rows.Count - 1)("cod_subgrupo") = mdr("cod_subgrupo")
                tbMovimento.Rows(tbMovimento.Rows.Count - 1)("cod_formapagto") = mdr("cod_formapagto")
                tbMovimento.Rows(tbMovimento.Rows.Count - 1)("cod_local") = mdr("cod_local")
            End If

            mdr = Nothing
        Next

        VendamovimentoBindingSource.DataSource = tbMovimento
        ' Preselects the movement type the entry already has.
        LookUpEdit1.EditValue = frmPagamentosLoja.tbConsulta.Rows(wn_linhadev(frmPagamentosLoja.GridView1))("cod_movimento")

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        TextEdit1.Text = Trim(TextEdit1.Text)

        Dim wn_codpagar As Integer = 0
        Dim wn_codgrupopagar As Integer = 0
        Dim wn_codsubgrupopagar As Integer = 0

        Dim wn_localpag As Integer = 0
        Dim wn_formapagto As Integer = 0

        ' A nonzero codigo_cpnota means the entry already has a payables note, so the new movement
        ' type must carry a cod_subgrupo. Otherwise every payables value stays 0.
        If frmPagamentosLoja.tbConsulta.Rows(wn_linhadev(frmPagamentosLoja.GridView1))("codigo_cpnota") <> 0 Then
            If LookUpEdit1.ItemIndex < 0 OrElse IsDBNull(tbMovimento.Rows(LookUpEdit1.ItemIndex)("cod_subgrupo")) Then
                mensagem("Atenção!", "Lançamento anterior possui lançamento automático no contas a pagar e " &
                         "este tipo de movimento não está configurado para fazer este lançamento.")
                Exit Sub
            End If

            wn_codpagar = frmPagamentosLoja.tbConsulta.Rows(wn_linhadev(frmPagamentosLoja.GridView1))("codigo_cpnota")
            wn_codsubgrupopagar = tbMovimento.Rows(LookUpEdit1.ItemIndex)("cod_subgrupo")

            ' The group code is looked up in cp_subgrupo from the chosen subgroup.
            wn_codgrupopagar = find_dataset_int(frmPagamentosLoja.dsTabelas.Tables("cp_subgrupo"), "codigo",
                                    "cod_grupo", wn_codsubgrupopagar)

            wn_localpag = tbMovimento.Rows(LookUpEdit1.ItemIndex)("cod_local")
            wn_formapagto = tbMovimento.Rows(LookUpEdit1.ItemIndex)("cod_formapagto")
        Else
        End If

        ' The previous movement code is read before it is overwritten below, so the service
        ' receives both the old and the new type.
        Dim wn_movimento As Integer = frmPagamentosLoja.tbConsulta.Rows(wn_linhadev(frmPagamentosLoja.GridView1))("cod_movimento")

        Dim vf As Boolean = True

        Dim tbret As New DataTable

        ' Access type D calls WebServiceLocal directly, and any other type goes through the SOAP
        ' client from criar_obj_web(0); an exception on either path only sets vf to False.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()

                tbret = WebServiceLocal.frmPagamenosLojaEditar(wn_wregcliente, wn_codigo, TextEdit1.Text, LookUpEdit1.EditValue, wn_movimento,
                wn_codpagar, wn_codgrupopagar, wn_codsubgrupopagar, wn_localpag, wn_formapagto)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try

        Else

            Try
                exibir_aguardando()

                Dim msvc As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                msvc = criar_obj_web(0)

                tbret = msvc.frmPagamenosLojaEditar(wn_wregcliente, wn_codigo, TextEdit1.Text, LookUpEdit1.EditValue, wn_movimento,
                wn_codpagar, wn_codgrupopagar, wn_codsubgrupopagar, wn_localpag, wn_formapagto)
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

        ' The service answers with a table whose first row holds the success flag vf and an error
        ' text in mensagem.
        If tbret.Rows(0)("vf") = False Then
            erro_comum(tbret.Rows(0)("mensagem"))
            Exit Sub
        End If

        With frmPagamentosLoja.tbConsulta.Rows(wn_linhadev(frmPagamentosLoja.GridView1))
            .Item("obs") = TextEdit1.Text
            .Item("cod_movimento") = LookUpEdit1.EditValue
            ' AcceptChanges leaves the parent's row unmarked as modified, because the server
            ' already holds these values.
            .AcceptChanges()
        End With

        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
