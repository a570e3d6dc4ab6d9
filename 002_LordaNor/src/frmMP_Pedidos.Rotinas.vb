Partial Public Class frmMP_Pedidos

    Sub gerenciamento_do_pedido()
        If Not pedido_para_stMarketPlace() Then Exit Sub
        ' The row index is kept so the same grid row can be refreshed after whichever dialog runs.
        Dim wn_linha As Integer = wn_linhadev(GridView1)
        If IsDBNull(dsPedido.Tables("mp_pedido").Rows(wn_linha)("cod_loja")) Then
            ' An order with no store yet goes to the choice of the store that serves it.
            stMarketPlace.nomeform = Me.Name & "_1"
            frmMP_PedidoLojaAtendimento.Dispose()
            frmMP_PedidoLojaAtendimento.ShowDialog()
        Else
            ' wc_nomeform is set to this form's name before the accept-or-refuse dialog opens.
            wc_nomeform = "frmMP_Pedidos"
            frmMP_LojaAceitarRecusar.Dispose()
            frmMP_LojaAceitarRecusar.ShowDialog()
        End If
        ' The row is refreshed after either dialog, whether or not anything was changed in it.
        alterar_linha_do_pedido(wn_linha)
    End Sub

    ' Número da transferência vinculada ao pedido (a mais recente); 0 quando não há.
    Public Function retornar_numero_transferencia(ByVal wn_codpedido As Integer) As Integer
        Dim tbTransf As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' Looks up the transferencia codes whose cod_pedidomp equals the order code.
                tbTransf = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "transferencia", "codigo", "cod_pedidomp", wn_codpedido)
            Else
                Dim svc As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                svc = criar_obj_web(0)
                tbTransf = svc.carrega_cadastro_padrao_int(wn_wregcliente, "transferencia", "codigo", "cod_pedidomp", wn_codpedido)
            End If
            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            ' A failed call shows the error and returns 0, the same value as when no transfer is
            ' found.
            erro_comum(ex.Message)
            Return 0
        End Try
        If tb_Vazia(tbTransf) Then
            mensagem("Atenção!", "Transferência vinculada ao pedido não encontrada.")
            Return 0
        End If
        ' The last row of the result is used. Rows 101 then 105 give 105.
        Return tbTransf.Rows(tbTransf.Rows.Count - 1)("codigo")
    End Function

    Public Function alterar_status_pedido_velmerex(wn_codigopedido As Integer, wn_codnovostatus As Integer) As Boolean
        Dim dttabelas As New DataTable("tabelas")
        Dim dtcampos As New DataTable("campos")
        ' The table and field descriptors must be created before entries are added to them.
        tabelas_IUD_criar(dttabelas, dtcampos)

        ' One update on mp_pedido, keyed by codigo equal to the order code, which changes only
        ' cod_status.
        tabelas_IUD_inserirtabela(dttabelas, "update", "mp_pedido", "codigo", wn_codigopedido)
        tabelas_IUD_inserircampo(dtcampos, "mp_pedido", "cod_status", "Int", wn_codnovostatus, Today, "", 0.0F, False)

        Dim wl_conectou As Boolean = True
        Dim dtabela As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dtabela = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, dttabelas, dtcampos, "", "", 0)
            Else
                Dim soap As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                soap = criar_obj_web(0)
                dtabela = soap.atualizar_tabelas_padrao(wn_wregcliente, dttabelas, dtcampos, "", "", 0)
            End If
        Catch ex As Exception
            ' Any exception from either access path is reported below as a connection failure.
            wl_conectou = False
        Finally
            ' Finally closes the wait indicator on success and on failure.
            fechar_aguardando()
        End Try
        If Not wl_conectou Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        ' The server reports success through vf in its first row and explains a failure in
        ' mensagem.
        If dtabela.Rows(0).Item("vf") = False Then
            erro_comum(dtabela.Rows(0).Item("mensagem"))
            Return False
        End If
        Return True
    End Function

    ' Código do canal cujo descricaomp é o marketplace informado pela plataforma; 0 quando não há.
    Public Function retornar_canal(ByVal wc_marketplace As String) As Integer
        Dim i As Integer
        For i = 0 To dsTabelas.Tables("mp_canal").Rows.Count - 1
            With dsTabelas.Tables("mp_canal").Rows(i)
                ' Both sides are trimmed and upper-cased, so " abc " matches ABC. A DBNull
                ' descricaomp compares as empty, and the first match wins.
                If UCase(Trim(.Item("descricaomp") & "")) = UCase(Trim(wc_marketplace)) Then
                    Return .Item("codigo")
                End If
            End With
        Next
        Return 0
    End Function

    ' Sigla da UF: o nome do estado vindo da plataforma é trocado pela sigla de a_estado.
    Public Function retornar_estado(ByVal wc_estado As String) As String
        wc_estado = Trim(wc_estado & "")
        ' Any two-character value is taken as already being a state code and is returned as it is.
        If Len(wc_estado) = 2 Then Return wc_estado
        Dim i As Integer
        For i = 0 To dsTabelas.Tables("a_estado").Rows.Count - 1
            With dsTabelas.Tables("a_estado").Rows(i)
                ' A name is matched case-insensitively against descricao. A value with no match is
                ' returned trimmed but otherwise unchanged.
                If UCase(Trim(.Item("descricao") & "")) = UCase(wc_estado) Then
                    Return .Item("sigla")
                End If
            End With
        Next
        Return wc_estado
    End Function

    ' Um pedido sem nenhum item (linha de "filho" com a mesma chave) não pode ser gravado.
    Public Function verificar_filho_pedido(ByVal ds As DataSet, ByVal wn_linha As Integer, ByVal wn_chave As Integer) As Boolean
        Dim wn_x As Integer
        For wn_x = 0 To ds.Tables("filho").Rows.Count - 1
            ' Stops at the first item row whose chave equals the order's key.
            If ds.Tables("filho").Rows(wn_x)("chave") = wn_chave Then
                Return True
            End If
        Next
        Return False
    End Function

    Function upload_arquivos_FTP(ByVal wc_caminhoftp As String, ByVal wc_caminholocal As String, ByVal wc_usuario As String, ByVal wc_senha As String) As Boolean
        ' The wait indicator opens before the Try and is closed on both the success path and the
        ' failure path.
        exibir_aguardando()
        Try
            NFeRotinas.enviar_arquivo_FTP(wc_caminhoftp, wc_caminholocal, wc_usuario, wc_senha)
            fechar_aguardando()
            Return True
        Catch ex As Exception
            fechar_aguardando()
            ' An exception with an empty message shows nothing but still returns False.
            If ex.Message <> "" Then erro_comum(ex.Message)
            Return False
        End Try
    End Function

End Class
