' Maintains one cost-centre record, inserting it when wc_operacao is "I" and otherwise editing the
' row that wn_linhadev picks from frmCP_CentroCusto.GridView1. Load fills the editors from the
' tbLoja, tbContaCorrente and tbCCusto tables of frmCP_CentroCusto. Confirm validates the fields
' and sends them to frmCP_CentroCustoManutencao_UINovo, either in-process or through a SOAP
' client, depending on wc_tipoacesso. On success it sets wl_confirma and disposes the form. Cancel
' disposes it without setting the flag.
Imports DevExpress.XtraEditors.Controls

Public Class frmCP_CentroCustoManutencao

    Private Sub frmCP_CentroCustoManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LojaBindingSource.DataSource = frmCP_CentroCusto.tbLoja
        CpcontacorrenteBindingSource.DataSource = frmCP_CentroCusto.tbContaCorrente
        If wc_operacao = "I" Then
            txtDescricao.Text = ""
            RadioGroup1.EditValue = True
            RadioGroup2.EditValue = False
            LookUpEdit1.Enabled = True
            ' New records default to the first tbLoja row, so tbLoja needs at least one row here.
            LookUpEdit1.EditValue = frmCP_CentroCusto.tbLoja.Rows(0)("codigo")
            LookUpEdit3.EditValue = DBNull.Value
            LookUpEdit2.EditValue = DBNull.Value
        Else
            With frmCP_CentroCusto.tbCCusto.Rows(wn_linhadev(frmCP_CentroCusto.GridView1))
                txtDescricao.Text = .Item("descricao")
                If IsDBNull(.Item("cod_loja")) Then
                    RadioGroup1.EditValue = False
                    LookUpEdit1.Enabled = False
                    ' With no cod_loja the lookup is disabled, but it still holds the first codigo
                    ' so that switching RadioGroup1 on shows a valid choice.
                    LookUpEdit1.EditValue = frmCP_CentroCusto.tbLoja.Rows(0)("codigo")
                Else
                    RadioGroup1.EditValue = True
                    LookUpEdit1.Enabled = True
                    LookUpEdit1.EditValue = .Item("cod_loja")
                End If
                RadioGroup2.EditValue = .Item("rateio")
                LookUpEdit3.EditValue = .Item("cod_cc")
                LookUpEdit2.EditValue = .Item("cod_ccloja")
            End With
        End If
    End Sub

    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        ' RadioGroup1 True ties the centre to a cod_loja; only an untied centre may set rateio
        ' through RadioGroup2.
        LookUpEdit1.Enabled = RadioGroup1.EditValue
        RadioGroup2.Enabled = Not (RadioGroup1.EditValue)
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do centro de custo.")
            txtDescricao.Focus()
            Exit Sub
        End If
        Dim wl_rateio As Boolean = False
        ' A centre tied to a cod_loja always saves rateio as False, whatever RadioGroup2 shows.
        If Not (RadioGroup1.EditValue) Then
            wl_rateio = RadioGroup2.EditValue
        End If
        Dim wn_codigocc As Integer
        If wc_operacao = "I" Then
            wn_codigocc = 0
        Else
            ' Insert sends code 0; alteration sends the codigo of the selected tbCCusto row.
            wn_codigocc = frmCP_CentroCusto.tbCCusto.Rows(wn_linhadev(frmCP_CentroCusto.GridView1))("codigo")
        End If
        Dim wn_codigocontacorrente As Integer
        ' A cleared lookup, whether DBNull or Nothing, is sent as 0.
        If IsDBNull(LookUpEdit3.EditValue) Then
            wn_codigocontacorrente = 0
        Else
            If LookUpEdit3.EditValue = Nothing Then
                wn_codigocontacorrente = 0
            Else
                wn_codigocontacorrente = LookUpEdit3.EditValue
            End If
        End If
        Dim wn_codigocontacorrenteLOJA As Integer
        If IsDBNull(LookUpEdit2.EditValue) Then
            wn_codigocontacorrenteLOJA = 0
        Else
            If LookUpEdit2.EditValue = Nothing Then
                wn_codigocontacorrenteLOJA = 0
            Else
                wn_codigocontacorrenteLOJA = LookUpEdit2.EditValue
            End If
        End If

        Dim wl_retorno As Boolean = True
        Dim tb_retorno As New DataTable
        ' "D" calls the service object in-process; any other value builds a client with
        ' criar_obj_web(0). In both paths an exception only clears wl_retorno.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ' When RadioGroup1 is False, cod_loja is sent as 0.
                tb_retorno = WebServiceLocal.frmCP_CentroCustoManutencao_UINovo(wn_wregcliente, wn_codigocc, txtDescricao.Text, IIf(RadioGroup1.EditValue, LookUpEdit1.EditValue, 0), wl_rateio, wn_codigocontacorrente, wn_codigocontacorrenteLOJA)
            Catch ex As Exception
                wl_retorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tb_retorno = ws.frmCP_CentroCustoManutencao_UINovo(wn_wregcliente, wn_codigocc, txtDescricao.Text, IIf(RadioGroup1.EditValue, LookUpEdit1.EditValue, 0), wl_rateio, wn_codigocontacorrente, wn_codigocontacorrenteLOJA)
            Catch ex As Exception
                wl_retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not (wl_retorno) Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The service answers with one row whose vf flag tells success; on failure its mensagem is
        ' shown and the form stays open.
        If tb_retorno.Rows(0)("vf") = False Then
            erro_comum(tb_retorno.Rows(0)("mensagem"))
            Exit Sub
        End If
        ' Only an alteration patches the in-memory tbCCusto row; an insert leaves that table
        ' unchanged.
        If wc_operacao = "A" Then
            With frmCP_CentroCusto.tbCCusto.Rows(wn_linhadev(frmCP_CentroCusto.GridView1))
                .Item("descricao") = txtDescricao.Text
                ' Locally an untied centre stores DBNull, while the service received 0.
                .Item("cod_loja") = IIf(RadioGroup1.EditValue, LookUpEdit1.EditValue, DBNull.Value)
                .Item("rateio") = wl_rateio
                .Item("cod_cc") = LookUpEdit3.EditValue
                .Item("cod_ccloja") = LookUpEdit2.EditValue
                ' AcceptChanges marks the row unchanged, since the server already holds these
                ' values.
                .AcceptChanges()
            End With
        End If
        wl_confirma = True
        Me.Dispose()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Clears the conta-corrente lookup so that confirm sends 0 for it.
        LookUpEdit3.EditValue = DBNull.Value
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Clears the loja conta-corrente lookup, which is likewise sent as 0.
        LookUpEdit2.EditValue = DBNull.Value
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
