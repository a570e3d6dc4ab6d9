' Lets the user switch a product model's marketplace active flag and queue a stock update for it,
' both acting on the tbMPModelo row selected through GridView1. The flag change is described as a
' one-field update on mp_modelo. It is sent to WebServiceLocal or to a SOAP client, depending on
' wc_tipoacesso. The grid row changes only after the server reports success. The remaining
' handlers save or delete the grid layout and dispose the form.
Partial Public Class frmMP_Produtos
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub BarButtonItem14_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem14.ItemClick
        If Not linha_valida(GridView1) Then exit sub
        Dim wn_codigo As Integer
        Dim wc_txtpergunta, wc_txttitulo As String
        Dim wc_novaSituacao As Boolean
        ' The row's current modelo_ativo decides the action: True leads to inactivation with a new
        ' value of False, otherwise activation with True.
        With tbMPModelo.Rows(wn_linhadev(GridView1))
            wn_codigo = .Item("codigo")
            If .Item("modelo_ativo") = True Then
                wc_txttitulo = "Inativar"
                wc_txtpergunta = "Deseja invativar o produto no Marketplace ?"
                wc_novaSituacao = False
            Else
                wc_txttitulo = "Ativar"
                wc_txtpergunta = "Deseja ativar o produto no Marketplace ?"
                wc_novaSituacao = True
            End If
        End With

        If Not confirma(wc_txttitulo, wc_txtpergunta) Then Exit Sub

        Dim wt_tabelas As New DataTable("tabelas")
        Dim wt_campos As New DataTable("campos")
        ' The update is expressed as data: one "update" entry for mp_modelo keyed by codigo, plus
        ' one Bit field, modelo_ativo, holding the new value.
        tabelas_IUD_criar(wt_tabelas, wt_campos)
        tabelas_IUD_inserirtabela(wt_tabelas, "update", "mp_modelo", "codigo", wn_codigo)
        tabelas_IUD_inserircampo(wt_campos, "mp_modelo", "modelo_ativo", "Bit", 0, Today, "", 0, wc_novaSituacao)
        Dim websvccon As Boolean = True
        Dim wt_resposta As New DataTable
        ' Either path turns any exception into websvccon = False, so every connection failure ends
        ' at the single message below.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wt_resposta = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, wt_tabelas, wt_campos, "", "", 0)
            Catch ex As Exception
                websvccon = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim tny_local As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The instance created on the previous line is replaced by the one criar_obj_web
                ' returns.
                tny_local = criar_obj_web(0)
                wt_resposta = tny_local.atualizar_tabelas_padrao(wn_wregcliente, wt_tabelas, wt_campos, "", "", 0)
            Catch ex As Exception
                websvccon = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If websvccon = False Then mensagem("Atenção!", "Não foi possível conectar Servidor.") : Exit Sub

        ' The reply's first row carries vf as the success flag and mensagem as the text shown on
        ' failure.
        If wt_resposta.Rows(0).Item("vf") = False Then
            erro_comum(wt_resposta.Rows(0).Item("mensagem")) : Exit Sub
        End If

        ' Done only after success, so a failed or rejected call leaves the grid unchanged.
        tbMPModelo.Rows(wn_linhadev(GridView1)).Item("modelo_ativo") = wc_novaSituacao

    End Sub

    Private Sub cmdSalvarLayout1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvarLayout1.ItemClick
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluirLayout1.ItemClick
        excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub cmdSair1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        Me.Dispose()
    End Sub

    Private Sub cmdSair2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair2.ItemClick
        Me.Dispose()
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        If Not linha_valida(GridView1) Then exit sub
        ' Inactive products stop here before confirmation, so only active models reach the stock
        ' queue.
        If tbMPModelo.Rows(wn_linhadev(GridView1)).Item("modelo_ativo") = False Then Call mensagem("Atenção!", "Produto inativo.") : exit sub
        Dim wn_modelo As Integer = tbMPModelo.Rows(wn_linhadev(GridView1)).Item("codigo")
        If Not confirma("Atualizar", "Confirma atualização de estoque para o produto ?") Then Exit Sub
        If Not criar_fila_estoque_total(False, today, False, wn_modelo) then erro_comum("Não foi possível efetuar atualização do produto.") : exit sub
        call mensagem("Atenção!", "Estoque direcionado para fila de atualização automática.")

    End Sub
End Class
