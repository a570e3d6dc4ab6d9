''' <summary>
''' Lets the user change the default validity period for gift vouchers. On load, the radio group and
''' spin edit are filled from the first row of frmValePresente.tbParametros. Confirming builds an
''' update of valepresenteparametros and sends it either to the local web service or to a SOAP
''' client, chosen by wc_tipoacesso. The shared row is changed only after the server answers with vf
''' true.
''' </summary>
Public Class frmValePresenteValidade
    Private Sub frmValePresenteValidade_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' tbParametros must already hold a row; an empty table throws here.
        With frmValePresente.tbParametros.Rows(0)
            RadioGroup2.EditValue = .Item("tipoperiodo")
            SpinEdit1.Value = .Item("periodo")
        End With
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If Not confirma("Salvar", "Confirma alteração da validade padrão para o Vale Presente?") Then
            Exit Sub
        End If

        Dim oDtTabelas As New DataTable("tabelas")
        Dim oDtCampos As New DataTable("campos")

        ' The two tables together describe one update: one entry for the table and one entry for
        ' each column it sets.
        tabelas_IUD_criar(oDtTabelas, oDtCampos)
        tabelas_IUD_inserirtabela(oDtTabelas, "update", "valepresenteparametros", "", 0)
        tabelas_IUD_inserircampo(oDtCampos, "valepresenteparametros", "tipoperiodo", "Int", CInt(RadioGroup2.EditValue), Today, "", 0, False)
        tabelas_IUD_inserircampo(oDtCampos, "valepresenteparametros", "periodo", "Int", CInt(SpinEdit1.Value), Today, "", 0, False)

        Dim retorno As Boolean = True
        Dim oDt As New DataTable()
        ' "D" uses WebServiceLocal; any other value goes through the client returned by
        ' criar_obj_web(0).
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                oDt = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, oDtTabelas, oDtCampos, "", "", 0)
            Catch ex As Exception
                retorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim appLordaNor As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient()
                appLordaNor = criar_obj_web(0)
                oDt = appLordaNor.atualizar_tabelas_padrao(wn_wregcliente, oDtTabelas, oDtCampos, "", "", 0)
            Catch ex As Exception
                retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' An exception in either branch ends here, leaving the parameter row unchanged.
        If Not retorno Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The server reports its outcome in row 0, and its mensagem column is shown when vf is
        ' false.
        If oDt.Rows(0).Item("vf") = False Then
            erro_comum(oDt.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        With frmValePresente.tbParametros.Rows(0)
            .Item("tipoperiodo") = RadioGroup2.EditValue
            .Item("periodo") = SpinEdit1.Value
            ' Marks the copied values as unchanged, so the row holds no pending edits.
            .AcceptChanges()
        End With
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Closes without saving anything.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub
End Class
