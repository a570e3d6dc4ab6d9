' Edits one store record in the loja table and saves it through a server call. On load,
' carrega_datasets fetches the controle table and the store for wn_codigoloja, using
' WebServiceLocal when wc_tipoacesso is "D" and a SOAP client otherwise. When no store row comes
' back, it builds a row of defaults, partly copied from another store row, and binds tbLoja and
' tbControle to the form. The radio groups mirror whether each dias_* value is zero, and
' acertar_radio locks the matching spin edits. On confirm, consiste_campos validates and
' normalises tbLoja, frmLojasManutencao_IU sends it, and wl_confirma is set before the form
' disposes itself.
Partial Public Class frmLojasManutencao
    Inherits DevExpress.XtraEditors.XtraForm

     ''' <summary>
     ''' When carrega_datasets returns False, the form disposes itself during Load, so no editable
     ''' form is left and wl_confirma is not set.
     ''' </summary>
     Private Sub frmLojasManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
         If carrega_datasets() = False Then
             Me.Dispose()
         End If
    End Sub
    ''' <summary>
    ''' Returns True only by reaching the final assignment; each failure path shows a message first
    ''' and then returns False, including any exception inside the Try.
    ''' </summary>
    Function carrega_datasets() As Boolean
        'opcoes do SELECT 
        Dim dtLojas As New System.Data.DataTable("tabelas")
        Dim dtcampos As New System.Data.DataTable("campos")
        Dim dtjoin As New System.Data.DataTable("join")
        Dim dtwhere As New System.Data.DataTable("where")
        Dim dtorder As New System.Data.DataTable("order")
        Dim dtgroup As New System.Data.DataTable("group")
        Call tabelas_SELECT_criar(dtLojas, dtcampos, dtjoin, dtwhere, dtorder, dtgroup)

        Call tabelas_SELECT_inserirtabela(dtLojas, "loja", "loja", 1)

        Call tabelas_SELECT_inserircampos(dtcampos, "loja", "*")

        '****************
        'condicoes do where para pegar a ultima OUTRA LOJA cadastrada e jogar como DEFAULT para a nova
        Call tabelas_SELECT_inserirwhere(dtwhere, "loja", "deposito", "Bit", 0, Today, "", 0, True, "<>")

        tbControle.Rows.Clear()
        tbLoja.Rows.Clear()

        Try
            ' With operation "I" the code is 0; otherwise the codigo column comes from the
            ' frmLojas.tbLoja row given by wn_linhadev(frmLojas.GridView1). cmdConfirma later
            ' sends the value kept in wn_codigoloja.
            If wc_operacao = "I" Then
                wn_codigoloja = 0
            Else
                wn_codigoloja = frmLojas.tbLoja.Rows(wn_linhadev(frmLojas.GridView1))("codigo")
            End If
            Call exibir_aguardando()
            ' Both branches make the same calls with the same arguments; only the object that runs
            ' them differs, and tbOutraLoja is requested only when tbLoja has no rows.
            If wc_tipoacesso = "D" Then
                tbControle = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "controle", "codigo")
                tbLoja = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "loja", "codigo", "codigo", wn_codigoloja)
                If tbLoja.Rows.Count = 0 Then
                    tbOutraLoja = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, dtLojas, dtcampos, dtwhere, dtjoin, dtorder, dtgroup)
                End If
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client created by New is replaced at once by the object that
                ' criar_obj_web(0) returns.
                ws = criar_obj_web(0)
                tbControle = ws.carrega_cadastro_padrao(wn_wregcliente, "controle", "codigo")
                tbLoja = ws.carrega_cadastro_padrao_int(wn_wregcliente, "loja", "codigo", "codigo", wn_codigoloja)
                If tbLoja.Rows.Count = 0 Then
                    tbOutraLoja = ws.select_tabelas_padrao_unica(wn_wregcliente, dtLojas, dtcampos, dtwhere, dtjoin, dtorder, dtgroup)
                End If
            End If
            ' The waiting indicator is closed here on success and in the Catch on an exception, so
            ' it is closed on both paths.
            Call fechar_aguardando()
            ' Loading fails when the control table or the store table comes back empty.
            If tb_Vazia(tbControle) Or tb_Vazia(tbLoja) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' tbOutraLoja is checked only when no store row exists, because only then is it read
            ' to fill the new row.
            If tbLoja.Rows.Count = 0 Then
                If tb_Vazia(tbOutraLoja) Then
                    erro_comum("Não foi possível carregar tabelas do Servidor.")
                    Return False
                End If
            End If
            ' Binding happens before the default row is added, so that row shows through
            ' LojaBindingSource.
            LojaBindingSource.DataSource = tbLoja
            controleBindingSource.DataSource = tbControle
            ' Builds a new store row. The hard-coded defaults are then overwritten from the first
            ' row of tbOutraLoja when it has one. fantasia, razao, siglaloja, ativo, comunica,
            ' versaoloja, ativoretaguarda and bloqueiavenda always keep the values set here.
            If tbLoja.Rows.Count = 0 Then
                tbLoja.Rows.Add()
                tbLoja.Rows(0)("fantasia") = ""
                tbLoja.Rows(0)("razao") = ""
                tbLoja.Rows(0)("ativo") = False
                tbLoja.Rows(0)("comunica") = 0
                tbLoja.Rows(0)("siglaloja") = ""
                tbLoja.Rows(0)("nomeetiqueta") = ""
                tbLoja.Rows(0)("deposito") = False
                tbLoja.Rows(0)("desconto") = 10
                tbLoja.Rows(0)("titulo_pedido") = ""
                tbLoja.Rows(0)("subtitulo_pedido") = ""
                tbLoja.Rows(0)("vias_pedido") = 2
                tbLoja.Rows(0)("dias_alteracao") = 0
                tbLoja.Rows(0)("versaoloja") = "1.00"
                tbLoja.Rows(0)("dias_reabertura") = 0
                tbLoja.Rows(0)("dias_cancelamento") = 0
                tbLoja.Rows(0)("dias_corrigirdata") = 0
                tbLoja.Rows(0)("dias_transferircaixa") = 0
                tbLoja.Rows(0)("dias_corrigirvalor") = 0
                tbLoja.Rows(0)("dias_excluirnota") = 0
                tbLoja.Rows(0)("ativoretaguarda") = False
                tbLoja.Rows(0)("banca_autorizacao") = "N"
                tbLoja.Rows(0)("descontovm") = 10
                tbLoja.Rows(0)("descontosupervisor") = 100
                tbLoja.Rows(0)("periodorelatorioloja") = 2
                tbLoja.Rows(0)("exibircasaloja") = "S"
                tbLoja.Rows(0)("permitetrocadinheiro") = True
                tbLoja.Rows(0)("atacado_usar") = False
                tbLoja.Rows(0)("atacado_vlminimo") = 0
                tbLoja.Rows(0)("atacado_qtdminimo") = 0
                tbLoja.Rows(0)("atacado_desconto") = False
                tbLoja.Rows(0)("atacado_combo") = False
                tbLoja.Rows(0)("atacado_multiplos") = False
                tbLoja.Rows(0)("bloqueiavenda") = "N"
                If tbOutraLoja.Rows.Count <> 0 Then
                    With tbOutraLoja.Rows(0)
                        tbLoja.Rows(0)("nomeetiqueta") = .Item("nomeetiqueta")
                        tbLoja.Rows(0)("deposito") = .Item("deposito")
                        tbLoja.Rows(0)("desconto") = .Item("desconto")
                        tbLoja.Rows(0)("titulo_pedido") = .Item("titulo_pedido")
                        tbLoja.Rows(0)("subtitulo_pedido") = .Item("subtitulo_pedido")
                        tbLoja.Rows(0)("vias_pedido") = .Item("vias_pedido")
                        tbLoja.Rows(0)("dias_alteracao") = .Item("dias_alteracao")
                        tbLoja.Rows(0)("dias_cancelamento") = .Item("dias_cancelamento")
                        tbLoja.Rows(0)("dias_reabertura") = .Item("dias_reabertura")
                        tbLoja.Rows(0)("dias_transferircaixa") = .Item("dias_transferircaixa")
                        tbLoja.Rows(0)("dias_corrigirdata") = .Item("dias_corrigirdata")
                        tbLoja.Rows(0)("dias_excluirnota") = .Item("dias_excluirnota")
                        tbLoja.Rows(0)("banca_autorizacao") = .Item("banca_autorizacao")
                        tbLoja.Rows(0)("descontovm") = .Item("descontovm")
                        tbLoja.Rows(0)("descontosupervisor") = .Item("descontosupervisor")
                        tbLoja.Rows(0)("periodorelatorioloja") = .Item("periodorelatorioloja")
                        tbLoja.Rows(0)("exibircasaloja") = .Item("exibircasaloja")
                        tbLoja.Rows(0)("permitetrocadinheiro") = .Item("permitetrocadinheiro")
                        tbLoja.Rows(0)("atacado_usar") = .Item("atacado_usar")
                        tbLoja.Rows(0)("atacado_vlminimo") = .Item("atacado_vlminimo")
                        tbLoja.Rows(0)("atacado_qtdminimo") = .Item("atacado_qtdminimo")
                        tbLoja.Rows(0)("atacado_desconto") = .Item("atacado_desconto")
                        tbLoja.Rows(0)("atacado_combo") = .Item("atacado_combo")
                        tbLoja.Rows(0)("atacado_multiplos") = .Item("atacado_multiplos")
                    End With
                End If
                ' Marks the filled-in row as unchanged, so these defaults count as its original
                ' values and not as edits.
                tbLoja.AcceptChanges()
            End If
            ' Each radio is 1 when its day count is zero and 2 otherwise; for example,
            ' dias_cancelamento = 3 gives RadioGroup2 = 2. banca_autorizacao "N" gives 1 and any
            ' other value gives 2, while radioBloqueiaVenda takes the stored text as is.
            With tbLoja.Rows(0)
                RadioGroup1.EditValue = IIf(.Item("dias_alteracao") = 0, 1, 2)
                RadioGroup2.EditValue = IIf(.Item("dias_cancelamento") = 0, 1, 2)
                RadioGroup3.EditValue = IIf(.Item("dias_reabertura") = 0, 1, 2)
                RadioGroup4.EditValue = IIf(.Item("dias_transferircaixa") = 0, 1, 2)
                RadioGroup5.EditValue = IIf(.Item("dias_corrigirdata") = 0, 1, 2)
                RadioGroup6.EditValue = IIf(.Item("dias_excluirnota") = 0, 1, 2)
                radioBanca.EditValue = IIf(.Item("banca_autorizacao") = "N", 1, 2)
                radioBloqueiaVenda.EditValue = .Item("bloqueiavenda")
            End With
            acertar_radio()

            carrega_datasets = True
        Catch ex As Exception
            Call fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' For each of the six radio and spin pairs, option 1 disables the spin and forces it to 0,
    ''' while any other option enables it and keeps its value. For example, switching RadioGroup4
    ''' from 2 to 1 while SpinEdit4 shows 5 leaves it at 0 and disabled. It always returns True.
    ''' </summary>
    Function acertar_radio() As Boolean
        If RadioGroup1.EditValue = 1 Then
            SpinEdit1.Enabled = False
            SpinEdit1.EditValue = 0
        Else
            SpinEdit1.Enabled = True
        End If
        If RadioGroup2.EditValue = 1 Then
            SpinEdit2.Enabled = False
            SpinEdit2.EditValue = 0
        Else
            SpinEdit2.Enabled = True
        End If
        If RadioGroup3.EditValue = 1 Then
            SpinEdit3.Enabled = False
            SpinEdit3.EditValue = 0
        Else
            SpinEdit3.Enabled = True
        End If
        If RadioGroup4.EditValue = 1 Then
            SpinEdit4.Enabled = False
            SpinEdit4.EditValue = 0
        Else
            SpinEdit4.Enabled = True
        End If
        If RadioGroup5.EditValue = 1 Then
            SpinEdit5.Enabled = False
            SpinEdit5.EditValue = 0
        Else
            SpinEdit5.Enabled = True
        End If
        If RadioGroup6.EditValue = 1 Then
            SpinEdit6.Enabled = False
            SpinEdit6.EditValue = 0
        Else
            SpinEdit6.Enabled = True
        End If
        Return True
    End Function
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Ends any pending edit so the current control values reach tbLoja.Rows(0) before
        ' consiste_campos reads them.
        LojaBindingSource.EndEdit()
        If consiste_campos() = False Then
            Exit Sub
        End If
        Dim tb1 As New DataTable
        ' Becomes False only when the call throws, which keeps a connection failure separate from
        ' a rejection returned in tb1.
        Dim wl_retorno As Boolean = True

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ' Sends the first controle row's codigocliente together with the whole tbLoja
                ' table.
                tb1 = WebServiceLocal.frmLojasManutencao_IU(wn_wregcliente, wn_codigoloja, tbControle.Rows(0)("codigocliente"), tbLoja)
            Catch ex As Exception
                wl_retorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tb1 = ws.frmLojasManutencao_IU(wn_wregcliente, wn_codigoloja, tbControle.Rows(0)("codigocliente"), tbLoja)
            Catch ex As Exception
                wl_retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If wl_retorno = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The first row of the result carries a vf flag; when it is False, the server's mensagem
        ' is shown and the form stays open for correction.
        If tb1.Rows(0)("vf") = False Then
            erro_comum(tb1.Rows(0)("mensagem"))
            Exit Sub
        End If
        ' For an edit, only fantasia, razao and siglaloja are copied back to the list row in
        ' frmLojas and accepted there. Other operations change nothing in that list here.
        If wc_operacao = "A" Then
            With frmLojas.tbLoja.Rows(wn_linhadev(frmLojas.GridView1))
                .Item("fantasia") = tbLoja.Rows(0)("fantasia")
                .Item("razao") = tbLoja.Rows(0)("razao")
                .Item("siglaloja") = tbLoja.Rows(0)("siglaloja")
                .AcceptChanges()
            End With
        End If
        ' wl_confirma is set only on this successful path, just before the form closes.
        wl_confirma = True
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Stops at the first failed check with a message. For the radio groups it checks, option 2
    ''' with a spin value of 0 is rejected. It also writes banca_autorizacao and clears the atacado
    ''' fields, so it must run before tbLoja is sent.
    ''' </summary>
    Function consiste_campos() As Boolean
        With tbLoja.Rows(0)
            If Trim(.Item("fantasia")) = "" Then
                mensagem("Atenção!", "Informe o nome fantasia da loja.")
                Return False
            End If
            If Trim(.Item("siglaloja")) = "" Then
                mensagem("Atenção!", "Informe a sigla da loja.")
                Return False
            End If
            If Trim(.Item("razao")) = "" Then
                mensagem("Atenção!", "Informe a razão social da loja.")
                Return False
            End If
        End With

        If RadioGroup1.EditValue = 2 And SpinEdit1.EditValue = 0 Then
            mensagem("Atenção!", "Informe a quantidade de dias para liberação de ALTERAÇÃO DE FORMA DE PAGAMENTO E VENDEDOR.")
            Return False
        End If
        If RadioGroup2.EditValue = 2 And SpinEdit2.EditValue = 0 Then
            mensagem("Atenção!", "Informe a quantidade de dias para liberação de CANCELAMENTO DE OPERAÇÕES DE CAIXA.")
            Return False
        End If
        If RadioGroup4.EditValue = 2 And SpinEdit4.EditValue = 0 Then
            mensagem("Atenção!", "Informe a quantidade de dias para liberação de TRANSFERIR LANÇAMENTO DE UMA CAIXA PARA OUTRO.")
            Return False
        End If
        If RadioGroup6.EditValue = 2 And SpinEdit6.EditValue = 0 Then
            mensagem("Atenção!", "Informe a quantidade de dias para liberação de EXCLUIR LANÇAMENTO DE NOTAS.")
            Return False
        End If
        ' Converts the radio back to the stored text, the reverse of the load mapping: 1 becomes
        ' "N" and anything else becomes "S".
        If radioBanca.EditValue = 1 Then
            tbLoja.Rows(0)("banca_autorizacao") = "N"
        Else
            tbLoja.Rows(0)("banca_autorizacao") = "S"
        End If
        ' When wholesale is off, its settings are reset; for example, atacado_vlminimo 150 is
        ' saved as 0.
        If tbLoja.Rows(0)("atacado_usar") = False Then
            tbLoja.Rows(0)("atacado_vlminimo") = 0
            tbLoja.Rows(0)("atacado_qtdminimo") = 0
            tbLoja.Rows(0)("atacado_desconto") = False
            tbLoja.Rows(0)("atacado_combo") = False
            tbLoja.Rows(0)("atacado_multiplos") = False
        End If
        Return True
    End Function

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Closes without saving and leaves wl_confirma as it was.
        Me.Dispose()
    End Sub
    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        ' Each radio change re-runs acertar_radio, which resets all six spin pairs, not just the
        ' one that changed.
        acertar_radio()
    End Sub
    Private Sub RadioGroup2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup2.SelectedIndexChanged
        acertar_radio()
    End Sub
    Private Sub RadioGroup3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup3.SelectedIndexChanged
        acertar_radio()
    End Sub
    Private Sub RadioGroup4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup4.SelectedIndexChanged
        acertar_radio()
    End Sub
    Private Sub RadioGroup5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup5.SelectedIndexChanged
        acertar_radio()
    End Sub
End Class
