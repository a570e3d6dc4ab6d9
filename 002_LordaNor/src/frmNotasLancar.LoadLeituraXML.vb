' Fills the note-entry form when it opens in one of three ways: from an XML invoice already parsed
' into frmNotas.dsXMLNF, as a blank new note, or from an existing note row in tbCPNota. The load
' handler first calls carrega_dataset, then picks a path using stPagarNota.codnota and
' stPagarNota.leituraXML. On the XML path, buscar_codigo_cnpj selects the supplier CNPJ, and
' lancar_parcelamento_leitura_XML turns each duplicate row into an installment in tbTitulo, taking
' its location from buscar_local_pendente. After filling, copies of tbTitulo and tbListaPedido are
' kept, and the toolbar is set by the name of the calling form.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Partial Public Class frmNotasLancar
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmNotasLancar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call carregar_layout_grid(GridView1, Me.Name)
        Me.Size = New Drawing.Point(wn_widthform, wn_heightform)
        Me.CenterToScreen()
        ' Form widths below 1270 get the narrower CNPJ frame, 418 wide instead of 681.
        If wn_widthform < 1270 Then
            Me.fraCNPJ.Size = New Drawing.Point(418, 52)
        Else
            Me.fraCNPJ.Size = New Drawing.Point(681, 52)
        End If
        Me.navSalvar.Visible = stPagarNota.exibirsalvar
        Me.navIncluirParcelas.Visible = stPagarNota.exibirsalvar
        Me.navExcluirLinha.Visible = stPagarNota.exibirsalvar
        Me.navExcluirTodasLinhas.Visible = stPagarNota.exibirsalvar
        Me.cmbCNPJ.Enabled = True
        ' Starts at 0, and only an existing note replaces it with its subgroup's incidence.
        wn_incidenciainicial = 0
        Dim dr_nota As DataRow
        ' If loading the data fails, the form is disposed and the load stops before any field is
        ' filled.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
        ' A code of 0 means a new note. The XML path reads row 0 of the "cabec" table, so that
        ' table needs at least one row.
        If stPagarNota.codnota = 0 Then
            If stPagarNota.leituraXML Then
                Me.LabelControl1.Text = "NOVO"
                Me.LabelControl3.Text = stFornecedor.fantasia
                DateEdit1.DateTime = frmNotas.dsXMLNF.Tables("cabec").Rows(0)("emissao")
                TextEdit1.Text = frmNotas.dsXMLNF.Tables("cabec").Rows(0)("numeronota")
                SearchLookUpEdit1.EditValue = 0
                LookUpEdit1.EditValue = frmNotas.dsXMLNF.Tables("cabec").Rows(0)("centrocusto")
                CalcEdit1.Value = frmNotas.dsXMLNF.Tables("cabec").Rows(0)("valorbruto")
                CalcEdit2.Value = frmNotas.dsXMLNF.Tables("cabec").Rows(0)("desconto")
                CalcEdit3.Value = frmNotas.dsXMLNF.Tables("cabec").Rows(0)("valor")
                RadioGroup1.EditValue = "N"
                MemoEdit1.Text = ""
                txtChaveAcesso.Text = frmNotas.dsXMLNF.Tables("cabec").Rows(0)("chave")
                ' Besides returning the key, a match also disables cmbCNPJ, which overrides the
                ' Enabled = True set earlier in this handler.
                cmbCNPJ.EditValue = buscar_codigo_cnpj(frmNotas.dsXMLNF.Tables("cabec").Rows(0)("cnpj"))
                lancar_parcelamento_leitura_XML()
            Else
                Me.LabelControl1.Text = "NOVO"
                Me.LabelControl3.Text = stFornecedor.fantasia
                DateEdit1.DateTime = Today()
                TextEdit1.Text = ""
                SearchLookUpEdit1.EditValue = 0
                LookUpEdit1.EditValue = 0
                CalcEdit1.Value = 0.0
                CalcEdit2.Value = 0.0
                CalcEdit3.Value = 0.0
                RadioGroup1.EditValue = "N"
                MemoEdit1.Text = ""
                txtChaveAcesso.Text = ""
                ' The CNPJ is preselected only when the supplier has exactly one. With none or
                ' several it stays 0, so the user has to choose.
                Select Case tbCNPJFornecedor.Rows.Count
                    Case 0
                        cmbCNPJ.EditValue = 0
                    Case 1
                        cmbCNPJ.EditValue = tbCNPJFornecedor.Rows(0)("chave")
                    Case Else
                        cmbCNPJ.EditValue = 0
                End Select

            End If
        Else
            ' An existing note is read from the first row of tbCPNota, so that table must hold a
            ' row at this point.
            dr_nota = tbCPNota.Rows(0)
            Me.LabelControl1.Text = dr_nota("codigo")
            Me.LabelControl3.Text = dr_nota("fornecedor_descricao")
            DateEdit1.DateTime = dr_nota("dtemissao")
            TextEdit1.Text = dr_nota("nota")
            SearchLookUpEdit1.EditValue = dr_nota("cod_subgrupo")
            LookUpEdit1.EditValue = dr_nota("cod_ccusto")
            CalcEdit1.EditValue = dr_nota("vlbruto")
            CalcEdit2.EditValue = dr_nota("vldesconto")
            CalcEdit3.EditValue = dr_nota("vlliquido")
            RadioGroup1.EditValue = dr_nota("automatico")
            MemoEdit1.Text = dr_nota("obs")
            txtChaveAcesso.Text = dr_nota("chaveacesso")
            ' A null CNPJ key becomes 0, the same value used for "no CNPJ chosen" on new notes.
            If IsDBNull(dr_nota("chavecnpj")) = True Then
                cmbCNPJ.EditValue = 0
            Else
                cmbCNPJ.EditValue = dr_nota("chavecnpj")
            End If
            ' The incidence of the note's subgroup is looked up in tbSelecionaGrupo and kept as
            ' the starting value.
            wn_incidenciainicial = find_dataset(tbSelecionaGrupo, "codigo", "incidencia", dr_nota("cod_subgrupo"))
            dr_nota = Nothing
        End If
        ' The copies are taken after all filling, so installments created from the XML are part of
        ' this snapshot.
        tbTituloCompara = tbTitulo.Copy
        tbListaPedidoCompara = tbListaPedido.Copy
        GridView1.ExpandAllGroups()
        ' Editing buttons and frames appear only when the form was opened from frmNotas. Any other
        ' caller gets a view with only "Sair".
        Select Case stPagarNota.nomeform
            Case "frmNotas"
                Me.navSalvar.Visible = True
                Me.navIncluirParcelas.Visible = True
                Me.navExcluirLinha.Visible = True
                Me.navExcluirAberto.Visible = True
                Me.navExcluirTodasLinhas.Visible = True
                Me.navLimparCC.Visible = True
                Me.fraBotoesPedido.Visible = True
                Me.fraLayout.Visible = True
                Me.navCancelar.Caption = "Cancelar e Sair"
            Case Else
                Me.navSalvar.Visible = False
                Me.navIncluirParcelas.Visible = False
                Me.navExcluirLinha.Visible = False
                Me.navExcluirAberto.Visible = False
                Me.navExcluirTodasLinhas.Visible = False
                Me.navLimparCC.Visible = False
                Me.fraBotoesPedido.Visible = False
                Me.fraLayout.Visible = False
                Me.navCancelar.Caption = "Sair"
        End Select
    End Sub

    ''' <summary>
    ''' Adds one installment per "dup" row and fills it through Rows(i2). That index matches the
    ''' newly added row only if tbTitulo starts empty. For example, three dup rows give nparcela 1,
    ''' 2 and 3. The function always returns True.
    ''' </summary>
    Function lancar_parcelamento_leitura_XML() As Boolean
        Dim i2 As Integer
        For i2 = 0 To frmNotas.dsXMLNF.Tables("dup").Rows.Count() - 1
            tbTitulo.Rows.Add()
            Dim drdup As DataRow
            drdup = frmNotas.dsXMLNF.Tables("dup").Rows(i2)
            tbTitulo.Rows(i2)("codigo") = 0
            tbTitulo.Rows(i2)("cod_nota") = 0
            tbTitulo.Rows(i2)("titulo") = drdup("duplicata")
            ' The location table is scanned again for every installment.
            tbTitulo.Rows(i2)("cod_local") = buscar_local_pendente()
            tbTitulo.Rows(i2)("cod_status") = 1
            tbTitulo.Rows(i2)("extra") = "N"
            tbTitulo.Rows(i2)("dtvencimento") = drdup("vencimento")
            tbTitulo.Rows(i2)("vloriginal") = drdup("valor")
            tbTitulo.Rows(i2)("vldesconto") = 0
            tbTitulo.Rows(i2)("vljuros") = 0
            tbTitulo.Rows(i2)("documento") = ""
            tbTitulo.Rows(i2)("nparcela") = i2 + 1
            ' A cod_cc of 0 means no cost center, so the column keeps its default.
            If drdup("cod_cc") <> 0 Then
                tbTitulo.Rows(i2)("cod_cc") = drdup("cod_cc")
            End If
            drdup = Nothing
        Next

        Return True
    End Function

    ''' <summary>
    ''' Scans every row without stopping early, so if the same CNPJ appears twice the last match's
    ''' key wins. Returns 0 when nothing matches.
    ''' </summary>
    Function buscar_codigo_cnpj(wc_cnpj As String) As Integer
        Dim i2 As Integer
        Dim Result As Integer = 0
        For i2 = 0 To tbCNPJFornecedor.Rows.Count() - 1
            Dim drOpcao As DataRow
            drOpcao = tbCNPJFornecedor.Rows(i2)
            If drOpcao("cnpj") = wc_cnpj Then
                Result = drOpcao("chave")
            End If
            drOpcao = Nothing
        Next
        If Result <> 0 Then
            Me.cmbCNPJ.Enabled = False
        End If
        Return Result
    End Function

    ''' <summary>
    ''' Returns the code of the first location marked pending, or 0 if none is.
    ''' </summary>
    Function buscar_local_pendente() As Integer
        Dim i2 As Integer
        Dim Result As Integer = 0
        For i2 = 0 To tbLocalTitulo.Rows.Count() - 1
            Dim drOpcao As DataRow
            drOpcao = tbLocalTitulo.Rows(i2)
            If drOpcao("pendente") = True Then
                Result = drOpcao("codigo")
                Exit For
            End If
            drOpcao = Nothing
        Next
        Return Result
    End Function
End Class
