' Validates and saves the general credit parameters edited on this form, then closes it. The save
' handler commits pending edits and runs its checks in a fixed order: the zero fixed limits, the
' SMS account, and then the checkout tolerances. It then asks for confirmation and sends the whole
' tbCredParametros table to the server. The server is either WebServiceLocal, when wc_tipoacesso
' is "D", or a SOAP proxy otherwise. A failed call or a reply flagged vf False leaves the form
' open. The other handlers open the SMS count dialog, list the required fields for the chosen
' consistency mode, or close without saving.
Partial Public Class frmCredParametros
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        ' Pushes the value still being typed into the bound row. Without this, the checks below
        ' and the upload could miss the last edited field.
        CredparametrosBindingSource.EndEdit()

        ' With option 3 selected, having all four fixed limits at zero is allowed, but only after
        ' the user confirms it.
        If RadioGroup6.EditValue = 3 Then
            With tbCredParametros.Rows(0)
                If .Item("limite1c") = 0 And .Item("limite2c") = 0 And .Item("limite1s") = 0 And .Item("limite2s") = 0 Then
                    If Not confirma("Atenção!", "Os valores fixos de LIMITES DE CRÉDITO estão ZERADOS. Confirma ?") Then
                        Exit Sub
                    End If
                End If
            End With
        End If

        ' SMS phone validation needs both usuario and senha in the first tbCbParametros row. If
        ' either is empty, the save stops.
        If optValidarCelular.EditValue = True Then
            If tbCbParametros.Rows(0).Item("usuario") = "" Or tbCbParametros.Rows(0).Item("senha") = "" Then
                mensagem("Atenção!", "Conta para envio de SMS não configurada. Configuração necessária para validação de Celular por SMS.")
                Exit Sub
            End If
        End If

        With tbCredParametros.Rows(0)
            ' Each enabled checkout change needs a non-zero tolerance. For example,
            ' alteravencecaixa True with alteravencemargem 0 blocks the save.
            If .Item("alteravencecaixa") = True And .Item("alteravencemargem") = 0 Then
                mensagem("Atenção!", "Para liberar alteração de vencimento no caixa, determine a quantidade de dias de tolerância.")
                Exit Sub
            End If
            If .Item("alteravalorcaixa") = True And .Item("alteravalormargem") = 0 Then
                mensagem("Atenção!", "Para liberar alteração de valor no caixa, determine o valor de tolerância por parcela.")
                Exit Sub

            End If
        End With

        If Not confirma("Salvar", "Confirma configurações gerais ?") Then
            Exit Sub
        End If

        ' vf only records a failed call. A rejection from the server comes back in dtRetorno
        ' instead.
        Dim vf As Boolean = True
        Dim dtRetorno As New DataTable

        ' Both paths send wn_wregcliente and the full table. Only the transport differs: a local
        ' service object, or the client returned by Rotinas.criar_obj_web(0).
        If wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                dtRetorno = WebServiceLocal.frmCredParametros_salvar(wn_wregcliente, tbCredParametros)
            Catch ex As Exception
                vf = False
            Finally
                ' Runs even when the call throws, so the waiting indicator is always closed.
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim wbproxy As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wbproxy = Rotinas.criar_obj_web(0)
                dtRetorno = wbproxy.frmCredParametros_salvar(wn_wregcliente, tbCredParametros)
            Catch ex As Exception
                vf = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If

        If Not vf Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The reply's first row carries vf and mensagem. When vf is False, the server's message is
        ' shown and the form stays open for correction.
        If dtRetorno.Rows(0).Item("vf") = False Then
            Rotinas.erro_comum(dtRetorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' The form closes only after the server accepts the save.
        MyBase.Dispose()

    End Sub

    Private Sub GroupControl43_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl43.CustomButtonClick
        frmCB_QuantidadeSMSEnviado.ShowDialog()
    End Sub

    Private Sub GroupControl44_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl44.CustomButtonClick
        Dim wsaida As String = ""

        ' Mode 0 requires nothing, mode 1 lists 18 fields and mode 2 lists 6. Any other value
        ' leaves wsaida empty, so the message box shows a blank text.
        Select Case optConsisteCampos.EditValue
            Case 0
                wsaida = "Não existem campos obrigatórios"

            Case 1
                wsaida += "RG" & vbCrLf
                wsaida += "Nascimento" & vbCrLf
                wsaida += "Sexo" & vbCrLf
                wsaida += "Estado Civil" & vbCrLf
                wsaida += "Naturalidade" & vbCrLf
                wsaida += "Tipo de Residência" & vbCrLf
                wsaida += "Tempo de Residência" & vbCrLf
                wsaida += "Valor do Aluguel" & vbCrLf
                wsaida += "Nome da Mãe" & vbCrLf
                wsaida += "Endereço Completo" & vbCrLf
                wsaida += "Telefone Celular" & vbCrLf
                wsaida += "Telefone Parente/Amigo" & vbCrLf
                wsaida += "Contato Parente/Amigo" & vbCrLf
                wsaida += "Telefone Comercial" & vbCrLf
                wsaida += "Contato Comercial" & vbCrLf
                wsaida += "E-mail" & vbCrLf
                wsaida += "Endereço Comercial" & vbCrLf
                wsaida += "Telefone Celular sem Duplicação"

            Case 2
                wsaida += "RG" & vbCrLf
                wsaida += "Nascimento" & vbCrLf
                wsaida += "Sexo" & vbCrLf
                wsaida += "Estado Civi" & vbCrLf
                wsaida += "Endereço Completo" & vbCrLf
                wsaida += "Telefone Celular"

        End Select

        MsgBox(wsaida)

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closes without EndEdit or a server call, so nothing is sent.
        MyBase.Dispose()
    End Sub

End Class
