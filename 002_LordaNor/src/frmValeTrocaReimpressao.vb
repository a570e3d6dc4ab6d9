''' <summary>
''' Dialog for changing the liberaimp and liberacomp flags of the voucher row selected in
''' frmValeTroca's grid. On load the option controls take the row's current values. On confirm the
''' dialog closes at once if neither value changed. Otherwise it sends an update of the valetroca
''' record keyed by codigo to the server, and only on success copies the new values into the local
''' row.
''' </summary>
Public Class frmValeTrocaReimpressao
    Private Sub frmValeTrocaReimpressao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With frmValeTroca.tbVale.Rows(wn_linhadev(frmValeTroca.GridView2))
            optLiberaImp.EditValue = .Item("liberaimp")
            optLiberaComp.EditValue = .Item("liberacomp")
        End With
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        With frmValeTroca.tbVale.Rows(wn_linhadev(frmValeTroca.GridView2))
            ' Both flags must match for the dialog to close without any server call.
            If optLiberaImp.EditValue = .Item("liberaimp") And optLiberaComp.EditValue = .Item("liberacomp") Then
                Dispose()
                Exit Sub
            End If

            ' On failure the dialog stays open with the user's choices, so they can retry or
            ' cancel.
            If atualiza_reimpressao() Then
                Dispose()
            End If
        End With
    End Sub

    Public Function atualiza_reimpressao() As Boolean
        Dim wn_codigo As Integer = frmValeTroca.tbVale.Rows(wn_linhadev(frmValeTroca.GridView2))("codigo")
        Dim wn_liberaimp As Integer = optLiberaImp.EditValue
        Dim wn_liberacomp As Integer = optLiberaComp.EditValue

        Dim tb_tabelas As New DataTable("tabelas")
        Dim tb_campos As New DataTable("campos")
        ' These calls describe a single update of valetroca where codigo matches, with both flags
        ' sent as Int fields.
        tabelas_IUD_criar(tb_tabelas, tb_campos)
        tabelas_IUD_inserirtabela(tb_tabelas, "update", "valetroca", "codigo", wn_codigo)
        tabelas_IUD_inserircampo(tb_campos, "valetroca", "liberaimp", "Int", wn_liberaimp, Today, "", 0F, False)
        tabelas_IUD_inserircampo(tb_campos, "valetroca", "liberacomp", "Int", wn_liberacomp, Today, "", 0F, False)

        Dim vf_ok As Boolean = True
        Dim tb_detret As New DataTable
        ' Access type "D" calls WebServiceLocal directly; any other value goes through the SOAP
        ' client returned by criar_obj_web(0).
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb_detret = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tb_tabelas, tb_campos, "", "", 0)
            Catch ex As Exception
                vf_ok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()

                Dim svrN As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                svrN = criar_obj_web(0)
                tb_detret = svrN.atualizar_tabelas_padrao(wn_wregcliente, tb_tabelas, tb_campos, "", "", 0)
            Catch ex As Exception
                vf_ok = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' Any exception in either path ends up here, before the server's reply is read.
        If vf_ok = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' The first row of the reply holds the success flag vf and the error text mensagem.
        If tb_detret.Rows(0).Item("vf") = False Then
            erro_comum(tb_detret.Rows(0).Item("mensagem"))
            Return False
        End If

        With frmValeTroca.tbVale.Rows(wn_linhadev(frmValeTroca.GridView2))
            .Item("liberaimp") = wn_liberaimp
            .Item("liberacomp") = wn_liberacomp
            ' AcceptChanges keeps these values already saved on the server from showing as pending
            ' edits.
            .AcceptChanges()
        End With

        Return True
    End Function

    ''' <summary>
    ''' Closes without saving.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Dispose()
    End Sub
End Class
