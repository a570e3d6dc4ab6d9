' Runs the main form's logout, ribbon shortcuts and marketplace dashboard. Clicks on either chart
' or on the order buttons store a query group number in stMarketPlace, plus the clicked channel
' for the second chart, and then open frmMP_Pedidos as a modal dialog. Logout reopens the login
' dialog, then either rebuilds the ribbon for the new user or disposes the form. A timer asks the
' stock automation which step to take and checks communication on every tick. Resizing the
' processes frame splits its width evenly between the two charts.
Partial Public Class frmInicial
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub lblVersao_Click(sender As Object, e As EventArgs) Handles lblVersao.Click
        frmInfoConexao.ShowDialog()
    End Sub

    Private Sub PictureEdit1_Click(sender As Object, e As EventArgs) Handles PictureEdit1.Click
        frmInfoConexao.ShowDialog()
    End Sub

    Private Sub BackstageViewButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.Ribbon.BackstageViewItemEventArgs)
        Me.Dispose()
    End Sub

    Private Sub cmdLogout_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdLogout.ItemClick
        ' The flag is reset before the dialog opens, so a confirmation left over from an earlier
        ' login can't keep this session. If the dialog ends without confirming, the form is
        ' disposed.
        stLogin.confirma = False

        frmUsuarioSenha1.ShowDialog()
        If stLogin.confirma Then
            visual_login("IN")
            Me.Text = "LordaNor - " & stUsuario.descricao
            liberar_bloquear_botoes_ribbon(ribGeral)
        Else
            Me.Dispose()
        End If
    End Sub

    ' An item of the Personalizado page runs the ribbon item whose Tag it copied.
    Private Sub ribP_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ribP01.ItemClick, ribP02.ItemClick, ribP03.ItemClick, ribP04.ItemClick, ribP05.ItemClick, ribP06.ItemClick, ribP07.ItemClick, ribP08.ItemClick, ribP09.ItemClick, ribP10.ItemClick, ribP11.ItemClick, ribP12.ItemClick, ribP13.ItemClick, ribP14.ItemClick, ribP15.ItemClick
        ' The clicked item's Tag is used to look up the original ribbon item. If no item matches,
        ' the click does nothing.
        Dim item As DevExpress.XtraBars.BarItem = item_ribbon_tag(e.Item.Tag)
        If item IsNot Nothing Then item.PerformClick()
    End Sub

    Private Sub BarButtonItem19_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem19.ItemClick
        Me.Dispose()
    End Sub

    Private Sub BarButtonItem98_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem98.ItemClick
        Me.Dispose()
    End Sub

    Private Sub ChartControl1_Click(sender As Object, e As EventArgs) Handles ChartControl1.Click
        Dim label As String = ""
        Dim hitinfo As DevExpress.XtraCharts.ChartHitInfo
        ' The screen mouse position is converted to chart coordinates. A click that misses a
        ' series point makes reading the argument fail, and the catch turns that into an empty
        ' label so the handler exits.
        hitinfo = ChartControl1.CalcHitInfo(ChartControl1.PointToClient(MousePosition), True)
        Try
            label = hitinfo.SeriesPoint.Argument.ToString
        Catch ex As Exception
            label = ""
        End Try
        If label = "" Then Exit Sub

        Dim consultagrupos As Integer = 0
        ' Only these four status arguments map to groups 1 to 4. For example, clicking "EM
        ' TRÂNSITO" sets group 3. Any other argument leaves 0, and no dialog opens.
        Select Case label
            Case "AGUARDANDO RETAGUARDA" : consultagrupos = 1
            Case "AGUARDANDO LOJA" : consultagrupos = 2
            Case "EM TRÂNSITO" : consultagrupos = 3
            Case "EMITIR NF-e" : consultagrupos = 4
        End Select
        If consultagrupos = 0 Then Exit Sub
        ' The channel description is cleared so a channel stored by an earlier ChartControl2 click
        ' doesn't carry over into a status query.
        stMarketPlace.consultagruposdescricaocanal = ""
        stMarketPlace.consultagrupos = consultagrupos
        frmMP_Pedidos.ShowDialog()
    End Sub

    Private Sub ChartControl2_Click(sender As Object, e As EventArgs) Handles ChartControl2.Click
        Dim label As String = ""
        Dim hitinfo As DevExpress.XtraCharts.ChartHitInfo
        hitinfo = ChartControl2.CalcHitInfo(ChartControl2.PointToClient(MousePosition), True)
        Try
            label = hitinfo.SeriesPoint.Argument.ToString
        Catch ex As Exception
            label = ""
        End Try
        If label = "" Then Exit Sub

        ' Group 6 is the per-channel query, and the clicked argument itself becomes the channel
        ' description.
        stMarketPlace.consultagruposdescricaocanal = label
        stMarketPlace.consultagrupos = 6
        frmMP_Pedidos.ShowDialog()
    End Sub

    Private Sub fraProcessosMarketplace_SizeChanged(sender As Object, e As EventArgs) Handles fraProcessosMarketplace.SizeChanged
        ' Both charts get half the frame's width. For a 901-pixel frame, 450.5 rounds to 450,
        ' because Math.Round defaults to rounding halves to even.
        Dim w As Integer = Math.Round(fraProcessosMarketplace.Size.Width / 2, 0)
        Dim h As Integer = fraProcessosMarketplace.Size.Height

        ChartControl1.Size = New Point(w, h)
        ChartControl2.Size = New Point(w, h)
    End Sub

    Private Sub cmdRefreshMP_Click(sender As Object, e As EventArgs) Handles cmdRefreshMP.Click
        automatizacao_status.mp_auto_atualizar_dashboard()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
        frmTestePDF.ShowDialog()
    End Sub

    Private Sub cmdPedidosInternos_Click_1(sender As Object, e As EventArgs) Handles cmdPedidosInternos.Click
        stMarketPlace.consultagrupos = 5
        frmMP_Pedidos.ShowDialog()
    End Sub

    Private Sub cmdPedidosFull_Click(sender As Object, e As EventArgs) Handles cmdPedidosFull.Click
        stMarketPlace.consultagrupos = 7
        frmMP_Pedidos.ShowDialog()
    End Sub

    Private Sub timerEstoqueMP_Tick(sender As Object, e As EventArgs) Handles timerEstoqueMP.Tick
        Dim ir As Integer
        ' The returned code picks one stock action per tick. A code of 0, or any value outside 1
        ' to 3, does nothing, and the communication check below still runs.
        ir = automatizacao_estoque.necessario_atualizar_estoque_marketplace
        Select Case ir
            Case 0 'NÃO FAZER NADA
            Case 1 : automatizacao_estoque.atualizar_data_estoque_marketplace()
            Case 2 : automatizacao_estoque.processar_atualizar_estoque_marketplace()
            Case 3 : automatizacao_estoque.criar_fila_estoque_total(False, Today, False, 0)
        End Select

        automatizacao_estoque.verificacao_comunicacao()
    End Sub

    Private Sub cmdTrocarSenha_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdTrocarSenha.ItemClick
        ' The form name is recorded and the flag reset before the dialog opens, so the success
        ' message appears only if the dialog confirms during this call.
        wc_nomeform = Name
        wl_confirma = False
        frmUsuariosSenha.ShowDialog()

        If wl_confirma Then mensagem("Atenção!", "Senha alterada com sucesso.")
    End Sub

    Private Sub cmdMassaDadosZenmetec_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        frmClientesMassaZenmetec.ShowDialog()
    End Sub

End Class
