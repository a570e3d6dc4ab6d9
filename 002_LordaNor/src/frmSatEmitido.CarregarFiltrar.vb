' Lists emitted SAT records for a date range and either one chosen store or every store. Data
' comes from local functions or a SOAP web service, depending on the access mode. On load the form
' restores the grid layout and sets the period to the current month. It then fills the store
' lookup through carregar_dataset. The search button queries the SAT table with the chosen filters
' and binds the result to the grid.
Partial Public Class frmSatEmitido
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmSatEmitido_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Rotinas.carregar_layout_grid(GridView1, Name)
        RadioGroup2.EditValue = 1
        LookUpEdit2.Enabled = True
        dtInicio.DateTime = Rotinas.primeiro_dia(Today)
        dtFinal.DateTime = Rotinas.ultimo_dia(Today)

        tbSAT.Rows.Clear()

        optArquivos.EditValue = False
        wl_baixarxml = False
        cmdTrocaXML_Velmerex.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        ' The XML swap button stays hidden for every user except the one described as "VELMEREX".
        If stUsuario.descricao = "VELMEREX" Then
            cmdTrocaXML_Velmerex.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        End If

        ' A False result means the store list could not be loaded, so the form disposes itself
        ' instead of opening with an empty lookup.
        If carregar_dataset() = False Then Me.Dispose()
    End Sub

    Private Sub GroupControl5_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl5.CustomButtonClick
        stPegaData.inicio = dtInicio.DateTime
        stPegaData.final = dtFinal.DateTime
        ' confirma is reset before the dialog opens, so the dates are only copied back when the
        ' dialog sets it to True.
        stPegaData.confirma = False
        ' Disposing the default instance first makes ShowDialog open a freshly created dialog.
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()
        If stPegaData.confirma = True Then
            dtInicio.DateTime = stPegaData.inicio
            dtFinal.DateTime = stPegaData.final
        End If
    End Sub

    Function carregar_dataset() As Boolean
        tbLoja_resumo.Rows.Clear()
        Try
            exibir_aguardando()
            ' Access mode "D" calls the local function; any other value goes through the web
            ' service client from criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbLoja_resumo = dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            Else
                Dim objGeral As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objGeral = criar_obj_web(0)

                tbLoja_resumo = objGeral.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            End If

            fechar_aguardando()

            If tb_Vazia(tbLoja_resumo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            LojaBindingSource.DataSource = tbLoja_resumo
            ' The first store returned becomes the default selection.
            LookUpEdit2.EditValue = tbLoja_resumo.Rows(0).Item("codigo")

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub RadioGroup2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup2.SelectedIndexChanged
        If RadioGroup2.EditValue = 1 Then
            LookUpEdit2.Enabled = True
        Else
            LookUpEdit2.Enabled = False
        End If
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim _loja As Integer
        Dim di, df As Date

        ' Store 0 is sent whenever the radio group is not on option 1.
        _loja = 0
        If RadioGroup2.EditValue = 1 Then
            _loja = LookUpEdit2.EditValue
        End If

        di = dtInicio.DateTime
        df = dtFinal.DateTime

        wl_baixarxml = optArquivos.EditValue

        ' Both ends of the range lose their time part before the query.
        di = data_sem_hora(di)
        df = data_sem_hora(df)

        tbSAT.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbSAT = nfeConsulta_satemitido(wn_wregcliente, di, df, _loja, wl_baixarxml)
            Else
                Dim objGeral As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objGeral = criar_obj_web(0)

                tbSAT = objGeral.nfeConsulta_satemitido(wn_wregcliente, di, df, _loja, wl_baixarxml)
            End If

            ' An empty result is reported as a failed query and nothing is bound.
            If tb_Vazia(tbSAT) Then
                fechar_aguardando()
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If
            ' Fields are adjusted on the table before it is handed to the grid.
            acerto_de_campos()

            fechar_aguardando()
            RepositoriosatBindingSource.DataSource = tbSAT

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub
End Class
