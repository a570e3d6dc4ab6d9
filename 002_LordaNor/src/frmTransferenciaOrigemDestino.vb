' Lets the user choose an origin and a destination store and hands the choice back through the
' shared stOrigemDestino structure. On load, the active stores and the mp_parametros rows are
' fetched either from WebServiceLocal (when wc_tipoacesso is "D") or from a web client. The store
' list feeds both lookups. On confirm, the pair is checked, the codes and display texts are
' written to stOrigemDestino, and the form closes.
Imports DevExpress.XtraEditors

Public Class frmTransferenciaOrigemDestino

    Private Sub frmTransferenciaOrigemDestino_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A failed load closes the form without ever setting stOrigemDestino.confirma.
        If Not carregar_itens() Then Me.Dispose()
    End Sub
    Dim tbLoja As New DataTable
    Dim tbMPParametros As New DataTable
    ''' <summary>
    ''' Returns False if either table comes back empty or any call throws. The wait indicator is
    ''' closed on both paths.
    ''' </summary>
    Public Function carregar_itens()
        tbLoja.Rows.Clear()
        tbMPParametros.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbLoja = WebServiceLocal.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
                tbMPParametros = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_parametros", "cod_lojavirtual", "codigo", "")
            Else

                Dim wsObj As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsObj = criar_obj_web(0)
                tbLoja = wsObj.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
                tbMPParametros = wsObj.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_parametros", "cod_lojavirtual", "codigo", "")
            End If
            fechar_aguardando()
            If tb_Vazia(tbLoja) Or tb_Vazia(tbMPParametros) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            LojaBindingSource.DataSource = tbLoja

            ' An origem of 0 means no earlier choice, so both lookups default to the first store
            ' row.
            If stOrigemDestino.origem = 0 Then
                LookUpEdit1.EditValue = tbLoja.Rows(0)!codigo
                LookUpEdit2.EditValue = tbLoja.Rows(0)!codigo
            Else
                LookUpEdit1.EditValue = stOrigemDestino.origem
                LookUpEdit2.EditValue = stOrigemDestino.destino
            End If


            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' With the marketplace active, an identical pair is accepted only when it equals
        ' cod_lojavirtual from the first mp_parametros row. For example, 5/5 passes when
        ' cod_lojavirtual is 5, but 3/3 is rejected.
        If stMarketPlace.ativo = True Then
            If LookUpEdit1.EditValue = LookUpEdit2.EditValue Then
                If LookUpEdit1.EditValue <> tbMPParametros.Rows(0)!cod_lojavirtual Then
                    mensagem("Atenção!", "Loja de origem e destino não pode ser a mesma.")
                    Exit Sub
                End If
            End If
        Else
            If LookUpEdit1.EditValue = LookUpEdit2.EditValue Then
                mensagem("Atenção!", "Loja de origem e destino não pode ser a mesma.")
                Exit Sub
            End If
        End If


        ' confirma is set only here. The cancel button disposes the form without touching
        ' stOrigemDestino.
        stOrigemDestino.confirma = True
        stOrigemDestino.origem = LookUpEdit1.EditValue
        stOrigemDestino.destino = LookUpEdit2.EditValue
        stOrigemDestino.origem_descr = LookUpEdit1.Text
        stOrigemDestino.destino_descr = LookUpEdit2.Text
        Me.Dispose()
    End Sub
End Class
