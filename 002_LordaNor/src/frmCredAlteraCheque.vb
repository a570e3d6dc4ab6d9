''' <summary>
''' Edits a cheque installment chosen in frmCredContratosCliente's GridView2. On load it copies that
''' row's document number, due date, value and codigo into the form. On confirm it builds a command
''' table and a field table describing an update of cred_parcela keyed by codigo. It sends them
''' through WebServiceLocal or a SOAP client. If the server reports success, it writes the new
''' values back into the same grid row. Both load and confirm locate the row through
''' Rotinas.wn_linhadev, so the grid selection should not change in between.
''' </summary>
Public Class frmCredAlteraCheque
    ''' <summary>
    ''' Key of the installment loaded on open, used as the update's codigo.
    ''' </summary>
    Dim wn_codigoparcela As Integer
    Private Sub frmCredAlteraCheque_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim rw As DataRow = frmCredContratosCliente.dsTabelas.Tables("cred_parcelaaberto").Rows(Rotinas.wn_linhadev(frmCredContratosCliente.GridView2))
        txtndoc.Text = rw("ndoc")
        dtvencimento.DateTime = rw("dtvencimento")
        calValor.Value = rw("valor")
        wn_codigoparcela = rw("codigo")
        rw = Nothing
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Trimming first makes a blank-only number count as empty.
        txtndoc.Text = Trim(txtndoc.Text)
        If txtndoc.Text = "" Then
            Call Rotinas.mensagem("Atenção!", "Informe o número do cheque.")
            Exit Sub
        Else
            If Rotinas.confirma("Alterar", "Confirma alteração do cheque ?") = False Then Exit Sub
            Dim tab_comando As New DataTable("tabelas")
            Dim tab_campo As New DataTable("campos")
            Call Rotinas.tabelas_IUD_criar(tab_comando, tab_campo)
            Call Rotinas.tabelas_IUD_inserirtabela(tab_comando, "update", "cred_parcela", "codigo", wn_codigoparcela)
            ' Each field call passes a date, a string and a decimal slot, and only the slot
            ' matching the declared type carries the form's value. The other slots get Today, ""
            ' or 0.
            Call Rotinas.tabelas_IUD_inserircampo(tab_campo, "cred_parcela", "dtvencimento", "Date", 0, dtvencimento.DateTime, "", 0, False)
            Call Rotinas.tabelas_IUD_inserircampo(tab_campo, "cred_parcela", "ndoc", "String", 0, Today, txtndoc.Text, 0, False)
            Call Rotinas.tabelas_IUD_inserircampo(tab_campo, "cred_parcela", "valor", "Decimal", 0, Today, "", calValor.Value, False)
            ' Stays True unless the service call throws, which is reported as a connection
            ' failure.
            Dim tudocerto As Boolean = True
            Dim ds As New DataTable
            ' Access type "D" calls WebServiceLocal directly; any other value goes through the
            ' client from Rotinas.criar_obj_web(0).
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                Try
                    Rotinas.exibir_aguardando()
                    ds = WebServiceLocal.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tab_comando, tab_campo, "", "", 0)
                Catch ex As Exception
                    tudocerto = False
                Finally
                    Rotinas.fechar_aguardando()
                End Try
            Else
                Try
                    Rotinas.exibir_aguardando()
                    Dim obj As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    obj = Rotinas.criar_obj_web(0)
                    ds = obj.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tab_comando, tab_campo, "", "", 0)
                Catch ex As Exception
                    tudocerto = False
                Finally
                    Rotinas.fechar_aguardando()
                End Try
            End If
            If tudocerto = False Then
                Call Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
                Exit Sub
            Else
                ' Reads the first row's vf flag. False shows its mensagem and keeps the form open
                ' for correction.
                If ds.Rows(0)("vf") = False Then
                    Call Rotinas.erro_comum(ds.Rows(0)("mensagem"))
                    Exit Sub
                Else
                    ' Re-resolves the row from the current grid selection, so edits land on
                    ' whichever row is selected now.
                    Dim rw1 As DataRow = frmCredContratosCliente.dsTabelas.Tables("cred_parcelaaberto").Rows(Rotinas.wn_linhadev(frmCredContratosCliente.GridView2))

                    rw1("ndoc") = txtndoc.Text
                    rw1("dtvencimento") = dtvencimento.DateTime
                    rw1("valor") = calValor.Value


                    rw1 = Nothing
                    ' Tells the caller a change was saved. Cancel closes without setting it.
                    VariaveisPublicas.stCrediario.confirma = True
                    Me.Dispose()
                End If
            End If
        End If
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
