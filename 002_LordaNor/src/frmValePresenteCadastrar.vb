' Registers a new gift voucher. On load it fills the store lookup and a default expiry date from
' tables held on frmValePresente. On confirm it checks the input, sends the voucher to a web
' service and appends the returned record to frmValePresente.tbVale. The service is
' WebServiceLocal when wc_tipoacesso is "D", otherwise a client from criar_obj_web(0). Both load
' and confirm read Rows(0) of frmValePresente's tables, so those tables must already hold rows.
Imports DevExpress.Data
Imports DevExpress.XtraEditors.Controls
Imports Microsoft.VisualBasic.Strings

Public Class frmValePresenteCadastrar

   Private Sub frmValePresenteCadastrar_Load(sender As Object, e As EventArgs) Handles MyBase.Load

      LojaBindingSource.DataSource = frmValePresente.tbLoja

      ' Defaults to the first store's codigo; an empty tbLoja throws here.
      LookUpEdit2.EditValue = frmValePresente.tbLoja.Rows(0).Item("codigo")
      optNumero.EditValue = 1
      txtNumero.Text = ""
      txtNumero.Enabled = True
      calValor.Value = 0.0

      Dim wvalper As Integer
      Dim wtipoper As Object
      wvalper = frmValePresente.tbParametros.Rows(0).Item("periodo")
      wtipoper = frmValePresente.tbParametros.Rows(0).Item("tipoperiodo")
      ' tipoperiodo picks the unit for periodo: 1 days, 2 months, 3 years. For example, periodo 6
      ' with tipo 2 gives today plus six months; any other tipo leaves dtValidade as it was.
      Select Case wtipoper
         Case 1
            dtValidade.DateTime = Today.AddDays(wvalper)
         Case 2
            dtValidade.DateTime = Today.AddMonths(wvalper)
         Case 3
            dtValidade.DateTime = Today.AddYears(wvalper)
      End Select

   End Sub

   Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

      txtNumero.Text = Trim(txtNumero.Text)
      ' Option 1 means a typed number, so it is required; with the other option the box is cleared
      ' and an empty number is sent.
      If optNumero.EditValue = 1 Then
         If txtNumero.Text = "" Then
            Call mensagem("Atenção!", "Informe o número do vale presente ou escolha a opção GERAR NÚMERO.")
            txtNumero.Focus()
            Exit Sub
         End If
      End If

      If calValor.Value <= 0 Then
         Call mensagem("Atenção!", "Valor inválido.")
         calValor.Focus()
         Exit Sub
      End If

      If Not confirma("Salvar", "Pode cadastrar novo Vale Presente?") Then
         Exit Sub
      End If

      Dim wsucesso As Boolean = True
      Dim wretorno As New DataTable
      If wc_tipoacesso = "D" Then
         Try
            exibir_aguardando()
            wretorno = WebServiceLocal.frmValePresente_cadastrar(wn_wregcliente, txtNumero.Text, LookUpEdit2.EditValue, stUsuario.codigo, calValor.Value, dtValidade.DateTime)
         Catch ex As Exception
            ' Any exception only clears wsucesso, and Finally closes the wait indicator on both
            ' outcomes.
            wsucesso = False
         Finally
            fechar_aguardando()
         End Try
      Else
         Try
            exibir_aguardando()
            Dim webserviceretaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
            webserviceretaguarda = criar_obj_web(0)
            wretorno = webserviceretaguarda.frmValePresente_cadastrar(wn_wregcliente, txtNumero.Text, LookUpEdit2.EditValue, stUsuario.codigo, calValor.Value, dtValidade.DateTime)
         Catch ex As Exception
            wsucesso = False
         Finally
            fechar_aguardando()
         End Try
      End If

      If Not wsucesso Then
         Call mensagem("Atenção!", "Não foi possível conectar Servidor.")
         Exit Sub
      End If

      ' The first result row carries vf as the success flag; mensagem holds the error text on
      ' failure and the voucher number on success.
      If wretorno.Rows(0).Item("vf") = False Then
         Call erro_comum(wretorno.Rows(0).Item("mensagem"))
      Else
         ' Mirrors the saved voucher locally, and AcceptChanges marks the row unchanged so it is
         ' not seen as a pending insert.
         frmValePresente.tbVale.Rows.Add()
         With frmValePresente.tbVale.Rows(frmValePresente.tbVale.Rows.Count - 1)
            .Item("codigo") = wretorno.Rows(0).Item("codigo")
            .Item("numero") = wretorno.Rows(0).Item("mensagem")
            .Item("cod_loja") = LookUpEdit2.EditValue()
            .Item("dtemissao") = Today
            .Item("valorinicial") = calValor.Value
            .Item("valorsaldo") = calValor.Value
            .Item("dtvalidade") = dtValidade.DateTime
            .Item("liberaimp") = 1
            .Item("liberacomp") = 0
            .AcceptChanges()
         End With

         ' The form closes only on success; after a service error it stays open with the input
         ' intact.
         Me.Dispose()
      End If

   End Sub

   Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click

      Me.Dispose()

   End Sub

   Private Sub optNumero_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optNumero.SelectedIndexChanged

      ' Option 1 unlocks manual entry; any other value clears and locks the box.
      If optNumero.EditValue = 1 Then
         txtNumero.Enabled = True
      Else
         txtNumero.Text = ""
         txtNumero.Enabled = False
      End If

   End Sub

End Class
