''' <summary>
''' A small form for moving a quantity of one item (a model-color and size) between an origin store
''' and a destination store, one unit at a time, and then saving the transfer. On load it copies the
''' starting quantities and store names from frmTransferenciaEstoque and the item details and screen
''' position from stTransferenciaAuto. The two arrow buttons change the working counts, and the save
''' button sends the net amount to a web service. It then rebuilds the size columns of the shared
''' grade_loja_cor table in frmTransferenciaEstoque.ds from the rows the service returns.
''' </summary>
Public Class frmTransferenciaDragDrop

    ''' <summary>
    ''' Working counts, bounded by the click handlers: the origin count stays between 0 and its
    ''' starting value, and the sum of the two counts never changes.
    ''' </summary>
    Private wn_origem As Integer
    Private wn_destino As Integer


    Private Sub frmTransferenciaDragDrop_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Size = New Point(335, 230)

        wn_origem = frmTransferenciaEstoque.wn_qtdorigem
        wn_destino = frmTransferenciaEstoque.wn_qtddestino

        fraOrigem.Text = frmTransferenciaEstoque.wc_lojaorigem
        fraDestino.Text = frmTransferenciaEstoque.wc_lojadestino

        acerta_label()

        lblModeloCor.Text = stTransferenciaAuto.descricao_modelocor
        lblTamanho.Text = stTransferenciaAuto.descricao_tamanho

        Dim screenWidth As Integer = SystemInformation.WorkingArea.Width
        Dim screenHeight As Integer = SystemInformation.WorkingArea.Height

        Dim x As Integer = 0
        Dim y As Integer = 0

        ' Keeps the form on screen. With a width of 1920 and x of 1800, 1800+180 exceeds 1920, so
        ' x becomes 1700. If the form would run past the bottom edge, it opens 220 above the point
        ' instead of 100 below it.
        If stTransferenciaAuto.x + 180 > screenWidth Then
            x = screenWidth - 220
        Else
            x = stTransferenciaAuto.x
        End If

        If stTransferenciaAuto.y + 300 > screenHeight Then
            y = stTransferenciaAuto.y - 220
        Else
            'tamanho maior que 200x200. 
            y = stTransferenciaAuto.y + 100
        End If
        Me.Location = New Point(x, y)
    End Sub


    Public Function acerta_label() As Boolean
        ' Assigns Integers directly to Text, which relies on implicit conversion.
        lblOrigem.Text = wn_origem
        lblDestino.Text = wn_destino
        Return True

    End Function

    Private Sub cmdOrigemDestino_Click(sender As Object, e As EventArgs) Handles cmdOrigemDestino.Click
        ' Stops the origin count from going below zero.
        If wn_origem > 0 Then
            wn_origem -= 1
            wn_destino += 1
            acerta_label()
        End If
    End Sub

    Private Sub cmdDestinoOrigem_Click(sender As Object, e As EventArgs) Handles cmdDestinoOrigem.Click
        ' The origin count can only climb back to its starting value, so the destination never
        ' drops below its own starting value.
        If wn_origem < frmTransferenciaEstoque.wn_qtdorigem Then
            wn_origem += 1
            wn_destino -= 1
            acerta_label()
        End If

    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        'salvar a transferencia
        If frmTransferenciaEstoque.wn_qtdorigem = wn_origem Then
            ' Nothing was moved, so the form closes without calling the service.
            Me.Dispose()
            Exit Sub
        End If

        ' Net units sent. For example, a starting origin of 10 now showing 7 gives 3.
        Dim n_qtdTransf As Integer = frmTransferenciaEstoque.wn_qtdorigem - wn_origem


        ' A one-row table holding the destination store code and the quantity, sent as the
        ' service's last argument.
        Dim dt As New DataTable("pendentes")
        dt.Columns.Add("codigo", GetType(Integer))
        dt.Columns.Add("qtd", GetType(Integer))


        dt.Rows.Add()
        dt.Rows(dt.Rows.Count - 1)("codigo") = stTransferenciaAuto.cod_lojaentrada
        dt.Rows(dt.Rows.Count - 1)("qtd") = n_qtdTransf


        Dim blSUCESSO As Boolean = True

        Dim dtRet As DataTable = New DataTable
        ' Access type "D" calls WebServiceLocal. Any other type builds a SOAP client through
        ' criar_obj_web(0). If either call throws, dtRet stays the empty table created above.
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                dtRet = WebServiceLocal.frmTransfenciaEstoqueLojas_Salvar(VariaveisPublicas.wn_wregcliente, stTransferenciaAuto.cod_modelo, stTransferenciaAuto.cod_modelocor, stTransferenciaAuto.cod_tamanho, stTransferenciaAuto.cod_lojasaida, VariaveisPublicas.stUsuario.codigo, dt)
            Catch ex As Exception
                blSUCESSO = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim servicoNV As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                servicoNV = Rotinas.criar_obj_web(0)

                dtRet = servicoNV.frmTransfenciaEstoqueLojas_Salvar(VariaveisPublicas.wn_wregcliente, stTransferenciaAuto.cod_modelo, stTransferenciaAuto.cod_modelocor, stTransferenciaAuto.cod_tamanho, stTransferenciaAuto.cod_lojasaida, VariaveisPublicas.stUsuario.codigo, dt)
            Catch ex As Exception
                blSUCESSO = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If

        If Rotinas.tb_Vazia(dtRet) Then
            Rotinas.erro_comum("Não foi possível efetivar a operação.")
        Else

            'agora atualizar a tabela grade loja e cor
            'herdando as teclass que cod_modelocor usa pra saber as qtd originais
            Try

                ' First pass: in every row, zeroes the COLP column of each size the service
                ' returned (size 2 gives "COLP2"). This makes the second pass accumulate from zero
                ' instead of adding onto old totals.
                For n = 0 To frmTransferenciaEstoque.ds.Tables("grade_loja_cor").Rows.Count - 1
                    Dim LinhaTravada As DataRow
                    LinhaTravada = frmTransferenciaEstoque.ds.Tables("grade_loja_cor").Rows(n)

                    'seta as colunas COLP pra 0 pra pegar a qtde original sem interferencias
                    For m = 0 To dtRet.Rows.Count - 1
                        LinhaTravada("COLP" & dtRet.Rows(m)("cod_tamanho")) = 0
                    Next
                    LinhaTravada = Nothing
                Next

                For n = 0 To frmTransferenciaEstoque.ds.Tables("grade_loja_cor").Rows.Count - 1
                    Dim LinhaEfetiva As DataRow
                    LinhaEfetiva = frmTransferenciaEstoque.ds.Tables("grade_loja_cor").Rows(n)

                    For m = 0 To dtRet.Rows.Count - 1
                        ' Second pass: for each returned row, qtde_original is added to the row
                        ' whose codigo equals cod_lojaentrada and subtracted from the row matching
                        ' cod_lojasaida, in both cases only when cod_modelocor matches.
                        If (dtRet.Rows(m)("cod_lojaentrada") = LinhaEfetiva("codigo")) And dtRet.Rows(m)("cod_modelocor") = LinhaEfetiva("cod_modelocor") Then

                            LinhaEfetiva("COLP" & dtRet.Rows(m)("cod_tamanho")) = operacao_valores_com_nulo(LinhaEfetiva("COLP" & dtRet.Rows(m)("cod_tamanho")), dtRet.Rows(m)("qtde_original"), "+")

                        End If

                        If (dtRet.Rows(m)("cod_lojasaida") = LinhaEfetiva("codigo")) And dtRet.Rows(m)("cod_modelocor") = LinhaEfetiva("cod_modelocor") Then
                            LinhaEfetiva("COLP" & dtRet.Rows(m)("cod_tamanho")) = operacao_valores_com_nulo(LinhaEfetiva("COLP" & dtRet.Rows(m)("cod_tamanho")), dtRet.Rows(m)("qtde_original"), "-")

                        End If

                    Next
                    LinhaEfetiva = Nothing
                Next
                ' Marks the rebuilt values as unchanged so they do not show up as pending edits in
                ' the DataSet.
                frmTransferenciaEstoque.ds.Tables("grade_loja_cor").AcceptChanges()


            Catch ex As Exception
                Rotinas.erro_comum(Err.Description)
            End Try

            ' Reached only when the service returned rows. On an empty result the error is shown
            ' and the form stays open.
            Me.Dispose()
        End If

    End Sub


    ''' <summary>
    ''' Treats DBNull as 0. Any sign other than "+" subtracts, and the late-bound result is
    ''' converted to Integer.
    ''' </summary>
    Function operacao_valores_com_nulo(ByVal wn_val1 As Object, ByVal wn_val2 As Object, ByVal wc_sinal As String) As Integer

        If IsDBNull(wn_val1) Then
            wn_val1 = 0
        End If


        If IsDBNull(wn_val2) Then
            wn_val2 = 0
        End If

        If wc_sinal = "+" Then
            Return wn_val1 + wn_val2
        Else
            Return wn_val1 - wn_val2
        End If
    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Closes the form without saving anything.
        Me.Dispose()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Closes the form without saving anything.
        Me.Dispose()
    End Sub
End Class
