''' <summary>
''' Lets the user pick a model through the models dialog, loads that model's colour and size tables
''' from the server, and returns the choice through the shared stNFEProduto structure. Load runs the
''' model pick first, because carrega_cor_tamanho reads stModelo.cod_modelo, which the dialog fills.
''' Any failed step disposes the form. The two option groups decide whether the chosen colour and
''' size codes are kept or sent as 0, and this form sets stNFEProduto.confirma to True only in the
''' confirm handler.
''' </summary>
Public Class frmNFE_EscolherProdutoChave

    Private wn_codigomodelo As Integer
    Private dsCorTamanho As New DataSet

    Private Sub frmNFE_EscolherProdutoChave_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A cancelled model dialog disposes the form before anything is loaded.
        If Not buscar_modelo() Then
            Dispose()
            Exit Sub
        End If


        If Not carrega_cor_tamanho() Then
            Dispose()
            Exit Sub
        End If


        ' Both tables must hold at least one row; with an empty "cor" or "tamanho" table
        ' the form is closed.
        If dsCorTamanho.Tables("cor").Rows.Count = 0 OrElse dsCorTamanho.Tables("tamanho").Rows.Count = 0 Then
            erro_comum("Modelo sem cores ou tamanhos cadastrados.")
            Dispose()
            Exit Sub
        End If

        ' The first row of each table is preselected so neither combo opens empty.
        cmbCor.EditValue = dsCorTamanho.Tables("cor").Rows(0)("codigo")
        cmbTamanho.EditValue = dsCorTamanho.Tables("tamanho").Rows(0)("codigo")

        ' An option value of 1 means a specific colour or size is wanted; any other value disables
        ' the combo.
        optCor.EditValue = 1
        cmbCor.Enabled = True

        optTamanho.EditValue = 1
        cmbTamanho.Enabled = True
    End Sub

    Public Function buscar_modelo() As Boolean
        ' confirma is cleared before the dialog opens, so a True left from an earlier pick is not
        ' taken as a new confirmation.
        stModelo.confirma = False
        stModelo.botao_selecionar = True
        stModelo.so_botao_selecionar = True
        stModelo.cod_fornecedorfiltrar = 0
        frmModelos.ShowDialog()

        If Not stModelo.confirma Then
            Return False
        End If

        lblModelo.Text = stModelo.descr_marca & " " & stModelo.descr_modelo & " " & stModelo.descr_genero

        Return True
    End Function

    Public Function carrega_cor_tamanho() As Boolean
        Try

            exibir_aguardando()

            ' Access type "D" reads through WebServiceLocal, and other types use the SOAP client
            ' from criar_obj_web(0); both take the same client register and model code.
            If wc_tipoacesso = "D" Then
                dsCorTamanho = WebServiceLocal.dsNFE_carrega_cor_tamanho_produto(wn_wregcliente, stModelo.cod_modelo)

            Else
                Dim svrVar As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                svrVar = criar_obj_web(0)

                dsCorTamanho = svrVar.dsNFE_carrega_cor_tamanho_produto(wn_wregcliente, stModelo.cod_modelo)

            End If

            fechar_aguardando()

            ' A DataSet with no tables is treated as a failed load; otherwise the "cor" and
            ' "tamanho" tables feed the combo bindings.
            If dsCorTamanho.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            CorBindingSource.DataSource = dsCorTamanho.Tables("cor")
            TamanhoBindingSource.DataSource = dsCorTamanho.Tables("tamanho")

            Return True
        Catch ex As Exception
            ' The waiting indicator is closed here too, so it does not stay open after an
            ' exception.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub optCor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optCor.SelectedIndexChanged
        If optCor.EditValue = 1 Then
            cmbCor.Enabled = True
        Else
            cmbCor.Enabled = False
        End If
    End Sub

    Private Sub optTamanho_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optTamanho.SelectedIndexChanged
        If optTamanho.EditValue = 1 Then
            cmbTamanho.Enabled = True
        Else
            cmbTamanho.Enabled = False
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        stNFEProduto.confirma = True
        stNFEProduto.codmodelo = stModelo.cod_modelo
        ' For example, with optCor at 2 and optTamanho at 1, codmodelocor is sent as 0 while
        ' codtamanho keeps the selected size.
        If optCor.EditValue = 1 Then
            stNFEProduto.codmodelocor = CInt(cmbCor.EditValue)
        Else
            stNFEProduto.codmodelocor = 0
        End If

        If optTamanho.EditValue = 1 Then
            stNFEProduto.codtamanho = CInt(cmbTamanho.EditValue)
        Else
            stNFEProduto.codtamanho = 0
        End If

        stNFEProduto.codproduto = 0

        Me.Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Cancelling leaves stNFEProduto untouched, so confirma keeps whatever value it already
        ' had.
        Me.Dispose()
    End Sub
End Class
