''' <summary>
''' Creates a licence package for the store selected in frmLojasLicencas by calling a SOAP web
''' service. Loading reads that store's code and trade name into fields and zeroes the three spin
''' counters. The create button checks the counters, asks for confirmation, picks one of two service
''' calls by stConexaoVelmerex.tipoinclusaolicenca, and writes the returned package code into
''' frmAtivarLoja.TextEdit1.
''' </summary>
Public Class frmPacoteLicencas
    Dim wn_codigoloja As Integer
    Dim wc_fantasia As String

    Private Sub frmPacoteLicencas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The selected row is read from frmLojasLicencas, so that form's table and grid must be
        ' populated when this form loads.
        Dim tbloja As DataRow = frmLojasLicencas.tbloja.Rows(wn_linhadev(frmLojasLicencas.GridView1))
        wn_codigoloja = tbloja("codigo")
        wc_fantasia = tbloja("fantasia")

        spinADM.EditValue = 0
        spinCAIXA.EditValue = 0
        spinPDV.EditValue = 0
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Creation is blocked only when all three counters are zero; any nonzero count is enough
        ' to continue.
        If spinADM.Value = 0 And spinCAIXA.Value = 0 And spinPDV.Value = 0 Then
            mensagem("Atenção!", "Informe o número de licenças de cada tipo para criar o Pacote de Licenças.")
            Exit Sub
        End If
        If Not confirma("Criar Pacote", "Pode criar Pacote de Licenças para loja " & wc_fantasia & " ?") Then
            Exit Sub
        End If

        Dim vok As Boolean = False
        Dim wc_codigoPacote As String = ""
        Dim wn_TotalLicenca As Integer = 0

        ' In mode 1 the total is one more than the three counts: 2 ADM, 1 CAIXA and 3 PDV give 7,
        ' while any other mode gives 6.
        If stConexaoVelmerex.tipoinclusaolicenca = 1 Then
            wn_TotalLicenca = spinADM.Value + spinCAIXA.Value + spinPDV.Value + 1
        Else
            wn_TotalLicenca = spinADM.Value + spinCAIXA.Value + spinPDV.Value
        End If

        Try
            exibir_aguardando()

            Dim enderecoVelmerex = New webAdmLordaNor.AdmServiceNVSoapClient
            enderecoVelmerex.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWebVelmerex)

            ' Mode 1 takes the client code from frmAtivarLoja and sends no store code; the other
            ' mode takes it from frmGerenciarLicencas and sends wn_codigoloja.
            If stConexaoVelmerex.tipoinclusaolicenca = 1 Then
                wc_codigoPacote = enderecoVelmerex.webvelmerex_criar_grupo_licencas(
                                                          frmAtivarLoja.tbControle.Rows(0)("codigocliente"),
                                                          wn_TotalLicenca,
                                                          spinADM.Value,
                                                          spinCAIXA.Value,
                                                           spinPDV.Value)
            Else
                wc_codigoPacote = enderecoVelmerex.webvelmerex_criar_grupo_licencas_loja(
                                                          frmGerenciarLicencas.tbcontrole.Rows(0)("codigocliente"),
                                                          wn_TotalLicenca,
                                                          spinADM.Value,
                                                          spinCAIXA.Value,
                                                          spinPDV.Value,
                                                          wn_codigoloja)
            End If

            ' An empty code from the service is treated as failure.
            If wc_codigoPacote = "" Then
                mensagem("Atenção!", "Não foi possivel criar pacote de licenças.")
            Else
                frmAtivarLoja.TextEdit1.Text = wc_codigoPacote
            End If
        Catch ex As Exception
            erro_comum(ex.Message)
            vok = False
        Finally
            fechar_aguardando()
        End Try

        ' After the attempt, the form closes whether the call succeeded, returned empty or threw.
        Dispose()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Dispose()
    End Sub
End Class
