''' <summary>
''' Edits the installment plan of the payment method selected in frmVendaPagto's grid. On load it
''' takes that row's code, fetches its installment rows either locally or through the retaguarda
''' SOAP service (chosen by wc_tipoacesso), and fills the controls. The confirm button rebuilds the
''' rows from the chosen count. The save button copies them into a new table and sends it, with the
''' active flag and periodicity, to the matching save routine. Load and save both find the grid row
''' through wn_linhadev, so the grid selection must not change while the form is open.
''' </summary>
Public Class frmVendaPagtoConciliacao
    ''' <summary>
    ''' Installment rows being edited; carregar_dataset replaces this instance and binds it to
    ''' VendapagtoparcelasBindingSource.
    ''' </summary>
    Dim tbVendaPagtoParcelas As New DataTable
    ''' <summary>
    ''' Code of the selected payment method; it filters the load and is the key passed to the save
    ''' routine.
    ''' </summary>
    Dim wn_codvendapagto As Integer

    Private Sub frmVendaPagtoConciliacao_Load(sender As Object, e As EventArgs) Handles Me.Load
        With frmVendaPagto.tbvenda_pagto.Rows(wn_linhadev(frmVendaPagto.GridView1))
            wn_codvendapagto = .Item("codigo")
        End With
        ' The code must be read first because the load filters by it; if the load fails, the form
        ' is disposed before the controls are filled.
        If carregar_dataset() = False Then
            'falha carregar dataset
            Me.Dispose()
            Exit Sub
        End If


        With frmVendaPagto.tbvenda_pagto.Rows(wn_linhadev(frmVendaPagto.GridView1))
            optAtivar.EditValue = .Item("controleativo")
            ' The count spinner starts at the number of existing installment rows.
            spQtdParcelas.Value = tbVendaPagtoParcelas.Rows.Count
            spPeriodicidade.Value = .Item("periodicidade")
        End With

    End Sub
    Function carregar_dataset() As Boolean
        tbVendaPagtoParcelas.Rows.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" calls carrega_cadastro_padrao_int directly; any other value goes
            ' through the web service client.
            If wc_tipoacesso = "D" Then
                tbVendaPagtoParcelas = carrega_cadastro_padrao_int(wn_wregcliente, "venda_pagtoparcelas", "qtdparcelas", "cod_vendapagto", wn_codvendapagto)
            Else
                Dim apiAgendamento As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                apiAgendamento = criar_obj_web(0)
                tbVendaPagtoParcelas = apiAgendamento.carrega_cadastro_padrao_int(wn_wregcliente, "venda_pagtoparcelas", "qtdparcelas", "cod_vendapagto", wn_codvendapagto)
            End If

            fechar_aguardando()
            ' A result that tb_Vazia reports as empty counts as a load failure, so the function
            ' shows an error and returns False.
            If tb_Vazia(tbVendaPagtoParcelas) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            VendapagtoparcelasBindingSource.DataSource = tbVendaPagtoParcelas


            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Confirmation is asked only when there are rows to discard.
        If tbVendaPagtoParcelas.Rows.Count <> 0 Then
            If confirma("Parcelas", "Deseja configurar parcelamento ?") = False Then Exit Sub
        End If
        tbVendaPagtoParcelas.Rows.Clear()
        Dim qtdparcelas As Integer = spQtdParcelas.Value

        ' Rows are numbered from 1. For example, a count of 3 gives qtdparcelas 1, 2 and 3, each
        ' with taxa 0 and antecipar False.
        For y = 1 To qtdparcelas
            tbVendaPagtoParcelas.Rows.Add()
            tbVendaPagtoParcelas.Rows(y - 1)("qtdparcelas") = y
            tbVendaPagtoParcelas.Rows(y - 1)("taxa") = 0
            tbVendaPagtoParcelas.Rows(y - 1)("antecipar") = False
        Next
        tbVendaPagtoParcelas.AcceptChanges()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If confirma("Salvar", "Deseja salvar configuração ?") = False Then Exit Sub
        ' Only these three columns are copied and sent, as a table named "parcelas".
        Dim tbParcelas As New DataTable("parcelas")
        tbParcelas.Columns.Add("qtdparcelas", GetType(Integer))
        tbParcelas.Columns.Add("taxa", GetType(Single))
        tbParcelas.Columns.Add("antecipar", GetType(Boolean))
        For y = 0 To tbVendaPagtoParcelas.Rows.Count - 1
            tbParcelas.Rows.Add()
            tbParcelas.Rows(y)("qtdparcelas") = tbVendaPagtoParcelas.Rows(y)("qtdparcelas")
            tbParcelas.Rows(y)("taxa") = tbVendaPagtoParcelas.Rows(y)("taxa")
            tbParcelas.Rows(y)("antecipar") = tbVendaPagtoParcelas.Rows(y)("antecipar")
        Next
        tbParcelas.AcceptChanges()


        Dim retorno As Boolean = True
        Dim msgErro As String = ""
        Dim tbRetorno As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()

                tbRetorno = frmVendaPagtoParcelas_Grava(wn_wregcliente, wn_codvendapagto, optAtivar.EditValue, spPeriodicidade.Value, tbParcelas)

            Catch ex As Exception
                retorno = False
                msgErro = ex.Message
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim apiAgendamento As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                apiAgendamento = criar_obj_web(0)

                tbRetorno = apiAgendamento.frmVendaPagtoParcelas_Grava(wn_wregcliente, wn_codvendapagto, optAtivar.EditValue, spPeriodicidade.Value, tbParcelas)

            Catch ex As Exception
                retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If retorno = False Then
            If msgErro <> "" Then
                erro_comum(msgErro)
            Else
                mensagem("Atenção!", "Não foi possível conectar Servidor.")
            End If
            Exit Sub
        End If

        ' The first returned row carries a vf flag. When it is False, the server's mensagem is
        ' shown and the form stays open.
        If tbRetorno.Rows(0)("vf") = False Then
            erro_comum(tbRetorno.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' The grid row is updated only after the save succeeds.
        With frmVendaPagto.tbvenda_pagto.Rows(wn_linhadev(frmVendaPagto.GridView1))
            .Item("controleativo") = optAtivar.EditValue
            .Item("periodicidade") = spPeriodicidade.Value
        End With

        Me.Dispose()

    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        If confirma("Sair", "Deseja sair sem salvar ?") = True Then Me.Dispose()
    End Sub
End Class
