' Handles the save path of the product model form and the editing of its color and size lists. The
' save button commits edits, drops placeholder rows and validates. It then works out which parts
' changed, using tbComparaModelo and the counts wn_linhascor and wn_linhastamanho, copies colors,
' sizes and stores into plain DataTables, and sends them with a copy of tbModelo to
' frmProduto_Salvar on the service chosen by wc_tipoacesso. Colors live in DsProduto.coraux and
' sizes in DsProduto.gradeaux; rows whose "nova" is not 0 cannot be removed here. txtGradeVitrine
' gets a short label built from the lowest- and highest-"ordem" size descriptions.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Partial Public Class frmProduto
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Save handler. The order matters: edits are committed and placeholder rows removed before
    ''' validation, validation may rewrite ncm and tax fields, and only after that are the change
    ''' flags worked out and the payload built.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        Dim wn_linhas As Integer

        Dim wl_campomodelo_alterou As Boolean = False

        Dim wl_campocoraux_alterou As Boolean = False
        Dim wl_campogradeaux_alterou As Boolean = False


        ' Pushes any pending edit in the bound controls into tbModelo, so validation and the
        ' change comparison read current values.
        ModeloBindingSource.EndEdit()

        ' Walks backwards so that removing a row does not shift the indexes still to be visited;
        ' rows whose codigo is zero or negative are dropped.
        For wn_linhas = tbModelo_Cor.Rows.Count - 1 To 0 Step -1
            With tbModelo_Cor.Rows(wn_linhas)
                If .Item("codigo") <= 0 Then
                    .Delete()
                End If
            End With
        Next
        ' AcceptChanges removes the rows marked as deleted and leaves the rest as unchanged.
        tbModelo_Cor.AcceptChanges()

        For wn_linhas = tbProduto.Rows.Count - 1 To 0 Step -1
            With tbProduto.Rows(wn_linhas)
                If .Item("codigo") <= 0 Then
                    .Delete()
                End If
            End With
        Next
        tbProduto.AcceptChanges()


        ' A failed check leaves the form open, with the message shown and focus already moved by
        ' consiste_campos.
        If Not consiste_campos() Then
            Exit Sub
        End If


        ' cod_modelo 0 means a new model, so all three flags are forced True and the server
        ' receives everything. For an existing model the color and size flags compare only row
        ' counts. Example: 3 colors loaded, one removed and another added gives a count of 3
        ' again, so wl_campocoraux_alterou stays False.
        If stProduto.cod_modelo = 0 Then
            If Not Rotinas.confirma("Salvar", "Pode incluir modelo ?") Then
                Exit Sub
            End If

            wl_campomodelo_alterou = True
            wl_campocoraux_alterou = True
            wl_campogradeaux_alterou = True
        Else
            If verificar_alterou_modelo() Then
                wl_campomodelo_alterou = True
            End If

            If wn_linhascor <> DsProduto.coraux.Rows.Count Then
                wl_campocoraux_alterou = True
            End If
            If wn_linhastamanho <> DsProduto.gradeaux.Rows.Count Then
                wl_campogradeaux_alterou = True
            End If

            ' The update confirmation is asked only when some flag is set; with no flag set the
            ' save goes on without asking and sends all three flags as False.
            If wl_campomodelo_alterou Or wl_campocoraux_alterou Or wl_campogradeaux_alterou Then
                If Not Rotinas.confirma("Salvar", "Pode atualizar modelo ?") Then
                    Exit Sub
                End If
            End If
        End If

        ' Detached tables that carry only the columns the service call takes, filled from the
        ' typed dataset rows below.
        Dim tbCoraux As New DataTable("cores")

        tbCoraux.Columns.Add("nova", GetType(Integer))
        tbCoraux.Columns.Add("cod_cor", GetType(Integer))
        tbCoraux.Columns.Add("cod_modelocor", GetType(Integer))
        tbCoraux.Columns.Add("descricao_coraux", GetType(String))


        Dim tbGradeaux As New DataTable("tamanhos")
        tbGradeaux.Columns.Add("nova", GetType(Integer))
        tbGradeaux.Columns.Add("cod_tamanho", GetType(Integer))


        Dim tbModelo As New DataTable("modelo")
        ' Copy gives an independent table with schema and data, so the table sent is separate from
        ' the form's bound tbModelo.
        tbModelo = Me.tbModelo.Copy

        Dim tbLojas As New DataTable("lojas")
        tbLojas.Columns.Add("codigo", GetType(Integer))

        'montar tabela cores
        For wn_linhas = 0 To DsProduto.coraux.Rows.Count - 1
            ' Rows.Add() with no arguments appends an empty row at index wn_linhas, which is
            ' filled at once; the indexes line up because tbCoraux starts empty.
            tbCoraux.Rows.Add()
            tbCoraux.Rows(wn_linhas).Item("nova") = DsProduto.coraux.Rows(wn_linhas).Item("nova")
            tbCoraux.Rows(wn_linhas).Item("cod_cor") = DsProduto.coraux.Rows(wn_linhas).Item("cod_cor")
            tbCoraux.Rows(wn_linhas).Item("cod_modelocor") = DsProduto.coraux.Rows(wn_linhas).Item("cod_modelocor")
            tbCoraux.Rows(wn_linhas).Item("descricao_coraux") = DsProduto.coraux.Rows(wn_linhas).Item("descricao_coraux")
        Next


        'montar tabela tamanho
        For wn_linhas = 0 To DsProduto.gradeaux.Rows.Count - 1
            tbGradeaux.Rows.Add()
            tbGradeaux.Rows(wn_linhas).Item("nova") = DsProduto.gradeaux.Rows(wn_linhas).Item("nova")
            tbGradeaux.Rows(wn_linhas).Item("cod_tamanho") = DsProduto.gradeaux.Rows(wn_linhas).Item("cod_tamanho")
        Next

        'monta tabela loja
        For wn_linhas = 0 To dsTabelas.Tables("lojas").Rows.Count - 1
            tbLojas.Rows.Add()
            tbLojas.Rows(wn_linhas).Item("codigo") = dsTabelas.Tables("lojas").Rows(wn_linhas).Item("codigo")
        Next

        ' "I" (insert) for a new model, "U" (update) otherwise.
        Dim wc_operacao As String = IIf(stProduto.cod_modelo = 0, "I", "U")

        Dim wl_vf As Boolean = True
        Dim tbRet As New DataTable

        ' "D" selects WebServiceLocal; otherwise a SOAP client from criar_obj_web(0) is used, with
        ' the same argument list. Any exception only sets wl_vf to False, and Finally closes the
        ' wait indicator on both paths.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()

                tbRet = WebServiceLocal.frmProduto_Salvar(wn_wregcliente, stProduto.cod_modelo, wc_operacao, stModelo.cod_fornecedorfiltrar, Me.tbModelo.Rows(0).Item("cod_marca"), wl_campomodelo_alterou, wl_campocoraux_alterou, wl_campogradeaux_alterou, _
                                                          tbCoraux, tbGradeaux, tbModelo, tbLojas)
            Catch ex As Exception
                wl_vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()

                ' The instance made by New is replaced by the one returned from criar_obj_web(0).
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)

                tbRet = ws.frmProduto_Salvar(wn_wregcliente, stProduto.cod_modelo, wc_operacao, stModelo.cod_fornecedorfiltrar, Me.tbModelo.Rows(0).Item("cod_marca"), wl_campomodelo_alterou, wl_campocoraux_alterou, wl_campogradeaux_alterou, _
                                       tbCoraux, tbGradeaux, tbModelo, tbLojas)
            Catch ex As Exception
                wl_vf = False
            Finally
                fechar_aguardando()
            End Try

        End If

        ' Any exception during the call is reported to the user as a connection failure; the
        ' exception text is not shown.
        If Not wl_vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If


        ' The reply's first row carries vf and mensagem, and codigo is read from it when the model
        ' is new.
        If tbRet.Rows(0).Item("vf") = False Then
            erro_comum(tbRet.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' Only a new model takes the code the server assigned; an existing model keeps its
        ' cod_modelo.
        If stProduto.cod_modelo = 0 Then
            stProduto.cod_modelo = tbRet.Rows(0).Item("codigo")
        End If

        ' stProduto.confirma is the success signal the caller can read once the form is disposed.
        stProduto.confirma = True
        Me.Dispose()
    End Sub


    ''' <summary>
    ''' Returns False at the first failing check, after showing a message and focusing the related
    ''' editor. It also normalizes ncm and, for a valid NCM, overwrites tributos_aproximados,
    ''' ifederal and iestadual in tbModelo. Because this runs before verificar_alterou_modelo, those
    ''' writes can count as model changes.
    ''' </summary>
    Function consiste_campos() As Boolean
        With Me.tbModelo.Rows(0)
            ' Description is required; each lookup compares with 0 as "nothing chosen".
            ' Subcategory, collection and unit are not checked here.
            If Trim(.Item("descricao")) = "" Then
                mensagem("Atenção!", "Informe a descrição do modelo.")
                TextEdit1.Focus()
                Return False
            End If

            If .Item("cod_marca") = 0 Then
                mensagem("Atenção!", "Informe a Marca.")
                LookUpEdit1.Focus()
                Return False
            End If

            If .Item("cod_grupo") = 0 Then
                mensagem("Atenção!", "Informe o Grupo.")
                LookUpEdit2.Focus()
                Return False
            End If

            If .Item("cod_genero") = 0 Then
                mensagem("Atenção!", "Informe o Gênero.")
                LookUpEdit3.Focus()
                Return False
            End If

            If .Item("cod_categoria") = 0 Then
                mensagem("Atenção!", "Informe a Categoria.")
                LookUpEdit6.Focus()
                Return False
            End If


        End With

        ' At least one color and one size are required before anything is sent.
        If DsProduto.coraux.Rows.Count = 0 Then
            mensagem("Atenção!", "Deve haver pelo menos uma COR para o modelo.")
            Return False
        End If

        If DsProduto.gradeaux.Rows.Count = 0 Then
            mensagem("Atenção!", "Deve haver pelo menos um TAMANHO para o modelo.")
            Return False
        End If

        With tbModelo.Rows(0)
            ' A null ncm becomes "" and AcceptChanges commits that, so the null-to-empty step
            ' alone does not leave the row modified.
            If IsDBNull(.Item("ncm")) Then
                .Item("ncm") = ""
                .AcceptChanges()
            End If

            .Item("ncm") = Trim(.Item("ncm"))
            ' An empty NCM skips validation, and the tax fields keep whatever values they already
            ' had.
            If .Item("ncm") = "" Then
                Return True
            End If

            Dim tbRet As New DataTable
            tbRet = validar_ncm_tributos(.Item("ncm"))

            ' An empty reply from validar_ncm_tributos is treated as "could not validate"; a first
            ' row with valido False means the NCM is invalid.
            If tbRet.Rows.Count = 0 Then
                mensagem("Atenção!", "Não foi possível validar NCM.")
                TextEdit15.Focus()
                Return False
            End If

            If tbRet.Rows(0).Item("valido") = False Then
                mensagem("Atenção!", "O NCM informado não é válido.")
                TextEdit15.Focus()
                Return False
            End If

            ' The total from itotal goes into tributos_aproximados, and the federal and state
            ' parts are copied as returned.
            .Item("tributos_aproximados") = tbRet.Rows(0).Item("itotal")

            .Item("ifederal") = tbRet.Rows(0).Item("ifederal")

            .Item("iestadual") = tbRet.Rows(0).Item("iestadual")
        End With

        Return True
    End Function

    ''' <summary>
    ''' Compares tbModelo row 0 field by field with the snapshot in tbComparaModelo row 0 and
    ''' returns True at the first difference. Fields not listed, such as ifederal and iestadual,
    ''' never make it return True.
    ''' </summary>
    Function verificar_alterou_modelo() As Boolean
        With Me.tbModelo.Rows(0)
            If tbComparaModelo.Rows(0)("descricao") <> .Item("descricao") Then
                Return True
            End If

            If tbComparaModelo.Rows(0)("cod_marca") <> .Item("cod_marca") Then
                Return True
            End If


            If tbComparaModelo.Rows(0)("cod_grupo") <> .Item("cod_grupo") Then
                Return True
            End If


            If tbComparaModelo.Rows(0)("cod_genero") <> .Item("cod_genero") Then
                Return True
            End If


            If tbComparaModelo.Rows(0)("cod_categoria") <> .Item("cod_categoria") Then
                Return True
            End If


            If tbComparaModelo.Rows(0)("cod_subcategoria") <> .Item("cod_subcategoria") Then
                Return True
            End If


            If tbComparaModelo.Rows(0)("cod_colecao") <> .Item("cod_colecao") Then
                Return True
            End If


            If tbComparaModelo.Rows(0)("cod_unidade") <> .Item("cod_unidade") Then
                Return True
            End If

            If tbComparaModelo.Rows(0)("tributos_aproximados") <> .Item("tributos_aproximados") Then
                Return True
            End If

            If tbComparaModelo.Rows(0)("ncm") <> .Item("ncm") Then
                Return True
            End If

            If tbComparaModelo.Rows(0)("cod_regimeentrada") <> .Item("cod_regimeentrada") Then
                Return True
            End If

            If tbComparaModelo.Rows(0)("grade_vitrine") <> .Item("grade_vitrine") Then
                Return True
            End If



        End With
        Return False
    End Function

    ''' <summary>
    ''' Replaces the whole size list with the sizes of the grade picked in LookUpEdit8, fetched via
    ''' dsProduto_gradeaux from the service chosen by wc_tipoacesso; an EditValue of 0 or less means
    ''' no grade is picked.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles cmdBotaoGrade.Click
        If LookUpEdit8.EditValue <= 0 Then
            mensagem("Atenção!", "Selecione a grade.")
            LookUpEdit8.Focus()
            Exit Sub
        End If
        Dim tb As New DataTable
        Dim wn_linhas As Integer

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tb = WebServiceLocal.dsProduto_gradeaux(wn_wregcliente, LookUpEdit8.EditValue)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tb = ws.dsProduto_gradeaux(wn_wregcliente, LookUpEdit8.EditValue)
            End If
            fechar_aguardando()
            ' When tb_Vazia reports the reply as empty, the handler stops before gradeaux is
            ' cleared, so the current sizes stay.
            If tb_Vazia(tb) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If

        Catch ex As Exception
            ' There is no Finally here, so the wait indicator is closed in both the normal path
            ' and this catch.
            fechar_aguardando()
            erro_comum(ex.Message)
            Exit Sub
        End Try

        ' After Clear, row index wn_linhas matches the source row. "nova" is copied from the
        ' server, and it later decides whether a size may be removed.
        DsProduto.gradeaux.Rows.Clear()
        For wn_linhas = 0 To tb.Rows.Count - 1
            With tb.Rows(wn_linhas)


                DsProduto.gradeaux.Rows.Add()

                DsProduto.gradeaux.Rows(wn_linhas).Item("codigo") = .Item("codigo")
                DsProduto.gradeaux.Rows(wn_linhas).Item("cod_grade") = .Item("cod_grade")
                DsProduto.gradeaux.Rows(wn_linhas).Item("cod_tamanho") = .Item("cod_tamanho")
                DsProduto.gradeaux.Rows(wn_linhas).Item("qtde") = .Item("qtde")
                DsProduto.gradeaux.Rows(wn_linhas).Item("descricao") = .Item("descricao")
                DsProduto.gradeaux.Rows(wn_linhas).Item("ordem") = .Item("ordem")
                DsProduto.gradeaux.Rows(wn_linhas).Item("nova") = .Item("nova")

            End With
        Next
        ' Passes False, so the showcase label is filled only if it is empty.
        preencher_grade_vitrine(tb, False)
    End Sub

    Private Sub SimpleButton9_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton9.Click
        ' This button always rebuilds the label from the current size list, overwriting any text.
        preencher_grade_vitrine(DsProduto.gradeaux, True)

    End Sub

    ''' <summary>
    ''' Returns False and leaves the text alone when not overwriting and text exists, or when there
    ''' are no rows. One row gives its description cut to 8 characters. Otherwise the lowest-ordem
    ''' and highest-ordem descriptions, each cut to 8 and passed through the helper functions, are
    ''' joined with "/" and cut to 8 again. Example: parts "ABCDE" and "FGHIJ" give "ABCDE/FGHIJ",
    ''' which is cut to "ABCDE/FG".
    ''' </summary>
    Function preencher_grade_vitrine(tbGrade As DataTable, wl_sobrepor As Boolean) As Boolean
        Dim wc_grade As String = ""
        Dim wc_grade2 As String = ""

        ' The trimmed text is written back, so spaces alone count as empty for the check below.
        txtGradeVitrine.Text = Trim(txtGradeVitrine.Text)
        If Not wl_sobrepor Then
            If txtGradeVitrine.Text <> "" Then
                Return False
            End If
        End If

        If tbGrade.Rows.Count = 0 Then
            Return False

        ElseIf tbGrade.Rows.Count = 1 Then
            wc_grade = Trim(tbGrade.Rows(0).Item("descricao"))

            wc_grade = Mid(wc_grade, 1, 8)

            txtGradeVitrine.Text = wc_grade
            Return True
        End If

        ' If every row has the same ordem, both lookups return row 0, and the two halves come from
        ' the same description.
        Dim wn_linha As Integer = retornar_linha_ordem_grade(tbGrade, False)

        wc_grade = Trim(tbGrade.Rows(wn_linha).Item("descricao"))

        wc_grade = Mid(wc_grade, 1, 8)

        wn_linha = retornar_linha_ordem_grade(tbGrade, True)

        wc_grade2 = Trim(tbGrade.Rows(wn_linha).Item("descricao"))

        wc_grade2 = Mid(wc_grade2, 1, 8)

        wc_grade = conteudo_linha_enquanto_cadeia(wc_grade, "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ")


        wc_grade2 = conteudo_linha_enquanto_cadeia_inverso(wc_grade2, "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ")

        wc_grade2 = conteudo_linha_enquanto_cadeia_inverso(wc_grade2, "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ")

        wc_grade = wc_grade & "/" & wc_grade2

        wc_grade = Mid(wc_grade, 1, 8)

        txtGradeVitrine.Text = wc_grade

        Return True

    End Function


    ''' <summary>
    ''' Linear scan for the row with the smallest (wl_ultima False) or largest (True) ordem. The
    ''' strict comparisons keep the earliest row among ties, and an empty table returns 0.
    ''' </summary>
    Function retornar_linha_ordem_grade(tbGrade As DataTable, wl_ultima As Boolean) As Integer
        Dim wn_linha_retorno As Integer = 0
        Dim wn_linhas, wn_menor, wn_maior As Integer


        If Not wl_ultima Then

            wn_menor = 999999999
            For wn_linhas = 0 To tbGrade.Rows.Count - 1
                With tbGrade.Rows(wn_linhas)

                    If .Item("ordem") < wn_menor Then
                        wn_menor = .Item("ordem")
                        wn_linha_retorno = wn_linhas
                    End If

                End With
            Next


        Else

            wn_maior = -999999999
            For wn_linhas = 0 To tbGrade.Rows.Count - 1
                With tbGrade.Rows(wn_linhas)

                    If .Item("ordem") > wn_maior Then
                        wn_maior = .Item("ordem")
                        wn_linha_retorno = wn_linhas
                    End If

                End With
            Next

        End If

        Return wn_linha_retorno
    End Function


    Private Sub txtCor_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtCor.KeyPress
        ' Enter (character 13) in either color text box adds the color, like the two add buttons
        ' below.
        If e.KeyChar = Convert.ToChar(13) Then
            incluir_produto_cor()
        End If
    End Sub

    Private Sub txtCor2_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtCor2.KeyPress
        If e.KeyChar = Convert.ToChar(13) Then
            incluir_produto_cor()
        End If
    End Sub

    Private Sub SimpleButton3_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton3.Click
        incluir_produto_cor()
    End Sub

    Private Sub SimpleButton10_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton10.Click
        incluir_produto_cor()
    End Sub

    ''' <summary>
    ''' wl_corextendida selects which pair of editors is used (cmbCor2/txtCor2 or cmbCor/txtCor). A
    ''' color is rejected if its cod_cor is already listed, then if the typed name matches a stored
    ''' descricao_coraux. The typed text is compared as entered, while stored names are trimmed.
    ''' </summary>
    Function incluir_produto_cor() As Boolean
        Dim wn_linhas As Integer
        Dim wl_achou As Boolean = False

        For wn_linhas = 0 To DsProduto.coraux.Rows.Count - 1
            With DsProduto.coraux.Rows(wn_linhas)

                If wl_corextendida Then
                    If .Item("cod_cor") = cmbCor2.EditValue Then
                        wl_achou = True
                        Exit For
                    End If
                Else
                    If .Item("cod_cor") = cmbCor.EditValue Then
                        wl_achou = True
                        Exit For
                    End If
                End If

            End With
        Next

        If wl_achou Then
            mensagem("Atenção!", "Esta cor PADRÃO já foi incluída.")
            Return False
        End If


        wl_achou = False

        For wn_linhas = 0 To DsProduto.coraux.Rows.Count - 1
            With DsProduto.coraux.Rows(wn_linhas)

                If wl_corextendida Then
                    If .Item("descricao_coraux") = txtCor2.Text Then
                        wl_achou = True
                        Exit For
                    End If
                Else
                    If .Item("descricao_coraux") = txtCor.Text Then
                        wl_achou = True
                        Exit For
                    End If
                End If

            End With
        Next

        If wl_achou Then
            mensagem("Atenção!", "Esta cor FABRICANTE já foi incluída.")
            Return False
        End If


        ' The new row is appended and filled in place; nova is not set in this method.
        DsProduto.coraux.Rows.Add()

        With DsProduto.coraux.Rows(DsProduto.coraux.Rows.Count - 1)
            If wl_corextendida Then
                .Item("cod_cor") = cmbCor2.EditValue
                ' An empty typed name falls back to the combo's display text.
                If Trim(txtCor2.Text) = "" Then
                    .Item("descricao_coraux") = Trim(cmbCor2.Text)
                Else
                    .Item("descricao_coraux") = Trim(txtCor2.Text)
                End If


            Else
                .Item("cod_cor") = cmbCor.EditValue

                If Trim(txtCor.Text) = "" Then
                    .Item("descricao_coraux") = Trim(cmbCor.Text)
                Else
                    .Item("descricao_coraux") = Trim(txtCor.Text)
                End If
            End If

        End With

        txtCor.Text = ""
        txtCor2.Text = ""

        ' After adding, the combo moves to the next entry of dsTabelas "cor" unless it is on the
        ' last one. Example: with 10 colors, index 9 stays 9.
        If wl_corextendida Then
            'ajustar novo item no combo de cor
            If cmbCor2.ItemIndex < dsTabelas.Tables("cor").Rows.Count - 1 Then
                cmbCor2.ItemIndex = cmbCor2.ItemIndex + 1
            End If
            txtCor2.Focus()
        Else
            'ajustar novo item no combo de cor
            If cmbCor.ItemIndex < dsTabelas.Tables("cor").Rows.Count - 1 Then
                cmbCor.ItemIndex = cmbCor.ItemIndex + 1
            End If
            txtCor.Focus()

        End If
        Return True
    End Function

    ''' <summary>
    ''' Removes the selected color only if its nova is 0. Delete followed by AcceptChanges takes the
    ''' row out completely, so a later save sends only the remaining rows.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton5.Click
        If Not Rotinas.linha_valida(Me.GridView2) Then
            Exit Sub
        End If

        If DsProduto.coraux.Rows(wn_linhadev(Me.GridView2)).Item("nova") <> 0 Then
            mensagem("Atenção!", "Esta cor já foi cadastrada. Não pode ser excluída nesta tela.")
            Exit Sub
        End If

        DsProduto.coraux.Rows(wn_linhadev(Me.GridView2)).Delete()
        DsProduto.coraux.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Same rule for sizes: only rows with nova 0 can be removed, and the removal is committed at
    ''' once.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton6.Click
        If Not Rotinas.linha_valida(Me.GridView1) Then
            Exit Sub
        End If

        If DsProduto.gradeaux.Rows(wn_linhadev(Me.GridView1)).Item("nova") <> 0 Then
            mensagem("Atenção!", "Este tamanho já foi cadastrado. Não pode ser excluído nesta tela.")
            Exit Sub
        End If

        DsProduto.gradeaux.Rows(wn_linhadev(Me.GridView1)).Delete()
        DsProduto.gradeaux.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Clears tbTamanhoAux and opens frmTamanhoEscolher modally, then reads whatever rows
    ''' tbTamanhoAux holds. Here wl_achou True means "not yet in the list". Each new size is
    ''' appended with code, description and ordem; codigo, cod_grade, qtde and nova are not set.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton4.Click
        Dim wn_linhas_original As Integer
        Dim wn_linhas As Integer
        Dim wl_achou As Boolean
        tbTamanhoAux.Rows.Clear()
        frmTamanhoEscolher.ShowDialog()
        If tbTamanhoAux.Rows.Count <> 0 Then

            For wn_linhas_original = 0 To tbTamanhoAux.Rows.Count - 1
                wl_achou = True
                For wn_linhas = 0 To DsProduto.gradeaux.Rows.Count - 1
                    With DsProduto.gradeaux.Rows(wn_linhas)
                        If .Item("cod_tamanho") = tbTamanhoAux.Rows(wn_linhas_original).Item("codigo") Then
                            wl_achou = False
                            Exit For
                        End If
                    End With
                Next
                If wl_achou Then
                    DsProduto.gradeaux.Rows.Add()
                    DsProduto.gradeaux.Rows(DsProduto.gradeaux.Rows.Count - 1).Item("cod_tamanho") = tbTamanhoAux.Rows(wn_linhas_original).Item("codigo")
                    DsProduto.gradeaux.Rows(DsProduto.gradeaux.Rows.Count - 1).Item("descricao") = tbTamanhoAux.Rows(wn_linhas_original).Item("descricao")
                    DsProduto.gradeaux.Rows(DsProduto.gradeaux.Rows.Count - 1).Item("ordem") = tbTamanhoAux.Rows(wn_linhas_original).Item("ordem")
                End If
            Next
        End If

    End Sub

    Private Sub SimpleButton7_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton7.Click
        ' Leaving this way never sets stProduto.confirma.
        If Not confirma("Sair", "Pode sair sem salvar ?") Then
            Exit Sub
        End If

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Sets up stFormulario for the "marca" table and opens frmCadastroPadraoManutencao in insert
    ''' mode. If that form sets wl_confirma, the brand list is reloaded and the new code from
    ''' stFormulario.codigo is selected.
    ''' </summary>
    Private Sub SimpleButton2_Click_1(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        With stFormulario
            .tabela_sql = "marca"
            .campocodigo = "codigo"
            .campodescricao = "descricao"
            .campoorder1 = "descricao"
            .campoorder2 = ""
            .titulo = "Marcas"
            .tamanho = 15
            .temordem = False
            .codigo = 0
            .descricao = ""
            .atualizaloja = True
        End With
        wc_operacao = "I"

        wl_confirma = False
        frmCadastroPadraoManutencao.ShowDialog()
        If wl_confirma Then
            If carrega_marca() Then
                LookUpEdit1.EditValue = stFormulario.codigo
            End If
        End If
    End Sub

    Private Sub LookUpEdit1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles LookUpEdit1.KeyPress

        ' Enter moves focus on to the group lookup.
        If e.KeyChar = Convert.ToChar(13) Then
            LookUpEdit2.Focus()
        End If
    End Sub

End Class
