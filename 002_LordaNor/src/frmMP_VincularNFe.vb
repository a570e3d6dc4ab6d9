''' <summary>
''' Links a marketplace order held in stMarketPlace to an issued NF-e. Each server call goes through
''' WebServiceLocal when wc_tipoacesso is "D", and otherwise through the retaguarda SOAP client
''' returned by criar_obj_web(0). On load, the issuer combo is filled from the loja table. The
''' search button then reads nfe_cabec by issuer and note number, validates the row and shows the
''' order and note side by side. Confirm calls the link service and writes the outcome into a row of
''' frmMP_Pedidos.dsPedido, so it depends on tbNota holding the row from a successful search.
''' </summary>
Public Class frmMP_VincularNFe

    ''' <summary>
    ''' Issuer list returned by the server and bound to cmbEmissor through LojaBindingSource.
    ''' </summary>
    Dim tbLoja As New DataTable
    ''' <summary>
    ''' Result of the last search; cmdConfirma_Click reads its first row for the note codigo.
    ''' </summary>
    Dim tbNota As New DataTable

    Private Sub frmMP_VincularNFe_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        fra00.Enabled = True
        fra01.Visible = False
        fra02.Visible = False
        fra03.Visible = False
        fra04.Visible = False

        ' A failed load disposes the form from inside its own Load handler, so the user never
        ' works with an empty issuer list.
        If carrega_dataset() = False Then Me.Dispose()

    End Sub

    Function carrega_dataset() As Boolean

        tbLoja.Rows.Clear()

        Try

            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbLoja = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "loja", "fantasia")
            Else
                Dim srvRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                srvRetaguarda = criar_obj_web(0)
                tbLoja = srvRetaguarda.carrega_cadastro_padrao(wn_wregcliente, "loja", "fantasia")
            End If

            fechar_aguardando()

            If tb_Vazia(tbLoja) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            LojaBindingSource.DataSource = tbLoja

            ' Defaults the issuer to the first returned row, and the zero note number forces the
            ' user to type one before searching.
            cmbEmissor.EditValue = tbLoja.Rows(0)("codigo")

            spNota.Value = 0

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        ' Zero is treated as no note number entered.
        If spNota.Value = 0 Then
            mensagem("Atenção!", "Informe o número da nota.")
            spNota.Focus()
            Exit Sub
        End If

        ' The result is not used further, because buscar_nota already shows its own message for
        ' every failure.
        If buscar_nota(cmbEmissor.EditValue, Convert.ToInt32(spNota.Value)) = False Then
        End If

    End Sub

    Function buscar_nota(wn_codemissor As Integer, wn_nota As Integer) As Boolean

        tbNota.Rows.Clear()

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim wheres As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")

        ' Builds the generic SELECT description: every column of nfe_cabec where cod_emissor and
        ' nota both equal the given values.
        tabelas_SELECT_criar(tabelas, campos, join, wheres, order, group)
        tabelas_SELECT_inserirtabela(tabelas, "nfe_cabec", "nfe_cabec", 0)
        tabelas_SELECT_inserircampos(campos, "nfe_cabec", "*")
        tabelas_SELECT_inserirwhere(wheres, "nfe_cabec", "cod_emissor", "Int", wn_codemissor, Today, "", 0, True, "=")
        tabelas_SELECT_inserirwhere(wheres, "nfe_cabec", "nota", "Int", wn_nota, Today, "", 0, True, "=")

        Try

            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbNota = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, wheres, join, order, group)
            Else
                Dim srvRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                srvRetaguarda = criar_obj_web(0)
                tbNota = srvRetaguarda.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, wheres, join, order, group)
            End If

            fechar_aguardando()

            ' A table rejected by tb_Vazia is reported as a server load failure, while a table
            ' with no rows is reported separately as a note not found.
            If tb_Vazia(tbNota) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            If tbNota.Rows.Count = 0 Then
                mensagem("Atenção!", "Nota não encontrada.")
                Return False
            End If

            ' Only notes with cod_status 3 can be linked; the message names this status EMITIDA.
            If tbNota.Rows(0)("cod_status") <> 3 Then
                mensagem("Atenção!", "Está nota não está com status de EMITIDA.")
                Return False
            End If

            ' A null cod_pedidomp means the note is unlinked. A note already linked to this same
            ' order passes, so linking can be repeated for the same order.
            If Not IsDBNull(tbNota.Rows(0)("cod_pedidomp")) Then
                If tbNota.Rows(0)("cod_pedidomp") <> stMarketPlace.codpedido Then
                    mensagem("Atenção!", "Está nota já está vinculada ao pedido " & tbNota.Rows(0)("cod_pedidomp") & ".")
                    Return False
                End If

            End If

            ' Switches the form from search mode to comparison mode, and does this only after
            ' every check has passed.
            fra00.Enabled = False
            fra01.Visible = True
            fra02.Visible = True
            fra03.Visible = True
            fra04.Visible = True

            ' Both values use the n2 format with two decimals, for example 1234.5 becomes
            ' "1,234.50" under an en-US culture.
            lblValorPedido.Text = Format(stMarketPlace.valorpedido, "n2")
            lblValorNota.Text = Format(tbNota.Rows(0)("tot_nota"), "n2")
            lblDestinatarioPedido.Text = stMarketPlace.destinatariopedido
            lblDestinatarioNota.Text = tbNota.Rows(0)("d_razaonfe")

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        If Not confirma("Vincular", "Deseja vincular o pedido com a NF-e selecionada ?") Then
            Exit Sub
        End If

        ' bExec turns False only when the service call throws, and that case gets the generic
        ' connection message.
        Dim bExec As Boolean = True
        Dim tbExec As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()

                ' Option 0 calls the plain link service and option 1 calls the Velmerex variant.
                ' Any other value calls neither.
                Select Case stMarketPlace.wn_opcaovelmerex
                    Case 0
                        tbExec = WebServiceLocal.frmMP_VincularPedidoNFe(wn_wregcliente, stMarketPlace.codpedido, tbNota.Rows(0)("codigo"))
                    Case 1
                        tbExec = WebServiceLocal.frmMP_VincularPedidoNFe_Velmerex(wn_wregcliente, stMarketPlace.codpedido, tbNota.Rows(0)("codigo"))
                End Select

            Catch ex As Exception
                bExec = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()

                Dim srvRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                srvRetaguarda = criar_obj_web(0)

                Select Case stMarketPlace.wn_opcaovelmerex
                    Case 0
                        tbExec = srvRetaguarda.frmMP_VincularPedidoNFe(wn_wregcliente, stMarketPlace.codpedido, tbNota.Rows(0)("codigo"))
                    Case 1
                        tbExec = srvRetaguarda.frmMP_VincularPedidoNFe_Velmerex(wn_wregcliente, stMarketPlace.codpedido, tbNota.Rows(0)("codigo"))
                End Select

            Catch ex As Exception
                bExec = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If bExec = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The service reports its outcome in the first row: vf False means it refused, and
        ' mensagem carries the reason.
        If tbExec.Rows(0)("vf") = False Then
            erro_comum(tbExec.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' Only option 0 marks the order as linked (status 14) in the local grid data. Both options
        ' record the note codigo and number.
        Select Case stMarketPlace.wn_opcaovelmerex
            Case 0
                ' The row to change is the index returned by wn_linhadev for
                ' frmMP_Pedidos.GridView1.
                frmMP_Pedidos.dsPedido.Tables("mp_pedido").Rows(wn_linhadev(frmMP_Pedidos.GridView1))("cod_status") = 14 'Vinculado
        End Select

        frmMP_Pedidos.dsPedido.Tables("mp_pedido").Rows(wn_linhadev(frmMP_Pedidos.GridView1))("cod_notavenda") = tbNota.Rows(0)("codigo")
        frmMP_Pedidos.dsPedido.Tables("mp_pedido").Rows(wn_linhadev(frmMP_Pedidos.GridView1))("nota") = spNota.Value
        Me.Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Closes the form without calling the service or touching the orders dataset.
        Me.Dispose()
    End Sub

End Class
