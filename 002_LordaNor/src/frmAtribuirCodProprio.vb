''' <summary>
''' Lets the user edit the "codproprio" code of each row of one model's product grid and send the
''' changes to the server. On load it fills three tables through either WebServiceLocal or a SOAP
''' client, depending on wc_tipoacesso, and keeps a copy of the grid table in tbInicial. Save
''' compares each row with that copy by position and collects only the changed codes. It can
''' normalise numeric codes, then posts them with every active store code. The Clear and Complete
''' buttons rewrite the bound table in place, so their results are sent on the next save.
''' </summary>
Public Class frmAtribuirCodProprio
    Dim tbInicial As New DataTable
    Dim tbatribuir_codbarras As New DataTable
    Dim tbloja As New DataTable
    Dim tbParametros As New DataTable
    Private Sub frmAtribuirCodProprio_Load(sender As Object, e As EventArgs) Handles Me.Load
        LabelControl1.Text = stModelo.descr_modelo
        LabelControl3.Text = stModelo.descr_marca
        ' If loading fails, the form is disposed before any copy is taken.
        If Not carregar_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
        ' Copy gives an independent table, so later grid edits do not alter this baseline that
        ' save compares against.
        tbInicial = tbatribuir_codbarras.Copy
        Me.GridControl1.Focus()

    End Sub
    Function carregar_dataset() As Boolean
        tbatribuir_codbarras.Rows.Clear()
        tbloja.Rows.Clear()
        tbParametros.Rows.Clear()
        Try
            exibir_aguardando()
            ' "D" calls WebServiceLocal directly; any other value uses the SOAP client returned by
            ' criar_obj_web(0), which replaces the instance created just before.
            If wc_tipoacesso = "D" Then ' DESKTOP
                tbatribuir_codbarras = WebServiceLocal.dsProduto_atribuir_codbarras(wn_wregcliente, stModelo.cod_modelo)
                tbloja = WebServiceLocal.dsCadastros_loja_resumo_ativas(wn_wregcliente)
                tbParametros = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "sistema_anterior", "codigo", "")
            Else ' WEB - ROTINA ANTIGA
                Dim oDb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                oDb = criar_obj_web(0)

                tbatribuir_codbarras = oDb.dsProduto_atribuir_codbarras(wn_wregcliente, stModelo.cod_modelo)
                tbloja = oDb.dsCadastros_loja_resumo_ativas(wn_wregcliente)
                tbParametros = oDb.carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "sistema_anterior", "codigo", "")
            End If
            fechar_aguardando()

            ' Or evaluates all three checks, and any empty table aborts the load. This check is
            ' what lets save read tbParametros.Rows(0) without testing for rows.
            If tb_Vazia(tbatribuir_codbarras) Or tb_Vazia(tbloja) Or tb_Vazia(tbParametros) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Me.AtribuircodbarrasBindingSource.DataSource = tbatribuir_codbarras

            Return True
        Catch ex As Exception
            ' The wait indicator is closed here as well, so a failed call does not leave it open.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        If confirma("Cancelar", "Deseja sair sem salvar ?") Then
            Me.Dispose()
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim n As Integer
        tbatribuir_codbarras.AcceptChanges()
        If Not confirma("Salvar", "Pode atualizar Códigos Antigos ?") Then
            Exit Sub
        End If
        Dim vf As Boolean = True
        Dim dbRetorno As New DataTable
        Dim tbProd As New DataTable("produtos")
        Dim codigo As Long
        Dim codproprio As String
        tbProd.Columns.Add("codigo", GetType(Integer))
        tbProd.Columns.Add("codproprio", GetType(String))
        For n = 0 To tbatribuir_codbarras.Rows.Count - 1
            ' Rows are matched by index n against tbInicial, so the bound table must keep the same
            ' row count and order as when it was loaded. A row whose code went from "123" to
            ' "0123" counts as changed.
            If tbatribuir_codbarras.Rows(n)("codproprio") <> tbInicial.Rows(n)("codproprio") Then
                tbProd.Rows.Add()
                With tbProd.Rows(tbProd.Rows.Count - 1)
                    .Item("codigo") = tbatribuir_codbarras.Rows(n)("codigo")
                    .Item("codproprio") = tbatribuir_codbarras.Rows(n)("codproprio")
                End With
            End If
        Next
        tbProd.AcceptChanges()
        'sistema_anterior
        'Pegar só numerico
        If tbParametros.Rows(0)("sistema_anterior") = 4 Then ' Corrige numeração
            For n = 0 To tbProd.Rows.Count - 1
                With tbProd.Rows(n)
                    If IsNumeric(.Item("codproprio")) Then
                        ' Passing through a Long drops any leading zeros before padding to 13.
                        ' A numeric code beyond the Long range throws here, outside any Try.
                        codigo = .Item("codproprio")
                        codproprio = strzeron(codigo, 13)
                        .Item("codproprio") = codproprio
                    End If
                End With
            Next
        End If
        tbProd.AcceptChanges()
        ' Only the codigo column of every active store is copied, so the server gets the whole
        ' store list on each save.
        Dim tbLoj As New DataTable("lojas")
        tbLoj.Columns.Add("codigo", GetType(Integer))
        For n = 0 To tbloja.Rows.Count - 1
            tbLoj.Rows.Add()
            tbLoj.Rows(n)("codigo") = tbloja.Rows(n)("codigo")
        Next
        tbLoj.AcceptChanges()
        ' If no code changed, the form closes without calling the server, even though the user
        ' already confirmed.
        If tbProd.Rows.Count = 0 Then
            Me.Dispose()
            Exit Sub
        End If

        ' vf records only a failed call. A failure the server reports comes back inside dbRetorno.
        If wc_tipoacesso = "D" Then 'Desktop
            Try
                exibir_aguardando()
                dbRetorno = WebServiceLocal.frmAtribuirCodProprio_Confirma(wn_wregcliente, tbProd, tbLoj)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else ' Web
            Try
                exibir_aguardando()
                Dim oDb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                oDb = criar_obj_web(0)
                dbRetorno = oDb.frmAtribuirCodProprio_Confirma(wn_wregcliente, tbProd, tbLoj)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The server answers with a row holding vf and mensagem. On failure the form stays open
        ' with the edits intact, so the user can retry.
        If dbRetorno.Rows(0)("vf") = False Then
            erro_comum(dbRetorno.Rows(0)("mensagem"))
            Exit Sub
        End If
        Me.Dispose()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        If Not confirma("Limpar", "Pode limpar todos os Códigos Próprios ?") Then Exit Sub
        For n As Integer = 0 To tbatribuir_codbarras.Rows.Count - 1
            With tbatribuir_codbarras.Rows(n)
                ' Blank strings differ from every non-empty baseline code, so the next save sends
                ' each of those rows with an empty code.
                .Item("codproprio") = ""
            End With
        Next
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        If Not linha_valida(Me.GridView1) Then
            Exit Sub
        End If
        ' The selected row is the base, and the last row has no following rows to fill.
        If wn_linhadev(Me.GridView1) = Me.GridView1.RowCount - 1 Then
            Exit Sub
        End If
        Dim cod_base As String = tbatribuir_codbarras.Rows(wn_linhadev(Me.GridView1))("codproprio")
        cod_base = Trim(cod_base)
        ' Case 2 removes two characters from the base, so a shorter base could not be used.
        If Not Len(cod_base) > 2 Then
            mensagem("Atenção!", "Código antigo deve ter mais de 2 caracteres para ser usado como base para numeração.")
            Exit Sub
        End If
        If Not confirma("Completar", "Pode completar códigos baseado no tamanho ?") Then Exit Sub
        Dim n As Integer
        ' The branch depends on the global wn_sistema_anterior. Only rows after the selected one
        ' that share its cor_aux are filled, and t advances only on those matches.
        Select Case wn_sistema_anterior
            Case 2 ' troca os 2 ultimos digitos da base pelo tamanho
                ' With base "ABC12", a later row whose descricao is "M" gets "ABCM".
                Dim codigo_final As String = Mid(cod_base, 1, Len(cod_base) - 2)
                Dim corant As String = tbatribuir_codbarras.Rows(wn_linhadev(Me.GridView1))("cor_aux")

                For n = wn_linhadev(Me.GridView1) + 1 To tbatribuir_codbarras.Rows.Count - 1
                    With tbatribuir_codbarras.Rows(n)
                        If .Item("cor_aux") = corant Then
                            .Item("codproprio") = codigo_final & Trim(.Item("descricao"))
                        End If
                    End With
                Next
            Case 3 ' conta códigos a partir da base
                Dim t As Integer = 1
                Dim corant As String = tbatribuir_codbarras.Rows(wn_linhadev(Me.GridView1))("cor_aux")

                For n = wn_linhadev(Me.GridView1) + 1 To tbatribuir_codbarras.Rows.Count - 1
                    With tbatribuir_codbarras.Rows(n)
                        If .Item("cor_aux") = corant Then
                            ' With base "100", the matching rows get 101, 102 and so on, each
                            ' formatted by strzeron to width 12.
                            .Item("codproprio") = Trim(strzeron(Val(cod_base) + t, 12))
                            t = t + 1
                        End If
                    End With
                Next
            Case 8 ' conta códigos a partir da base
                Dim t As Integer = 1
                Dim corant As String = tbatribuir_codbarras.Rows(wn_linhadev(Me.GridView1))("cor_aux")

                For n = wn_linhadev(Me.GridView1) + 1 To tbatribuir_codbarras.Rows.Count - 1
                    With tbatribuir_codbarras.Rows(n)
                        If .Item("cor_aux") = corant Then
                            ' This keeps characters 1 to 8 and 11 to 12, and adds t to characters
                            ' 9 to 10. Base "123456780512" gives "123456780612", then
                            ' "123456780712".
                            .Item("codproprio") = Mid(cod_base, 1, 8) & Trim(strzeron(Val(Mid(cod_base, 9, 2)) + t, 2)) & Mid(cod_base, 11, 2)
                            t = t + 1
                        End If
                    End With
                Next
            Case Else
                Dim t As Integer = 1
                Dim corant As String = tbatribuir_codbarras.Rows(wn_linhadev(Me.GridView1))("cor_aux")

                For n = wn_linhadev(Me.GridView1) + 1 To tbatribuir_codbarras.Rows.Count - 1
                    With tbatribuir_codbarras.Rows(n)
                        If .Item("cor_aux") = corant Then
                            ' Str puts a leading space before positive numbers, which Trim
                            ' removes. Val reads only the leading digits, so base "12AB" gives 13,
                            ' 14 and so on.
                            .Item("codproprio") = Trim(Str(Val(cod_base) + t))
                            t = t + 1
                        End If
                    End With
                Next
        End Select
        ' Save still finds these rows through the comparison with tbInicial, not through row
        ' state.
        tbatribuir_codbarras.AcceptChanges()
    End Sub
End Class
