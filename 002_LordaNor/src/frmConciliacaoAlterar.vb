''' <summary>
''' Loads the installment rows of one financial record, chosen by stConcilia.codfinanceiro, from
''' either the local service or the SOAP web client depending on wc_tipoacesso, and binds them for
''' editing. Saving sends a copy to the same service and, if accepted, writes the new values into
''' the "detalhado" table of frmConsultaConciliacao. If carregar_dataset fails on load, the form
''' disposes itself. A successful save sets wl_confirma to True before closing.
''' </summary>
Public Class frmConciliacaoAlterar
    ''' <summary>
    ''' Replaced by the service result on load; the binding source points to it, so grid edits land
    ''' here and the save reads them from it.
    ''' </summary>
    Dim tbParcelas As New DataTable

    Private Sub frmConciliacaoAlterar_Load(sender As Object, e As EventArgs) Handles Me.Load
        If carregar_dataset() = False Then
            Dispose()
        End If
    End Sub

    Public Function carregar_dataset() As Boolean
        tbParcelas.Rows.Clear()


        Try
            Rotinas.exibir_aguardando()
            ' "D" uses the local service object; any other value builds the web client.
            If wc_tipoacesso = "D" Then
                tbParcelas = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "venda_parcelas", "nparcela", "cod_financeiro", stConcilia.codfinanceiro)
            Else
                Dim wws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wws = Rotinas.criar_obj_web(0)
                tbParcelas = wws.carrega_cadastro_padrao_int(wn_wregcliente, "venda_parcelas", "nparcela", "cod_financeiro", stConcilia.codfinanceiro)
            End If
            Rotinas.fechar_aguardando()
            ' An empty result counts as a failure, so the Load handler disposes the form.
            If Rotinas.tb_Vazia(tbParcelas) = True Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ConsultaconciliacaoBindingSource.DataSource = tbParcelas
            ' The account list comes from frmConsultaConciliacao.tbConta, so that form's table
            ' must already be filled.
            CpcontacorrenteBindingSource.DataSource = frmConsultaConciliacao.tbConta
            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function


    Private Sub naSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles naSalvar.LinkClicked
        If Rotinas.confirma("Salvar", "Confirma alterações ?") = False Then
            Exit Sub
        End If

        ' Commits a pending grid edit into tbParcelas before copying; without this the cell being
        ' edited would not be sent.
        ConsultaconciliacaoBindingSource.EndEdit()

        Dim tbSalva As New DataTable("envio")
        tbSalva = tbParcelas.Copy

        Dim i, xfocopy As Integer
        ' A null cod_conta is sent as 0. The copy-back loop below turns 0 back into DBNull.
        For i = 0 To tbSalva.Rows.Count - 1
            With tbSalva.Rows(i)
                If IsDBNull(.Item("cod_conta")) = True Then
                    .Item("cod_conta") = 0
                End If
            End With
        Next
        ' Marks every row of the copy as Unchanged before sending.
        tbSalva.AcceptChanges()

        ' Becomes False if either branch throws, which is treated as a connection failure.
        Dim wvf As Boolean = True

        Dim tbRetorno As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                tbRetorno = WebServiceLocal.frmConciliacaoEditar(wn_wregcliente, tbSalva)
            Catch ex As Exception
                wvf = False
            Finally
                Rotinas.fechar_aguardando()
            End Try

        Else
            Try
                Rotinas.exibir_aguardando()
                Dim webb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webb = Rotinas.criar_obj_web(0)
                tbRetorno = webb.frmConciliacaoEditar(wn_wregcliente, tbSalva)

            Catch ex As Exception
                wvf = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If

        If wvf = False Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The first reply row carries the vf flag and its mensagem; on False the form stays open
        ' with the user's edits.
        If tbRetorno.Rows(0).Item("vf") = False Then
            Rotinas.erro_comum(tbRetorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' Matches each saved row by codigo against codigovendaparcela. Dates are stored in "d"
        ' format and amounts in "n2" format, so 1234.5 becomes a two-decimal string such as
        ' "1,234.50" under the current culture.
        For i = 0 To tbSalva.Rows.Count - 1
            For xfocopy = 0 To frmConsultaConciliacao.dsPrevisao.Tables("detalhado").Rows.Count - 1
                With frmConsultaConciliacao.dsPrevisao.Tables("detalhado").Rows(xfocopy)
                    If tbSalva.Rows(i).Item("codigo") = .Item("codigovendaparcela") Then
                        .Item("cod_conta") = IIf(tbSalva.Rows(i).Item("cod_conta") = 0, DBNull.Value, tbSalva.Rows(i).Item("cod_conta"))
                        .Item("vencimento") = Format(tbSalva.Rows(i).Item("vencimento"), "d")
                        .Item("valorbruto") = Format(tbSalva.Rows(i).Item("valorbruto"), "n2")
                        .Item("taxa") = Format(tbSalva.Rows(i).Item("taxa"), "n2")
                        .Item("valorliquido") = Format(tbSalva.Rows(i).Item("valorliquido"), "n2")
                        .Item("NSU") = tbSalva.Rows(i).Item("NSU")
                    End If
                End With
            Next
        Next
        ' Tells the caller that the changes were saved.
        wl_confirma = True
        Me.Dispose()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub

    Private Sub RepositoryItemTextEdit1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles RepositoryItemTextEdit1.KeyPress
    End Sub

    ''' <summary>
    ''' Returns True when the key should be rejected. '5' returns False. Backspace (8) passes both
    ''' checks. '.' (46) passes the first check but is rejected by the second, so only digits and
    ''' backspace are allowed.
    ''' </summary>
    Public Function so_numeros_dev_rep(ByVal mye As System.Windows.Forms.KeyPressEventArgs, ByVal mytext As DevExpress.XtraEditors.Repository.RepositoryItem) As Boolean
        If Not Char.IsNumber(mye.KeyChar) And Not Convert.ToInt32(mye.KeyChar) = 8 And Not Convert.ToInt32(mye.KeyChar) = 46 Then
            Return True
        End If
        If mye.KeyChar = "." Then
            Return True
        End If
        Return False
    End Function
End Class
