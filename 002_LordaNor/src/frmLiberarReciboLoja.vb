' Releases pay receipts of a chosen type, month and year for printing at one store or at every
' active store. On load it fills the year and month combos, seeds the receipt-type table and loads
' the active stores, either through WebServiceLocal or through a SOAP client, depending on
' wc_tipoacesso. On confirm it builds a one-column table of store codes, skipping stores already
' listed in frmFolhaVerRecibosLiberados.tbRecibos, and sends it to the server. On success it sets
' stFolha.confirma and disposes the form.
Imports System.Windows.Forms
Imports DevExpress.XtraEditors

Public Class frmLiberarReciboLoja
  Dim tbLoja As New DataTable

  Private Sub frmLiberarReciboLoja_Load(sender As Object, e As EventArgs) Handles Me.Load
    cmbAno.Properties.Items.Clear()
    ' Steps k from -1 to 6, which gives eight years from next year back to six years ago: a
    ' current year Y yields Y+1, Y, and so on down to Y-6.
    For k = -1 To 6 Step 1
      cmbAno.Properties.Items.Add(strzeron(DateAndTime.Today.AddYears(k * -1).Year, 4))
    Next
    cmbMes.EditValue = mes_padrao_combo()
    cmbAno.EditValue = ano_padrao_combo()
    tipo_recibo()
    ' When the store list cannot be loaded, the form disposes itself and skips enabling the store
    ' selection.
    If Not carrega_dataset() Then Me.Dispose() : Exit Sub
    chkTodas.Checked = False
    cmbLoja.Enabled = True
  End Sub

  Public Function tipo_recibo() As Boolean
    ' Seeds the four types only when the table is empty, so reopening the form adds no duplicates;
    ' each code is written by row index right after its row is added.
    If DsFolha.tiporecibopagto.Rows.Count = 0 Then
      DsFolha.tiporecibopagto.Rows.Add()
      DsFolha.tiporecibopagto.Rows(0)("codigo") = 1
      DsFolha.tiporecibopagto.Rows(0)("descricao") = "PAGAMENTO"
      DsFolha.tiporecibopagto.Rows.Add()
      DsFolha.tiporecibopagto.Rows(1)("codigo") = 2
      DsFolha.tiporecibopagto.Rows(1)("descricao") = "VALE"
      DsFolha.tiporecibopagto.Rows.Add()
      DsFolha.tiporecibopagto.Rows(2)("codigo") = 3
      DsFolha.tiporecibopagto.Rows(2)("descricao") = "13º SALÁRIO"
      DsFolha.tiporecibopagto.Rows.Add()
      DsFolha.tiporecibopagto.Rows(3)("codigo") = 4
      DsFolha.tiporecibopagto.Rows(3)("descricao") = "DIF. 13º SALÁRIO"
    End If

    cmbTipoRecibo.EditValue = 1

    Return True
  End Function

  Public Function carrega_dataset() As Boolean
    tbLoja.Rows.Clear()

    Try
      exibir_aguardando()
      If wc_tipoacesso = "D" Then
        tbLoja = WebServiceLocal.dsCadastros_loja_resumo_ativas(wn_wregcliente)
      Else
        Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
        ws = criar_obj_web(0)
        tbLoja = ws.dsCadastros_loja_resumo_ativas(wn_wregcliente)
      End If
      fechar_aguardando()
      ' An empty store list counts as a load failure, so the Load handler closes the form.
      If tb_Vazia(tbLoja) Or tb_Vazia(tbLoja) Then erro_comum("Não foi possível carregar tabelas do Servidor.") : Return False

      LojaBindingSource.DataSource = tbLoja

      ' Preselects the first store, which is reachable only because the empty check above returned
      ' early.
      Me.cmbLoja.EditValue = tbLoja.Rows(0)("codigo")

    Catch ex As Exception
      fechar_aguardando()
      erro_comum(ex.Message)
      Return False
    End Try
    Return True
  End Function

  Private Sub chkTodas_CheckedChanged(sender As Object, e As EventArgs) Handles chkTodas.CheckedChanged
    cmbLoja.Enabled = Not chkTodas.Checked
  End Sub

  Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
    Dim dt_lojas As New DataTable("envio")
    dt_lojas.Columns.Add("codigo", GetType(Integer))

    ' In single-store mode only the selected store is queued. Otherwise every loaded store is
    ' checked, and each one not yet released gets a new row.
    If chkTodas.Checked = False Then
      If verificar_se_ja_liberado(cmbLoja.EditValue) = False Then
        dt_lojas.Rows.Add()
        dt_lojas.Rows(0)("codigo") = cmbLoja.EditValue
      End If
    Else
      For k = 0 To tbLoja.Rows.Count - 1
        If Not verificar_se_ja_liberado(tbLoja.Rows(k)("codigo")) Then
          dt_lojas.Rows.Add()
          With dt_lojas.Rows(dt_lojas.Rows.Count - 1)
            .Item("codigo") = tbLoja.Rows(k)("codigo")
          End With
        End If
      Next
    End If

    ' Nothing left to send means every target is already released, and the message wording depends
    ' on the mode.
    If dt_lojas.Rows.Count = 0 Then
      If chkTodas.Checked = False Then
        mensagem("Atenção!", "Este recibo já está liberado.")
      Else
        mensagem("Atenção!", "Recibos já estão liberados.")
      End If
      Exit Sub
    End If

    If Not confirma("Liberar", "Confirma a liberação para impressão na loja ?") Then Exit Sub

    ' vcExec turns false on any exception from either call path, while Finally closes the wait
    ' indicator whether or not the call fails.
    Dim vcExec As Boolean = True
    Dim frFolha As New DataTable

    If wc_tipoacesso = "D" Then
      Try
        exibir_aguardando()
        frFolha = WebServiceLocal.frmFolhaLiberarRecibosLoja(wn_wregcliente, cmbTipoRecibo.EditValue, cmbMes.EditValue, cmbAno.EditValue, dt_lojas)
      Catch ex As Exception
        vcExec = False
      Finally
        fechar_aguardando()
      End Try

    Else
      Try
        exibir_aguardando()
        Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
        ws = criar_obj_web(0)
        frFolha = ws.frmFolhaLiberarRecibosLoja(wn_wregcliente, cmbTipoRecibo.EditValue, cmbMes.EditValue, cmbAno.EditValue, dt_lojas)
      Catch ex As Exception
        vcExec = False
      Finally
        fechar_aguardando()
      End Try
    End If

    If vcExec = False Then mensagem("Atenção!", "Não foi possível conectar Servidor.") : Exit Sub

    ' Reads the outcome from the first returned row, so the server reply must hold at least one
    ' row with vf and mensagem.
    If frFolha.Rows(0).Item("vf") = False Then erro_comum(frFolha.Rows(0).Item("mensagem")) : Exit Sub

    ' Flags success for the caller; cancelling disposes the form without setting it.
    stFolha.confirma = True
    Me.Dispose()

  End Sub

  ''' <summary>
  ''' Scans tbRecibos for a row matching this store and the form's current type, month and year, and
  ''' stops at the first match. VB's And does not short-circuit, so all four fields are compared on
  ''' each row.
  ''' </summary>
  Public Function verificar_se_ja_liberado(wn_codloja As Integer) As Boolean
    verificar_se_ja_liberado = False
    For k = 0 To frmFolhaVerRecibosLiberados.tbRecibos.Rows.Count - 1
      With frmFolhaVerRecibosLiberados.tbRecibos.Rows(k)
        If .Item("cod_loja") = wn_codloja And .Item("mesref") = cmbMes.EditValue And .Item("anoref") = cmbAno.EditValue And .Item("tiporecibo") = cmbTipoRecibo.EditValue Then
          verificar_se_ja_liberado = True
          Exit For
        End If
      End With
    Next
  End Function

  Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
    Me.Dispose()
  End Sub
End Class
