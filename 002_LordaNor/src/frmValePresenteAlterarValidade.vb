''' <summary>
''' Lets the user change the expiry date of the gift voucher selected in frmValePresente.GridView2,
''' reading and writing the row of frmValePresente.tbVale that wn_linhadev returns for that grid. On
''' load, the date picker and label are filled from that row. On confirm, a changed date is sent to
''' the server as an update of table valepresente keyed by codigo, through WebServiceLocal when
''' wc_tipoacesso is "D" and through the SOAP client otherwise. Only after the server reports
''' success is the local row changed.
''' </summary>
Public Class frmValePresenteAlterarValidade
    Dim wn_codigo As Integer

    Private Sub frmValePresenteAlterarValidade_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dtValidade.DateTime = frmValePresente.tbVale.Rows(wn_linhadev(frmValePresente.GridView2))("dtvalidade")
        LabelControl1.Text = frmValePresente.tbVale.Rows(wn_linhadev(frmValePresente.GridView2))("numero")


    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim wt_campos As DataTable
        Dim wt_tabelas As DataTable
        Dim wi_tabelacampo As DataTable
        Dim wbn_achou As Boolean
        Dim webret As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

        ' Dates are compared in short date format "d", so a change of time alone doesn't count,
        ' and an unchanged date just closes the form.
        If Format(dtValidade.DateTime, "d") <> Format(frmValePresente.tbVale.Rows(wn_linhadev(frmValePresente.GridView2))("dtvalidade"), "d") Then
            If confirma("Salvar", "Pode alterar validade ?") = False Then Exit Sub

            wn_codigo = frmValePresente.tbVale.Rows(wn_linhadev(frmValePresente.GridView2))("codigo")

            wt_tabelas = New DataTable("tabelas")
            wt_campos = New DataTable("campos")
            Call tabelas_IUD_criar(wt_tabelas, wt_campos)
            ' Describes one update of valepresente where codigo equals wn_codigo, with dtvalidade
            ' as its only field.
            Call tabelas_IUD_inserirtabela(wt_tabelas, "update", "valepresente", "codigo", wn_codigo)
            Call tabelas_IUD_inserircampo(wt_campos, "valepresente", "dtvalidade", "Date", 0, dtValidade.DateTime, "", 0, False)

            ' Either catch sets this to False, and it is checked after both branches.
            wbn_achou = True
            wi_tabelacampo = New DataTable

            If wc_tipoacesso = "D" Then

                Try
                    Call exibir_aguardando()
                    wi_tabelacampo = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, wt_tabelas, wt_campos, "", "", 0)

                Catch ex As Exception
                    wbn_achou = False
                Finally
                    Call fechar_aguardando()
                End Try

            Else
                Try
                    Call exibir_aguardando()
                    webret = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    webret = criar_obj_web(0)
                    wi_tabelacampo = webret.atualizar_tabelas_padrao(wn_wregcliente, wt_tabelas, wt_campos, "", "", 0)
                Catch ex As Exception
                    wbn_achou = False
                Finally
                    Call fechar_aguardando()
                End Try

            End If

            If wbn_achou = False Then
                Call mensagem("Atenção!", "Não foi possível conectar Servidor.")
                Exit Sub
            End If

            ' The first result row carries vf and mensagem; on failure the form stays open and
            ' tbVale is left untouched.
            If wi_tabelacampo.Rows(0)("vf") = False Then
                Call erro_comum(wi_tabelacampo.Rows(0)("mensagem"))
                Exit Sub
            End If

            Dim dr As DataRow
            dr = frmValePresente.tbVale.Rows(wn_linhadev(frmValePresente.GridView2))
            dr("dtvalidade") = dtValidade.DateTime
            ' The row is marked unchanged, so the new date is not a pending edit in tbVale.
            dr.AcceptChanges()
            dr = Nothing
        End If
        Me.Dispose()


    End Sub

    ''' <summary>
    ''' Closes without saving.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub
End Class
