''' <summary>
''' Edits a cashback message template in the cb_tipomensagem table, creating a new one when
''' stCashBack.codigo is zero and otherwise updating the row selected in GridView2 of
''' frmCB_Parametros. Loading fills the fields and a legend of placeholder tokens. Confirming
''' validates the text, describes the change through the tabelas_IUD_ helpers and sends it to a web
''' service. When the server reports success, the same change is copied into the parent form's
''' dataset and stCashBack.confirma is set. The caller must set stCashBack.codigo, and for edits the
''' grid selection, before the form loads.
''' </summary>
Public Class frmCB_MensagemManutencao
    Private Sub frmCB_MensagemManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Re-enabled on every load, then disabled only for a row flagged msginicial, so that
        ' message's description stays fixed while its text can still change.
        txtDescricao.Enabled = True
        If stCashBack.codigo = 0 Then
            txtDescricao.Text = ""
            txtTexto.Text = ""
        Else

                ' The row is found through the current GridView2 selection, and cmdConfirma_Click
                ' writes back through the same lookup, so the selection must not change while this
                ' form is open.
                With frmCB_Parametros.dsTabelas.Tables("cb_tipomensagem").Rows(wn_linhadev(frmCB_Parametros.GridView2))

                txtDescricao.Text = .Item("descricao")
                    txtTexto.Text = .Item("texto")

                If .Item("msginicial") = True Then
                    txtDescricao.Enabled = False
                End If

                End With

        End If

        ' Channel value 1, which consiste_campos treats as SMS, caps typing at 200 characters.
        ' Validation applies a separate 150-character limit after the tokens are expanded.
        If frmCB_Parametros.wn_canalenvio = 1 Then
            txtTexto.Properties.MaxLength = 200
        Else
            txtTexto.Properties.MaxLength = 1000
        End If

        preencher_legenda()
    End Sub

    ''' <summary>
    ''' Clearing first keeps reloads from duplicating entries. These six tokens are the same ones
    ''' consiste_campos substitutes.
    ''' </summary>
    Function preencher_legenda() As Boolean

        dsCashBack.legenda_campos.Rows.Clear()

        inserir_legenda("CBNOME", "Primeiro nome do cliente")
        inserir_legenda("CBVALOR", "Valor do Cashback em Reais")
        inserir_legenda("CBVALIDADE", "Data final de validade do Cashback")
        inserir_legenda("CBCODIGO", "Código para resgatar Cashback")
        inserir_legenda("CBMAXVALOR", "Valor Máximo do Cashback em relação ao valor da venda")
        inserir_legenda("CBDATAINICIO", "Dia seguinte da emissão do cashback. Para usar como Validade Inicial e evitar o uso no mesmo dia da compra em caso emissão de cashback automático")

        Return True
    End Function


    Function inserir_legenda(wc_campo As String, wc_descricao As String) As Boolean

        ' Rows.Add appends at the end, so the last index is the row just created.
        dsCashBack.legenda_campos.Rows.Add()
        With dsCashBack.legenda_campos.Rows(dsCashBack.legenda_campos.Rows.Count - 1)
            .Item("campo") = wc_campo
            .Item("descricao") = wc_descricao
        End With

        Return True
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim wn_linha As Integer


        ' Validation ends with a preview prompt, and answering no also returns here without
        ' saving.
        If consiste_campos() = False Then
            Return
        End If

        Dim wvf As Boolean = True
        Dim dw As New DataTable
        Dim dt As New DataTable("tabelas")
        Dim dc As New DataTable("campos")
        ' dt gets one entry naming the operation and table, and dc gets one entry per column to
        ' write.
        tabelas_IUD_criar(dt, dc)
        If stCashBack.codigo = 0 Then

            tabelas_IUD_inserirtabela(dt, "insert", "cb_tipomensagem", "", 0)
            tabelas_IUD_inserircampo(dc, "cb_tipomensagem", "descricao", "String", 0, Today, txtDescricao.Text, 0, False)
            tabelas_IUD_inserircampo(dc, "cb_tipomensagem", "texto", "String", 0, Today, txtTexto.Text, 0, False)
            tabelas_IUD_inserircampo(dc, "cb_tipomensagem", "cod_tipo", "Int", stCashBack.codtipocashcupom, Today, "", 0, False)
            tabelas_IUD_inserircampo(dc, "cb_tipomensagem", "msginicial", "Bit", 0, Today, "", 0, False)
            tabelas_IUD_inserircampo(dc, "cb_tipomensagem", "ativo", "Bit", 0, Today, "", 0, True)
            tabelas_IUD_inserircampo(dc, "cb_tipomensagem", "canalenvio", "Int", frmCB_Parametros.wn_canalenvio, Today, "", 0, False)
        Else

            ' An update sends only descricao and texto, keyed on codigo, so the other columns on
            ' the server keep their values.
            tabelas_IUD_inserirtabela(dt, "update", "cb_tipomensagem", "codigo", stCashBack.codigo)
            tabelas_IUD_inserircampo(dc, "cb_tipomensagem", "descricao", "String", 0, Today, txtDescricao.Text, 0, False)
            tabelas_IUD_inserircampo(dc, "cb_tipomensagem", "texto", "String", 0, Today, txtTexto.Text, 0, False)

        End If

        ' "D" uses WebServiceLocal, and anything else uses a SOAP client from criar_obj_web(0). On
        ' insert, the table and key names are passed so that the reply can carry the new codigo
        ' read later.
        If wc_tipoacesso = "D" Then

            Try
                exibir_aguardando()
                If stCashBack.codigo = 0 Then
                    dw = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, dt, dc, "cb_tipomensagem", "codigo", 0)
                Else
                    dw = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, dt, dc, "", "", 0)
                End If
            Catch ex As Exception
                ' Any exception, not only a network error, ends up as the "could not connect"
                ' message below. The wait indicator is closed in Finally either way.
                wvf = False
            Finally
                fechar_aguardando()
            End Try

        Else
            Try
                exibir_aguardando()
                Dim vWebRetag As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                vWebRetag = criar_obj_web(0)

                If stCashBack.codigo = 0 Then
                    dw = vWebRetag.atualizar_tabelas_padrao(wn_wregcliente, dt, dc, "cb_tipomensagem", "codigo", 0)
                Else
                    dw = vWebRetag.atualizar_tabelas_padrao(wn_wregcliente, dt, dc, "", "", 0)
                End If
            Catch ex As Exception
                wvf = False
            Finally
                fechar_aguardando()
            End Try

        End If


        If wvf = False Then

            mensagem("Atenção!", "Não foi possível conectar Servidor.")

        Else
            ' The reply's first row carries vf and mensagem. On failure nothing is written locally
            ' and the form stays open for another try.
            If dw.Rows(0)("vf") = False Then
                erro_comum(dw.Rows(0)("mensagem"))

            Else

                ' The local mirror appends a row for an insert, or reuses the row that was loaded
                ' for an edit.
                If stCashBack.codigo = 0 Then
                    frmCB_Parametros.dsTabelas.Tables("cb_tipomensagem").Rows.Add()
                    wn_linha = frmCB_Parametros.dsTabelas.Tables("cb_tipomensagem").Rows.Count - 1
                Else
                    wn_linha = wn_linhadev(frmCB_Parametros.GridView2)
                End If

                With frmCB_Parametros.dsTabelas.Tables("cb_tipomensagem").Rows(wn_linha)
                    If stCashBack.codigo = 0 Then
                        .Item("codigo") = dw.Rows(0)("codigo")
                        .Item("msginicial") = False
                        .Item("ativo") = True
                    End If
                    .Item("descricao") = txtDescricao.Text
                    .Item("texto") = txtTexto.Text
                    ' The server already holds the change, so the row is marked unchanged in the
                    ' local dataset.
                    .AcceptChanges()
                End With

                ' Tells the caller that the save succeeded; cancelling leaves this flag untouched.
                stCashBack.confirma = True
                Me.Dispose()
            End If
        End If

    End Sub


    Function consiste_campos() As Boolean

        ' Trimmed text is written back, so the checks and the saved value see the same string.
        txtDescricao.Text = Trim(txtDescricao.Text)
        txtTexto.Text = Trim(txtTexto.Text)

        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição para a mensagem.")
            Return False
        End If

        If txtTexto.Text = "" Then
            mensagem("Atenção!", "Informe o texto da mensagem.")
            Return False
        End If
        ' CBVALOR, CBVALIDADE and CBCODIGO are mandatory, while the other legend tokens are
        ' optional.
        If verificar_campo(txtTexto.Text, "CBVALOR") = False Then
            mensagem("Atenção!", "Mensagem deve conter o valor do Cashback.")
            Return False
        End If
        If verificar_campo(txtTexto.Text, "CBVALIDADE") = False Then
            mensagem("Atenção!", "Mensagem deve conter a validade do Cashback.")
            Return False
        End If
        If verificar_campo(txtTexto.Text, "CBCODIGO") = False Then
            mensagem("Atenção!", "Mensagem deve conter o código de resgate do Cashback.")
            Return False
        End If

        ' The % check applies only to channel 1 when stSMS.sms_api is false.
        If frmCB_Parametros.wn_canalenvio = 1 Then
            If stSMS.sms_api = False Then
                If verificar_texto_existe_string(txtTexto.Text, "%") = True Then
                    mensagem("Atenção!", "O símbolo % não pode sem incluido em uma mensagem de SMS.")
                    Return False
                End If
            End If
        End If

        Dim wc_msg As String
        wc_msg = txtTexto.Text

        ' Each token becomes a maximum-width sample so the length check covers the worst case. For
        ' example, "Oi CBNOME, ganhe R$ CBVALOR" expands to 3+15+11+8 = 37 characters.
        wc_msg = wc_msg.Replace("CBNOME", "123456789012345")
        wc_msg = wc_msg.Replace("CBVALOR", "1.111,11")
        wc_msg = wc_msg.Replace("CBVALIDADE", "10/10/25")
        wc_msg = wc_msg.Replace("CBCODIGO", "999999")
        wc_msg = wc_msg.Replace("CBMAXVALOR", "5.111,11")
        wc_msg = wc_msg.Replace("CBDATAINICIO", "10/10/25")

        If frmCB_Parametros.wn_canalenvio = 1 Then
            If Len(wc_msg) > 150 Then
                mensagem("Atenção!", "Mensagem ultrapassa o limite máximo de 150 caracteres.")
                Return False
            End If
        End If

        ' A second pass starts again from the raw text with ordinary sample values and passes it
        ' through acentos to build the preview the user must accept.
        wc_msg = txtTexto.Text

        wc_msg = wc_msg.Replace("CBNOME", "MARIANA")
        wc_msg = wc_msg.Replace("CBVALOR", "25,50")
        wc_msg = wc_msg.Replace("CBVALIDADE", "10/08/25")
        wc_msg = wc_msg.Replace("CBCODIGO", "856872")
        wc_msg = wc_msg.Replace("CBMAXVALOR", "102,00")
        wc_msg = wc_msg.Replace("CBDATAINICIO", "10/07/25")

        wc_msg = acentos(wc_msg, False)

        Dim pergunta As String = wc_msg & vbNewLine & vbNewLine & "Pode Salvar ?"

        If confirma("Exemplo Mensagem", pergunta) = False Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' InStr returns a position starting at 1, or 0 when the token is absent, so any nonzero result
    ''' means the token appears somewhere in the text.
    ''' </summary>
    Public Function verificar_campo(txtBox As String, wc_texto As String) As Boolean
        Try
            With txtBox
                Dim existeValor As Boolean = InStr(txtBox, wc_texto) <> 0
                If existeValor Then
                    Return True
                End If
            End With
            Return False
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Disposing without setting stCashBack.confirma tells the caller nothing was saved.
    ''' </summary>
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
