' Edits one coupon message template held in the cb_tipomensagem table, either a new one or the row
' selected in frmCDESC_Parametros. On load, stCashBack sets the wording, the placeholder legend,
' and whether an existing row is read. On confirm, the text is validated and previewed. A table
' and field description is then built and sent to the server, either through WebServiceLocal or
' through a SOAP client. Finally the saved values are copied into the parent form's dataset.
' stCashBack.codigo being zero or not decides insert versus update at every step, and
' stCashBack.confirma is the only result handed back.
Imports System.ServiceModel
Imports LordaNor.webLordaNorRetaguarda
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.XtraBars

Public Class frmCDESC_MensagemManutencao

    Private Sub frmCDESC_MensagemManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' A codtipocashcupom of 2 selects percentage wording throughout the form: title, legend,
        ' validation message and preview. Any other value uses R$ wording.
        If stCashBack.codtipocashcupom = 2 Then
            Me.Text = "Mensagem Cupom de Desconto em %"
        Else
            Me.Text = "Mensagem Cupom de Desconto em R$"
        End If

        chkConsistir.Checked = True

        If stUsuario.descricao = "VELMEREX" Then
            fraVelmerex.Enabled = True
        Else
            fraVelmerex.Enabled = False
        End If

        txtDescricao.Enabled = True

        ' A codigo of 0 means a new message. Otherwise the form reads the dsTabelas row at the
        ' index wn_linhadev gives for GridView2. cmdConfirma_Click reuses that same index to write
        ' back, so the grid selection must not change while this form is open.
        If stCashBack.codigo = 0 Then
            txtDescricao.Text = ""
            txtTexto.Text = ""
        Else

            With frmCDESC_Parametros.dsTabelas.Tables("cb_tipomensagem").Rows(wn_linhadev(frmCDESC_Parametros.GridView2))
                txtDescricao.Text = .Item("descricao")
                txtTexto.Text = .Item("texto")

                ' Rows flagged msginicial keep their description locked, so only the text can be
                ' edited. The update still resends the unchanged description.
                If .Item("msginicial") = True Then
                    txtDescricao.Enabled = False
                End If

            End With

        End If

        preencher_legenda()

    End Sub

    Function preencher_legenda() As Boolean

        ' The legend table is cleared first so that loading the form again does not duplicate its
        ' rows.
        DsCashBack.legenda_campos.Rows.Clear()

        inserir_legenda("CBNOME", "Primeiro nome do cliente")

        If stCashBack.codtipocashcupom = 2 Then
            inserir_legenda("CBVALOR", "% de Desconto do Cupom")
        Else
            inserir_legenda("CBVALOR", "Valor do Cupom em R$")
        End If

        inserir_legenda("CBVALIDADE", "Data final de validade do Cupom")
        inserir_legenda("CBCODIGO", "Código para resgatar o Cupom")
        ' CBCOMPRA is offered only for type 3, and consiste_campos never requires it.
        If stCashBack.codtipocashcupom = 3 Then
            inserir_legenda("CBCOMPRA", "Valor Mínimo da Compra")
        End If

        Return True

    End Function

    Function inserir_legenda(wc_campo As String, wc_descricao As String) As Boolean

        ' Rows.Add() appends an empty row, and the last index is then filled. This relies on the
        ' new row landing at the end.
        DsCashBack.legenda_campos.Rows.Add()
        With DsCashBack.legenda_campos.Rows(DsCashBack.legenda_campos.Rows.Count - 1)
            .Item("campo") = wc_campo
            .Item("descricao") = wc_descricao
        End With

        Return True

    End Function


    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        If Not consiste_campos() Then
            Exit Sub
        End If

        Dim wc_aux As Boolean = True
        Dim dt_aux As New DataTable

        Dim dt_tabelas As New DataTable("tabelas")
        Dim dt_campos As New DataTable("campos")
        ' dt_tabelas describes the target table and operation. dt_campos holds one row per column,
        ' with its type and value.
        Call tabelas_IUD_criar(dt_tabelas, dt_campos)

        If stCashBack.codigo = 0 Then

            ' For an insert, the key column is left empty here. "codigo" is passed to the service
            ' instead, so the generated key comes back in dt_aux and is copied to the local row.
            Call tabelas_IUD_inserirtabela(dt_tabelas, "insert", "cb_tipomensagem", "", 0)

            Call tabelas_IUD_inserircampo(dt_campos, "cb_tipomensagem", "descricao", "String", 0, Today, txtDescricao.Text, 0, False)
            Call tabelas_IUD_inserircampo(dt_campos, "cb_tipomensagem", "texto", "String", 0, Today, txtTexto.Text, 0, False)
            Call tabelas_IUD_inserircampo(dt_campos, "cb_tipomensagem", "cod_tipo", "Int", stCashBack.codtipocashcupom, Today, "", 0, False)
            Call tabelas_IUD_inserircampo(dt_campos, "cb_tipomensagem", "msginicial", "Bit", 0, Today, "", 0, False)
            Call tabelas_IUD_inserircampo(dt_campos, "cb_tipomensagem", "ativo", "Bit", 0, Today, "", 0, True)

        Else

            ' An update sends only descricao and texto, keyed by the existing codigo. cod_tipo,
            ' msginicial and ativo stay as stored.
            Call tabelas_IUD_inserirtabela(dt_tabelas, "update", "cb_tipomensagem", "codigo", stCashBack.codigo)
            Call tabelas_IUD_inserircampo(dt_campos, "cb_tipomensagem", "descricao", "String", 0, Today, txtDescricao.Text, 0, False)
            Call tabelas_IUD_inserircampo(dt_campos, "cb_tipomensagem", "texto", "String", 0, Today, txtTexto.Text, 0, False)

        End If

        ' An access type of "D" calls WebServiceLocal directly. Any other value builds a SOAP
        ' client through criar_obj_web(0). Both paths pass identical arguments.
        If wc_tipoacesso = "D" Then

            Try

                Call exibir_aguardando()

                If stCashBack.codigo = 0 Then
                    dt_aux = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, dt_tabelas, dt_campos, "cb_tipomensagem", "codigo", 0)
                Else
                    dt_aux = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, dt_tabelas, dt_campos, "", "", 0)
                End If

            Catch ex As Exception
                ' Any exception, including one the server raises, ends up as the generic
                ' connection message below.
                wc_aux = False
            Finally
                Call fechar_aguardando()
            End Try

        Else

            Try

                Call exibir_aguardando()

                Dim wobj_nv_ws = New ServiceNVRetaguardaSoapClient
                wobj_nv_ws = criar_obj_web(0)

                If stCashBack.codigo = 0 Then
                    dt_aux = wobj_nv_ws.atualizar_tabelas_padrao(wn_wregcliente, dt_tabelas, dt_campos, "cb_tipomensagem", "codigo", 0)
                Else
                    dt_aux = wobj_nv_ws.atualizar_tabelas_padrao(wn_wregcliente, dt_tabelas, dt_campos, "", "", 0)
                End If

            Catch ex As Exception
                wc_aux = False
            Finally
                Call fechar_aguardando()
            End Try

        End If

        If wc_aux = False Then
            Call mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The service reports success in the vf column of its first row. On failure, mensagem
        ' carries the text shown to the user.
        If dt_aux.Rows(0).Item("vf") = False Then
            Call erro_comum(dt_aux.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        Dim wn_linha As Integer

        ' A new message is appended to the parent dataset. An edit reuses the grid row index read
        ' on load.
        If stCashBack.codigo = 0 Then
            frmCDESC_Parametros.dsTabelas.Tables("cb_tipomensagem").Rows.Add()
            wn_linha = frmCDESC_Parametros.dsTabelas.Tables("cb_tipomensagem").Rows.Count - 1
        Else
            wn_linha = wn_linhadev(frmCDESC_Parametros.GridView2)
        End If

        With frmCDESC_Parametros.dsTabelas.Tables("cb_tipomensagem").Rows(wn_linha)

            If stCashBack.codigo = 0 Then
                .Item("codigo") = dt_aux.Rows(0).Item("codigo")
                .Item("msginicial") = False
                .Item("ativo") = True
            End If

            .Item("descricao") = txtDescricao.Text
            .Item("texto") = txtTexto.Text

            ' AcceptChanges marks the row unchanged, so the parent dataset does not see this copy
            ' of already-saved data as a pending edit.
            .AcceptChanges()

        End With

        ' confirma tells the caller that a save happened. Cancel closes the form without setting
        ' it.
        stCashBack.confirma = True
        Me.Dispose()

    End Sub

    Function consiste_campos() As Boolean

        ' The trimmed values are written back to the boxes, so both the checks and the saved data
        ' use the trimmed text.
        txtDescricao.Text = Trim(txtDescricao.Text)
        txtTexto.Text = Trim(txtTexto.Text)

        If txtDescricao.Text = "" Then
            Call mensagem("Atenção!", "Informe a descrição para a mensagem.")
            Return False
        End If

        If txtTexto.Text = "" Then
            Call mensagem("Atenção!", "Informe o texto da mensagem.")
            Return False
        End If

        ' Required placeholders are checked only while this box is ticked. It starts ticked on
        ' load, and only the VELMEREX user can change it.
        If chkConsistir.Checked = True Then

            If verificar_campo(txtTexto.Text, "CBVALOR") = False Then
                If stCashBack.codtipocashcupom = 2 Then
                    Call mensagem("Atenção!", "Mensagem deve conter o % de Desconto do Cupom.")
                Else
                    Call mensagem("Atenção!", "Mensagem deve conter o Valor do Cupom.")
                End If
                Return False
            End If

            If verificar_campo(txtTexto.Text, "CBVALIDADE") = False Then
                Call mensagem("Atenção!", "Mensagem deve conter a validade do Cupom.")
                Return False
            End If

            If verificar_campo(txtTexto.Text, "CBCODIGO") = False Then
                Call mensagem("Atenção!", "Mensagem deve conter o código de resgate do Cupom.")
                Return False
            End If

        End If

        ' When sms_api is False, any % character is rejected, including one in a percentage
        ' coupon's own wording.
        If stSMS.sms_api = False Then
            If verificar_texto_existe_string(txtTexto.Text, "%") = True Then
                Call mensagem("Atenção!", "O símbolo % não pode sem incluido em uma mensagem de SMS.")
                Return False
            End If
        End If

        ' Each placeholder is replaced with a fixed-width value so the length check reflects the
        ' sent text. CBNOME becomes 15 characters (+9), CBVALOR 3 (−4), CBVALIDADE 8 (−2),
        ' CBCODIGO 6 (−2) and CBCOMPRA 8 (0). For example, a 148-character text containing CBNOME
        ' once grows to 157 and is refused.
        Dim wc_mensagem As String = txtTexto.Text
        wc_mensagem = wc_mensagem.Replace("CBNOME", "123456789012345")
        wc_mensagem = wc_mensagem.Replace("CBVALOR", "111")
        wc_mensagem = wc_mensagem.Replace("CBVALIDADE", "01/01/01")
        wc_mensagem = wc_mensagem.Replace("CBCODIGO", "999999")
        wc_mensagem = wc_mensagem.Replace("CBCOMPRA", "1.111,11")

        If Len(wc_mensagem) > 150 Then
            Call mensagem("Atenção!", "Mensagem ultrapassa o limite máximo de 150 caracteres.")
            Return False
        End If

        ' A second pass fills readable sample values, applies acentosSMS, and shows the result for
        ' approval. Declining returns False, which aborts the save in cmdConfirma_Click.
        wc_mensagem = txtTexto.Text
        wc_mensagem = wc_mensagem.Replace("CBNOME", "MARIANA")
        If stCashBack.codtipocashcupom = 2 Then
            wc_mensagem = wc_mensagem.Replace("CBVALOR", "25")
        Else
            wc_mensagem = wc_mensagem.Replace("CBVALOR", "25,00")
        End If
        wc_mensagem = wc_mensagem.Replace("CBVALOR", "25")
        wc_mensagem = wc_mensagem.Replace("CBVALIDADE", "10/08/24")
        wc_mensagem = wc_mensagem.Replace("CBCODIGO", "856872")
        If stCashBack.codtipocashcupom = 3 Then
            wc_mensagem = wc_mensagem.Replace("CBCOMPRA", "100,00")
        End If
        wc_mensagem = acentosSMS(wc_mensagem)

        Dim wc_txt_confirmar As String = wc_mensagem + vbNewLine + vbNewLine + "Pode Salvar ?"
        If Not confirma("Exemplo Mensagem", wc_txt_confirmar) Then
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' InStr is 1-based and returns 0 when the placeholder is absent, so any nonzero position
    ''' counts as present. Any exception also yields False.
    ''' </summary>
    Function verificar_campo(ByVal txtBox As String, ByVal wc_texto As String) As Boolean

        Try
            Dim wc_InStr As String = txtBox
            If InStr(wc_InStr, wc_texto) <> 0 Then
                Return True
            End If
            Return False
        Catch ex As Exception
            Return False
        End Try

    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
