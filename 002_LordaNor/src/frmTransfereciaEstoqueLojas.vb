''' <summary>
''' Lets the user move stock of one model colour and size from a source shop to the other shops,
''' then posts the transfer and updates the grid data held by frmTransferenciaEstoque. On load it
''' reads the item and source shop from VariaveisPublicas.stTransferenciaAuto and builds one row per
''' destination shop in DsTransferencia.loja_transferencia, with the current quantity summed from
''' frmTransferenciaEstoque's grade_loja_cor table. On save it checks the entered quantities with
''' total_saida, sends the non-zero ones to a local or remote web service depending on the access
''' type, and applies the returned rows to grade_loja_cor through operacao_valores_com_nulo. The
''' form needs frmTransferenciaEstoque.ds to already hold the "loja" and "grade_loja_cor" tables
''' when it opens.
''' </summary>
Public Class frmTransfereciaEstoqueLojas
    Private Sub frmTransfereciaEstoqueLojas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblModelo.Text = VariaveisPublicas.stTransferenciaAuto.descricao_modelo
        lblModeloCor.Text = VariaveisPublicas.stTransferenciaAuto.descricao_modelocor
        lblTamanho.Text = VariaveisPublicas.stTransferenciaAuto.descricao_tamanho
        lblLoja.Text = VariaveisPublicas.stTransferenciaAuto.descricao_loja
        lblEstoque.Text = VariaveisPublicas.stTransferenciaAuto.qtdestoque
        '
        DsTransferencia.loja_transferencia.Rows.Clear()
        Dim j As Integer
        Dim i As Integer
        '
        For i = 0 To frmTransferenciaEstoque.ds.Tables("loja").Rows.Count - 1
            Dim dr As DataRow
            '
            dr = frmTransferenciaEstoque.ds.Tables("loja").Rows(i)
            '
            If dr("codigo") <> VariaveisPublicas.stTransferenciaAuto.cod_lojasaida Then ' não incluir a loja que terá saída de estoque
                ' Each new row is reached as the last row, Rows.Count - 1, and starts with qtd 0,
                ' so total_saida and the save filter treat a shop the user leaves untouched as
                ' receiving nothing.
                DsTransferencia.loja_transferencia.Rows.Add()
                DsTransferencia.loja_transferencia.Rows(DsTransferencia.loja_transferencia.Rows.Count - 1)("codigo") = dr("codigo")
                DsTransferencia.loja_transferencia.Rows(DsTransferencia.loja_transferencia.Rows.Count - 1)("descricao") = dr("fantasia")
                DsTransferencia.loja_transferencia.Rows(DsTransferencia.loja_transferencia.Rows.Count - 1)("qtd") = 0
            End If
            '
            dr = Nothing
        Next
        '
        Dim wn_total As Integer = 0
        ' For each grade row that matches a destination shop and the selected model colour,
        ' qtdatual becomes the sum of three columns for the selected size, each named by a prefix
        ' plus cod_tamanho; for cod_tamanho 3 holding 2, 1 and 0, qtdatual is 3. A shop with no
        ' matching grade row keeps qtdatual unset.
        For i = 0 To frmTransferenciaEstoque.ds.Tables("grade_loja_cor").Rows.Count - 1
            Dim dr As DataRow
            '
            dr = frmTransferenciaEstoque.ds.Tables("grade_loja_cor").Rows(i)
            For j = 0 To DsTransferencia.loja_transferencia.Rows.Count - 1
                If dr("codigo") = DsTransferencia.loja_transferencia.Rows(j)("codigo") And
                    dr("cod_modelocor") = VariaveisPublicas.stTransferenciaAuto.cod_modelocor Then
                    ' Resetting per matching row keeps one shop's sum from carrying into the next;
                    ' if several grade rows match the same shop and colour, the last one wins.
                    wn_total = 0
                    wn_total = wn_total + dr("XWXZ" & VariaveisPublicas.stTransferenciaAuto.cod_tamanho)
                    wn_total = wn_total + dr("COLT" & VariaveisPublicas.stTransferenciaAuto.cod_tamanho)
                    wn_total = wn_total + dr("COLP" & VariaveisPublicas.stTransferenciaAuto.cod_tamanho)
                    DsTransferencia.loja_transferencia.Rows(j)("qtdatual") = wn_total
                End If
            Next
            '
            dr = Nothing
        Next
        '
        DsTransferencia.loja_transferencia.AcceptChanges()
    End Sub
    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        Dim i As Integer
        Dim j As Integer
        '
        LojatransferenciaBindingSource.EndEdit()
        DsTransferencia.loja_transferencia.AcceptChanges()
        '
        Dim wn_qtd As Integer
        wn_qtd = total_saida()
        ' The sum over all destinations may not exceed the source stock; with stock 5, entries of
        ' 3 and 4 total 7 and are refused. A total of 0 is refused as well.
        If wn_qtd > VariaveisPublicas.stTransferenciaAuto.qtdestoque Then
            mensagem("Atenção!", "O máximo que pode ser transferido é o valor atual de estoque da loja " & lblLoja.Text & ".")
            Exit Sub
        Else
            If wn_qtd = 0 Then
                mensagem("Atenção!", "Não foi informada quantidade para saída.")
                Exit Sub
            End If
        End If
        '
        Dim dtPendentes As New DataTable("pendentes")
        dtPendentes.Columns.Add("codigo", GetType(Integer))
        dtPendentes.Columns.Add("qtd", GetType(Integer))
        For i = 0 To DsTransferencia.loja_transferencia.Rows.Count - 1
            Dim dr As DataRow
            '
            dr = DsTransferencia.loja_transferencia.Rows(i)
            If dr("qtd") <> 0 Then
                dtPendentes.Rows.Add()
                dtPendentes.Rows(dtPendentes.Rows.Count - 1)("codigo") = dr("codigo")
                dtPendentes.Rows(dtPendentes.Rows.Count - 1)("qtd") = dr("qtd")
            End If
            '
            dr = Nothing
        Next
        '
        Dim wl_ok As Boolean = True
        '
        Dim tbTransferencia As New DataTable()
        ' Access type "D" calls the service through WebServiceLocal; any other value uses the SOAP
        ' client returned by criar_obj_web(0). Both get the same arguments, and Finally closes the
        ' waiting indicator whether or not the call throws.
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbTransferencia = WebServiceLocal.frmTransfenciaEstoqueLojas_Salvar(VariaveisPublicas.wn_wregcliente,
                                                                                        VariaveisPublicas.stTransferenciaAuto.cod_modelo,
                                                                                        VariaveisPublicas.stTransferenciaAuto.cod_modelocor,
                                                                                        VariaveisPublicas.stTransferenciaAuto.cod_tamanho,
                                                                                        VariaveisPublicas.stTransferenciaAuto.cod_lojasaida,
                                                                                        VariaveisPublicas.stUsuario.codigo,
                                                                                        dtPendentes)
            Catch ex As Exception
                wl_ok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wc_servidor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wc_servidor = criar_obj_web(0)
                '
                tbTransferencia = wc_servidor.frmTransfenciaEstoqueLojas_Salvar(VariaveisPublicas.wn_wregcliente,
                                                                                        VariaveisPublicas.stTransferenciaAuto.cod_modelo,
                                                                                        VariaveisPublicas.stTransferenciaAuto.cod_modelocor,
                                                                                        VariaveisPublicas.stTransferenciaAuto.cod_tamanho,
                                                                                        VariaveisPublicas.stTransferenciaAuto.cod_lojasaida,
                                                                                        VariaveisPublicas.stUsuario.codigo,
                                                                                        dtPendentes)
            Catch ex As Exception
                wl_ok = False
            Finally
                fechar_aguardando()
            End Try
        End If
        '
        If tb_Vazia(tbTransferencia) Then
            erro_comum("Não foi possível efetivar a operação.")
            Exit Sub
        End If
        '
        Try
            ' The first pass zeroes, in every grade row, the COLP column of each size that appears
            ' in the result, so the second pass rebuilds those columns from the returned transfers
            ' alone instead of adding to earlier values.
            For i = 0 To frmTransferenciaEstoque.ds.Tables("grade_loja_cor").Rows.Count - 1
                Dim dr As DataRow
                '
                dr = frmTransferenciaEstoque.ds.Tables("grade_loja_cor").Rows(i)
                For j = 0 To tbTransferencia.Rows.Count - 1
                    dr("COLP" & tbTransferencia.Rows(j)("cod_tamanho")) = 0
                Next
                '
                dr = Nothing
            Next
            '
            For i = 0 To frmTransferenciaEstoque.ds.Tables("grade_loja_cor").Rows.Count - 1
                Dim dr As DataRow
                '
                dr = frmTransferenciaEstoque.ds.Tables("grade_loja_cor").Rows(i)
                ' Each returned row adds its qtde_original to the entering shop's row and
                ' subtracts it from the leaving shop's row, matched on shop code and model colour.
                ' A transfer of 3 units of size 2 from shop 1 to shop 4 leaves COLP2 at +3 on shop
                ' 4's row and -3 on shop 1's row, starting from 0.
                For j = 0 To tbTransferencia.Rows.Count - 1
                    If tbTransferencia.Rows(j)("cod_lojaentrada") = dr("codigo") And
                        tbTransferencia.Rows(j)("cod_modelocor") = dr("cod_modelocor") Then
                        dr("COLP" & tbTransferencia.Rows(j)("cod_tamanho")) = operacao_valores_com_nulo(dr("COLP" & tbTransferencia.Rows(j)("cod_tamanho")), tbTransferencia.Rows(j)("qtde_original"), "+")
                    End If
                    If tbTransferencia.Rows(j)("cod_lojasaida") = dr("codigo") And
                        tbTransferencia.Rows(j)("cod_modelocor") = dr("cod_modelocor") Then
                        dr("COLP" & tbTransferencia.Rows(j)("cod_tamanho")) = operacao_valores_com_nulo(dr("COLP" & tbTransferencia.Rows(j)("cod_tamanho")), tbTransferencia.Rows(j)("qtde_original"), "-")
                    End If
                Next
                '
                dr = Nothing
            Next
            '
            frmTransferenciaEstoque.ds.Tables("grade_loja_cor").AcceptChanges()
        Catch ex As Exception
            ' An error while updating the grid is only reported; the form is still disposed
            ' afterwards.
            erro_comum(Err.Description)
        End Try
        '
        MyBase.Dispose()
    End Sub
    ''' <summary>
    ''' Sums qtd over every destination row; the save handler compares this total with the source
    ''' stock before anything is sent.
    ''' </summary>
    Public Function total_saida() As Integer
        Dim total As Integer = 0
        '
        Dim y As Integer
        For y = 0 To DsTransferencia.loja_transferencia.Rows.Count - 1
            Dim dr As DataRow
            '
            dr = DsTransferencia.loja_transferencia.Rows(y)
            total = total + dr("qtd")
            '
            dr = Nothing
        Next
        '
        Return total
    End Function
    ''' <summary>
    ''' DBNull on either side counts as 0; "+" adds and any other sign subtracts, and the late-bound
    ''' result is returned as Integer. DBNull and 3 with "-" gives -3.
    ''' </summary>
    Public Function operacao_valores_com_nulo(wn_val1 As Object, wn_val2 As Object, wc_sinal As String) As Integer
        If IsDBNull(wn_val1) Then
            wn_val1 = 0
        End If
        If IsDBNull(wn_val2) Then
            wn_val2 = 0
        End If
        '
        If wc_sinal = "+" Then
            Return wn_val1 + wn_val2
        Else
            Return wn_val1 - wn_val2
        End If
    End Function
    ''' <summary>
    ''' Closing this way disposes the form without sending anything or changing grade_loja_cor.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        MyBase.Dispose()
    End Sub
End Class
