''' <summary>
''' Edit dialog for a full-account record, opened over frmMP_ContaFull and reading that form's
''' channel, channel-account and full-account tables. Load fills the controls with defaults when
''' wc_operacao is "I", otherwise from the row selected in frmMP_ContaFull.GridView1. Confirm checks
''' the description and the channel/account pairing, builds table and field descriptors for
''' mp_contafull, and sends them to atualizar_tabelas_padrao, locally or through the web service
''' depending on wc_tipoacesso. The outcome goes back to the caller through wl_confirma, and then
''' the form disposes itself.
''' </summary>
Public Class frmMP_ContaFullManutencao
    Private Sub frmMP_ContaFullManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        MpcanalBindingSource.DataSource = frmMP_ContaFull.tbCanal
        MpcontacanalBindingSource.DataSource = frmMP_ContaFull.tbContaCanal
        If wc_operacao = "I" Then
            ' Insert mode preselects the first channel, so tbCanal must hold at least one row; the
            ' account starts empty.
            cmbCanal.EditValue = frmMP_ContaFull.tbCanal.Rows(0)("codigo")
            txtDescricao.Text = ""
            cmbContaCanal.EditValue = DBNull.Value
        Else
            ' Edit mode copies the selected grid row; the same row lookup is used again on confirm
            ' to find the codigo to update.
            With frmMP_ContaFull.tbContaFull.Rows(wn_linhadev(frmMP_ContaFull.GridView1))
                cmbCanal.EditValue = .Item("cod_canal")
                txtDescricao.Text = .Item("descricao")
                If IsDBNull(.Item("cod_contacanal")) Then
                    cmbContaCanal.EditValue = DBNull.Value
                Else
                    cmbContaCanal.EditValue = .Item("cod_contacanal")
                End If
            End With
        End If
    End Sub
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição da conta full no canal de venda.")
            txtDescricao.Focus()
            Exit Sub
        End If
        Dim scod_contacanal As Integer
        If IsDBNull(cmbContaCanal.EditValue) Then
            ' -123456789 marks that no account was chosen; it skips the pairing check and is the
            ' value written to cod_contacanal.
            scod_contacanal = -123456789
        Else
            scod_contacanal = cmbContaCanal.EditValue
        End If
        If scod_contacanal <> -123456789 Then
            ' The chosen account's cod_canal, looked up in tbContaCanal by codigo, must equal the
            ' chosen channel; for example, an account under channel 3 is rejected while channel 5
            ' is selected.
            Dim sfind As Integer = find_dataset_int(frmMP_ContaFull.tbContaCanal, "codigo", "cod_canal", cmbContaCanal.EditValue)
            If sfind <> cmbCanal.EditValue Then
                mensagem("Atenção!", "Conta escolhida não pertence ao Canal escolhido.")
                cmbContaCanal.Focus()
                Exit Sub
            End If
        End If
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        tabelas_IUD_criar(tabelas, campos)
        If wc_operacao = "I" Then
            tabelas_IUD_inserirtabela(tabelas, "insert", "mp_contafull", "", 0)
        Else
            ' The update is keyed on the codigo of the selected grid row.
            Dim scodigo As Integer = frmMP_ContaFull.tbContaFull.Rows(wn_linhadev(frmMP_ContaFull.GridView1)).Item("codigo")
            tabelas_IUD_inserirtabela(tabelas, "update", "mp_contafull", "codigo", scodigo)
        End If
        tabelas_IUD_inserircampo(campos, "mp_contafull", "descricao", "String", 0, Today, txtDescricao.Text, 0.0F, False)
        tabelas_IUD_inserircampo(campos, "mp_contafull", "cod_canal", "Int", cmbCanal.EditValue, Today, "", 0.0F, False)
        tabelas_IUD_inserircampo(campos, "mp_contafull", "cod_contacanal", "Int", scod_contacanal, Today, "", 0.0F, False)
        Dim vl As Boolean = True
        Dim dti As New DataTable
        If wc_tipoacesso = "D" Then
            ' Any exception in either path only sets vl to False, so local and web failures both
            ' end in the same connection message.
            Try
                exibir_aguardando()
                dti = atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                vl = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim conf As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                conf = criar_obj_web(0)
                dti = conf.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                vl = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If vl = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The first row of the result carries the success flag vf and the server's mensagem.
        If dti.Rows(0)("vf") = False Then
            erro_comum(dti.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' wl_confirma tells the calling form that the save succeeded before this dialog disposes
        ' itself.
        wl_confirma = True
        Me.Dispose()
    End Sub

    Private Sub GroupControl2_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl2.CustomButtonClick
        ' This button clears the account, so the record can be saved with no account linked.
        cmbContaCanal.EditValue = DBNull.Value
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Cancelling reports no change to the caller and discards the dialog.
        wl_confirma = False
        Me.Dispose()
    End Sub
End Class
