' Lets the user lower the received quantity of one item in a purchase-order receipt. On load it
' reads the row selected in frmHistoricoRecebimentoDetalhe's grid and keeps its current received
' count. The save button checks the new value and sends the difference to the server, along with
' the store codes from the header row selected in frmHistoricoRecebimento. On success it writes
' the new count back into the detail table and sets wl_confirma before closing. The selected row
' is looked up again on save, so both other forms must keep the same rows selected while this form
' is open.
Imports System.Management
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraVerticalGrid.ViewInfo
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraBars

Public Class frmAlteraQuantidadeRecebidaPedcompra
    ''' <summary>
    ''' Received count as it was at load; it is the baseline for both the validation and the
    ''' difference sent to the server.
    ''' </summary>
    Dim wn_qtdrecebidainicial As Integer

    Private Sub frmAlteraQuantidadeRecebidaPedcompra_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The row index comes from wn_linhadev on the detail grid, and the save handler repeats
        ' the same lookup to find the row it updates.
        With frmHistoricoRecebimentoDetalhe.tbPedcompra_recebeitensvisualizar.Rows(wn_linhadev(frmHistoricoRecebimentoDetalhe.GridView1))
            lModelo.Text = .Item("descricao_modelo")
            lCor.Text = .Item("cor_aux")
            lLoja.Text = frmHistoricoRecebimentoDetalhe.LabelControl4.Text
            lTamanho.Text = .Item("descricao_tamanho")
            wn_qtdrecebidainicial = .Item("recebido")
            lqtdrecebida.Text = Format(wn_qtdrecebidainicial, "n0")
            spinQtdRecebida.Value = wn_qtdrecebidainicial
        End With
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        ' Closes without saving; wl_confirma is left unchanged, so the caller sees no change.
        Dispose()
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' A new count of zero is refused, because a full cancellation is meant to be done through
        ' the receipt reversal instead.
        If spinQtdRecebida.Value = 0 Then
            mensagem("Atenção!", "Se não houve recebimento deste item, faça o estorno do recebimento para o mesmo.")
            spinQtdRecebida.Focus()
            Exit Sub
        End If

        ' Only reductions pass: with an initial count of 10, a new value of 10 or 12 is refused
        ' and 7 is accepted.
        If spinQtdRecebida.Value >= wn_qtdrecebidainicial Then
            mensagem("Atenção!", "A Nova Quantidade Recebida deve ser menor que a Quantidade recebida atual.")
            spinQtdRecebida.Focus()
            Exit Sub
        End If

        If Not confirma("Alterar", "Confirma alteração de quantidade recebida ?") Then
            Exit Sub
        End If

        With frmHistoricoRecebimentoDetalhe.tbPedcompra_recebeitensvisualizar.Rows(wn_linhadev(frmHistoricoRecebimentoDetalhe.GridView1))
            Dim wn_codigorecebeitem As Integer = .Item("codigo")
            Dim wn_codigopedido As Integer = stPedido.codigo
            Dim wn_codigoloja As Integer = frmHistoricoRecebimento.tbPedcompra_recebecabec.Rows(wn_linhadev(frmHistoricoRecebimento.GridView1)).Item("cod_loja")
            Dim wn_codigolojaestoque As Integer
            ' When the header has no separate stock store, the receiving store (cod_loja) is used
            ' as the stock store.
            If IsDBNull(frmHistoricoRecebimento.tbPedcompra_recebecabec.Rows(wn_linhadev(frmHistoricoRecebimento.GridView1)).Item("cod_lojaestoque")) Then
                wn_codigolojaestoque = frmHistoricoRecebimento.tbPedcompra_recebecabec.Rows(wn_linhadev(frmHistoricoRecebimento.GridView1)).Item("cod_loja")
            Else
                wn_codigolojaestoque = frmHistoricoRecebimento.tbPedcompra_recebecabec.Rows(wn_linhadev(frmHistoricoRecebimento.GridView1)).Item("cod_lojaestoque")
            End If

            Dim wn_codigoproduto As Integer = .Item("cod_produto")
            ' The server receives the amount to remove, not the new total: 10 received lowered to
            ' 7 sends 3.
            Dim wn_dif As Integer = wn_qtdrecebidainicial - spinQtdRecebida.Value
            Dim wn_codigomodelo As Integer = .Item("codigo_modelo")
            If alterar_quantidade(wn_codigorecebeitem, wn_codigopedido, wn_codigoloja, wn_codigoproduto, wn_dif, wn_codigolojaestoque, wn_codigomodelo) Then
                ' The local row is updated only after the server reports success, so a failed call
                ' leaves the grid showing the old count.
                .Item("recebido") = spinQtdRecebida.Value
                ' Marks the edited row as unchanged, so the local table holds no pending edit for
                ' a value the server already stored.
                .AcceptChanges()
                ' Flag read by the caller to learn that the quantity was changed.
                wl_confirma = True
                Dispose()
            End If
        End With
    End Sub

    ''' <summary>
    ''' Returns True only when the service call raised no exception and the first returned row has
    ''' vf set; it shows its own messages on failure.
    ''' </summary>
    Function alterar_quantidade(wn_codigorecebeitem As Integer, wn_codigopedido As Integer, wn_codigoloja As Integer, wn_codigoproduto As Integer, wn_dif As Integer, wn_codigolojaestoque As Integer, wn_codigomodelo As Integer) As Boolean
        Dim vnok As Boolean = True
        Dim tb As New DataTable

        ' Access type "D" calls WebServiceLocal directly; any other value builds a SOAP client
        ' through criar_obj_web(0) and calls the same method with the same arguments.
        If wc_tipoacesso = "D" Then
            Try
                Call exibir_aguardando()
                tb = WebServiceLocal.frmAlteraQuantidadeRecebidaPedcompra_alterar_quantidade(wn_wregcliente,
                                                                                             stPedido.codigo,
                                                                                             stRecebimento.pedido,
                                                                                             wn_codigoloja,
                                                                                             wn_codigorecebeitem,
                                                                                             wn_codigoproduto,
                                                                                             wn_dif,
                                                                                             stUsuario.codigo,
                                                                                             wn_codigolojaestoque,
                                                                                             wn_codigomodelo)
            Catch ex As Exception
                ' Any exception, whatever its cause, is reported later as a server connection
                ' failure.
                vnok = False
            Finally
                ' The waiting indicator is closed in Finally, so it also goes away when the call
                ' throws.
                Call fechar_aguardando()
            End Try
        Else
            Try
                Call exibir_aguardando()
                Dim retaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                retaguarda = criar_obj_web(0)

                tb = retaguarda.frmAlteraQuantidadeRecebidaPedcompra_alterar_quantidade(wn_wregcliente,
                                                                                        stPedido.codigo,
                                                                                        stRecebimento.pedido,
                                                                                        wn_codigoloja,
                                                                                        wn_codigorecebeitem,
                                                                                        wn_codigoproduto,
                                                                                        wn_dif,
                                                                                        stUsuario.codigo,
                                                                                        wn_codigolojaestoque,
                                                                                        wn_codigomodelo)
            Catch ex As Exception
                vnok = False
            Finally
                Call fechar_aguardando()
            End Try
        End If

        If vnok = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        Else
            ' The server returns a status row: when vf is False, the text in its mensagem column
            ' is shown through erro_comum and the change is treated as rejected.
            If tb.Rows(0).Item("vf") = False Then
                erro_comum(tb.Rows(0).Item("mensagem"))
                Return False
            End If
        End If

        Return True
    End Function

End Class
