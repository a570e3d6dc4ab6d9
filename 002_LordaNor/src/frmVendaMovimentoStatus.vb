''' <summary>
''' Edits the active status of the sales-movement row selected in frmVendaMovimento's grid. On load
''' it fetches the active stores, directly or through the web service depending on wc_tipoacesso,
''' and fills the radio group from that row, keeping the original status in wl_ativo and the row key
''' in wn_codigo. Confirming an unchanged status just closes. Otherwise gravar_u sends the new
''' status with every store code and, on success, writes it back into the parent table and sets
''' wl_confirma.
''' </summary>
Public Class frmVendaMovimentoStatus

    Dim wl_ativo As Boolean
    Dim wn_codigo As Integer

    Dim tbloja As DataTable = New DataTable



    Private Sub frmVendaMovimentoStatus_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' When loading fails the form disposes itself without reading the parent row.
        If carregar_dataset() = True Then

            With frmVendaMovimento.tbvenda_movimento.Rows(wn_linhadev(frmVendaMovimento.GridView1))

                LabelControl1.Text = .Item("descricao")
                RadioGroup1.EditValue = .Item("ativo")
                wl_ativo = .Item("ativo")
                wn_codigo = .Item("codigo")
            End With
        Else
            Me.Dispose()
        End If
    End Sub

    Public Function carregar_dataset() As Boolean
        tbloja.Rows.Clear()

        Try

            exibir_aguardando()

            ' "D" uses the local data call; any other value uses the client returned by
            ' criar_obj_web(0), which replaces the one constructed on the line before.
            If wc_tipoacesso = "D" Then
                tbloja = dsCadastros_loja_resumo_ativas(wn_wregcliente)
            Else
                Dim webRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webRetaguarda = criar_obj_web(0)
                tbloja = webRetaguarda.dsCadastros_loja_resumo_ativas(wn_wregcliente)
            End If

            fechar_aguardando()

            ' An empty store table counts as failure, so the form does not open.
            If tb_Vazia(tbloja) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            LojaBindingSource.DataSource = tbloja

            Return True
        Catch ex As Exception
            ' The wait indicator must be closed here as well, since an exception skips the earlier
            ' call.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function


    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        ' Compared with the status captured on load; if gravar_u returns False the form stays
        ' open.
        If RadioGroup1.EditValue = wl_ativo Then
            Me.Dispose()
        Else
            If gravar_u() = True Then
                Me.Dispose()
            End If
        End If

    End Sub


    Public Function gravar_u() As Boolean
        If confirma("Salvar", "Pode alterar STATUS ?") = False Then
            Return False
        End If

        ' Only the codigo column of each loaded store is copied, so three stores give three rows.
        Dim tblvenpdv As DataTable = New DataTable("lojas")
        tblvenpdv.Columns.Add("codigo", GetType(Integer))

        For i = 0 To tbloja.Rows.Count - 1
            tblvenpdv.Rows.Add()

            tblvenpdv.Rows(i).Item("codigo") = tbloja.Rows(i).Item("codigo")
        Next
        tblvenpdv.AcceptChanges()

        ' Any exception is reduced to this flag and reported as a generic connection message.
        Dim wl_passou As Boolean = True
        Dim tbretorno As DataTable = New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbretorno = frmVendaMovimentoStatus_U(wn_wregcliente, wn_codigo, RadioGroup1.EditValue, tblvenpdv)
            Catch ex As Exception
                wl_passou = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim webRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webRetaguarda = criar_obj_web(0)
                tbretorno = webRetaguarda.frmVendaMovimentoStatus_U(wn_wregcliente, wn_codigo, RadioGroup1.EditValue, tblvenpdv)
            Catch ex As Exception
                wl_passou = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wl_passou = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' The first result row carries a success flag vf and a mensagem shown on failure.
        If tbretorno.Rows(0).Item("vf") = False Then
            erro_comum(CType(tbretorno.Rows(0).Item("mensagem"), String))
            Return False
        End If

        ' The parent row is updated and accepted only after the server reports success.
        wl_confirma = True
        With frmVendaMovimento.tbvenda_movimento.Rows(wn_linhadev(frmVendaMovimento.GridView1))
            .Item("ativo") = RadioGroup1.EditValue
        End With
        frmVendaMovimento.tbvenda_movimento.AcceptChanges()
        Return True
    End Function

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub


End Class
