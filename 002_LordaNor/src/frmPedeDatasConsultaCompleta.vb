''' <summary>
''' Collects three date ranges and an optional model colour, exchanging every value with the caller
''' through the shared stPegaData structure. On load it fetches the colours of stModelo.cod_modelo
''' into tbCores, copies them into DsEstoque.cores_disponiveis for the combo, and fills the six date
''' editors from stPegaData. Each range button passes its pair of dates to frmPegaDataCompleta
''' through stPegaData.inicio and final, and takes them back only when that dialog sets confirma.
''' Confirming writes all six dates and the colour choice back and sets confirma to True; cancelling
''' sets it False, and both dispose the form.
''' </summary>
Public Class frmPedeDatasConsultaCompleta


    Dim tbCores As New DataTable

    Private Sub frmPedeDatasConsultaCompleta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' When the colours cannot be loaded, the form disposes itself before it is shown; the
        ' error has already been reported inside carrega_cores_modelo.
        If Not carrega_cores_modelo() Then
            Me.Dispose()
            Exit Sub
        End If

        cores_disponiveis()

        ' The colour choice starts cleared, so a cancelled form leaves an empty colour and code 0
        ' in stPegaData.
        stPegaData.coraux = ""
        stPegaData.codmodelocor = 0


        dtInicioVendas.DateTime = stPegaData.inicio
        dtFinalVendas.DateTime = stPegaData.final
        dtInicioRecebido.DateTime = stPegaData.inicio2
        dtFinalRecebido.DateTime = stPegaData.final2
        dtInicioReceber.DateTime = stPegaData.inicio3
        dtFinalReceber.DateTime = stPegaData.final3

    End Sub

    ''' <summary>
    ''' Returns False after reporting the error, both when the query throws and when it returns an
    ''' empty table; the wait indicator is closed on either path.
    ''' </summary>
    Public Function carrega_cores_modelo() As Boolean
        tbCores.Rows.Clear()

        Try
            exibir_aguardando()
            ' Access type "D" queries through WebServiceLocal, and any other value goes through
            ' the web client, with the same SQL and stModelo.cod_modelo bound to @pvalor.
            If wc_tipoacesso = "D" Then
                tbCores = WebServiceLocal.carrega_cadastro_query_int(wn_wregcliente, "select codigo,cor_aux from modelo_cor where cod_modelo=@pvalor", stModelo.cod_modelo)
            Else
                'se a consulta vier da web
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)

                tbCores = ws.carrega_cadastro_query_int(wn_wregcliente, "select codigo,cor_aux from modelo_cor where cod_modelo=@pvalor", stModelo.cod_modelo)
            End If
            Call fechar_aguardando()

            If tb_Vazia(tbCores) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If


            Return True

        Catch ex As Exception
            Call fechar_aguardando()
            Call erro_comum(ex.Message)

            Return False
        End Try
    End Function

    ''' <summary>
    ''' Rows are added and filled by the same index n, so row n of the dataset mirrors row n of
    ''' tbCores, and AcceptChanges then marks them unchanged. The combo is preset to the first
    ''' colour, and optCor is set to 2, which keeps the combo disabled.
    ''' </summary>
    Function cores_disponiveis() As Boolean

        DsEstoque.cores_disponiveis.Rows.Clear()
        Dim n As Integer
        For n = 0 To tbCores.Rows.Count - 1
            DsEstoque.cores_disponiveis.Rows.Add()
            With DsEstoque.cores_disponiveis.Rows(n)
                .Item("cod_modelocor") = tbCores.Rows(n).Item("codigo")
                .Item("cor_aux") = tbCores.Rows(n).Item("cor_aux")
            End With
        Next

        DsEstoque.cores_disponiveis.AcceptChanges()

        cmbCor.EditValue = DsEstoque.cores_disponiveis.Rows(0).Item("cod_modelocor")
        optCor.EditValue = 2

        cmbCor.Enabled = False

        ' With a single colour the option is locked, so the user cannot switch to picking a
        ' colour.
        If DsEstoque.cores_disponiveis.Rows.Count = 1 Then
            optCor.Enabled = False
        Else
            optCor.Enabled = True
        End If

        Return True


    End Function

    Private Sub optCor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optCor.SelectedIndexChanged
        ' Only value 2 disables the combo; any other value enables it.
        If optCor.EditValue = 2 Then
            cmbCor.Enabled = False
        Else
            cmbCor.Enabled = True
        End If
    End Sub

    Private Sub cmdVendas_Click(sender As Object, e As EventArgs) Handles cmdVendas.Click
        ' stPegaData.inicio and final carry the dates to frmPegaDataCompleta. Disposing that form
        ' first makes ShowDialog open a new default instance. The dates come back only if the
        ' dialog set confirma, and confirma is reset afterwards so this form's own result does not
        ' start as confirmed.
        stPegaData.inicio = dtInicioVendas.DateTime
        stPegaData.final = dtFinalVendas.DateTime
        stPegaData.confirma = False
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()

        If stPegaData.confirma Then
            dtInicioVendas.DateTime = stPegaData.inicio
            dtFinalVendas.DateTime = stPegaData.final
        End If
        stPegaData.confirma = False
    End Sub

    Private Sub cmdRecebido_Click(sender As Object, e As EventArgs) Handles cmdRecebido.Click
        ' Same exchange as the sales range, applied to the received range.
        stPegaData.inicio = dtInicioRecebido.DateTime
        stPegaData.final = dtFinalRecebido.DateTime
        stPegaData.confirma = False
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()

        If stPegaData.confirma Then
            dtInicioRecebido.DateTime = stPegaData.inicio
            dtFinalRecebido.DateTime = stPegaData.final
        End If
        stPegaData.confirma = False
    End Sub

    Private Sub cmdReceber_Click(sender As Object, e As EventArgs) Handles cmdReceber.Click
        ' Same exchange again, for the receivable range.
        stPegaData.inicio = dtInicioReceber.DateTime
        stPegaData.final = dtFinalReceber.DateTime
        stPegaData.confirma = False
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()

        If stPegaData.confirma Then
            dtInicioReceber.DateTime = stPegaData.inicio
            dtFinalReceber.DateTime = stPegaData.final
        End If
        stPegaData.confirma = False
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        stPegaData.inicio = dtInicioVendas.DateTime
        stPegaData.final = dtFinalVendas.DateTime
        stPegaData.inicio2 = dtInicioRecebido.DateTime
        stPegaData.final2 = dtFinalRecebido.DateTime
        stPegaData.inicio3 = dtInicioReceber.DateTime
        stPegaData.final3 = dtFinalReceber.DateTime

        ' Value 1 sends the selected colour's text and code; any other value sends an empty colour
        ' and code 0, matching the defaults set on load.
        If optCor.EditValue = 1 Then
            stPegaData.coraux = cmbCor.Text
            stPegaData.codmodelocor = CInt(cmbCor.EditValue)
        Else
            stPegaData.coraux = ""
            stPegaData.codmodelocor = 0
        End If

        stPegaData.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        stPegaData.confirma = False
        Me.Dispose()
    End Sub

End Class
