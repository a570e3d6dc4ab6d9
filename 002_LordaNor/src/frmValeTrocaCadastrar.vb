''' <summary>
''' A dialog for creating or editing a Vale Troca record, driven by the global mode
''' wc_operacaovaletroca ("N" for a new record; "D", "V" and "C" for edits). On load it fills the
''' fields from defaults or from the row selected in frmValeTroca.GridView2, then locks the fields
''' that the mode may not change. On confirm it validates the input and sends the record to the
''' server, through WebServiceLocal when wc_tipoacesso is "D" and through a SOAP client otherwise.
''' It then writes the result into frmValeTroca.tbVale so the parent grid shows it, and closes.
''' </summary>
Public Class frmValeTrocaCadastrar
    Private Sub frmValeTrocaCadastrar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The lookups list rows from the parent form's tables, so frmValeTroca must already have
        ' loaded tbLoja and tbStatus.
        LojaBindingSource.DataSource = frmValeTroca.tbLoja
        ValetrocastatusBindingSource.DataSource = frmValeTroca.tbStatus

        ' A new record defaults to the first store and status 1. Its validity is today plus the
        ' configured period. For example, periodo 30 with tipoperiodo 2 gives today plus 30
        ' months. Any other tipoperiodo leaves dtValidade unchanged.
        If wc_operacaovaletroca = "N" Then
            LookUpEdit2.EditValue = frmValeTroca.tbLoja.Rows(0).Item("codigo")
            LookUpEdit1.EditValue = 1
            calValor.Value = 0

            Dim wn_periodo As Integer = frmValeTroca.tbParametros.Rows(0).Item("periodo")
            Dim wc_tipoperiodo As Object = frmValeTroca.tbParametros.Rows(0).Item("tipoperiodo")
            If wc_tipoperiodo = 1 Then
                dtValidade.DateTime = Today.AddDays(wn_periodo)
            ElseIf wc_tipoperiodo = 2 Then
                dtValidade.DateTime = Today.AddMonths(wn_periodo)
            ElseIf wc_tipoperiodo = 3 Then
                dtValidade.DateTime = Today.AddYears(wn_periodo)
            End If

            txtCliente.Text = ""
            txtCPF.Text = ""
        Else
            With frmValeTroca
                ' In edit modes the fields come from the tbVale row at the grid position that
                ' wn_linhadev returns, so a row must be selected.
                Dim wrow As DataRow = .tbVale.Rows(wn_linhadev(frmValeTroca.GridView2))

                LookUpEdit2.EditValue = wrow.Item("cod_loja")
                LookUpEdit1.EditValue = wrow.Item("cod_status")
                calValor.Value = wrow.Item("valor")
                dtValidade.DateTime = wrow.Item("dtvalidade")
                txtCliente.Text = wrow.Item("nomecliente")
                txtCPF.Text = wrow.Item("cpfcliente")

                wrow = Nothing
            End With
        End If


        ' Every field is first enabled and then the mode disables some of them. "N" locks only the
        ' status. "D" leaves only the validity editable, "V" only the value, and "C" only the
        ' client name and CPF.
        LookUpEdit2.Enabled = True
        calValor.Enabled = True
        dtValidade.Enabled = True
        LookUpEdit1.Enabled = True
        txtCliente.Enabled = True
        txtCPF.Enabled = True
        Select Case wc_operacaovaletroca
            Case "N"
                LookUpEdit1.Enabled = False
            Case "D"
                LookUpEdit2.Enabled = False
                calValor.Enabled = False
                LookUpEdit1.Enabled = False
                txtCliente.Enabled = False
                txtCPF.Enabled = False
            Case "V"
                LookUpEdit2.Enabled = False
                dtValidade.Enabled = False
                LookUpEdit1.Enabled = False
                txtCliente.Enabled = False
                txtCPF.Enabled = False
            Case "C"
                LookUpEdit2.Enabled = False
                calValor.Enabled = False
                dtValidade.Enabled = False
                LookUpEdit1.Enabled = False
        End Select
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        'verificar campos
        If calValor.Value <= 0 Then
            mensagem("Atenção!", "Valor inválido.")
            calValor.Focus()
            Exit Sub
        End If

        txtCliente.Text = Trim(txtCliente.Text)
        If txtCliente.Text = "" Then
            mensagem("Atenção!", "Informe o nome do cliente.")
            txtCliente.Focus()
            Exit Sub
        End If

        If Not Valida_CPF(txtCPF.Text) Then
            mensagem("Atenção!", "CPF inválido.")
            txtCPF.Focus()
            Exit Sub
        End If

        If wc_operacaovaletroca = "N" Then
            If Not confirma("Salvar", "Pode cadastrar novo Vale Troca?") Then Exit Sub
        Else
            If Not confirma("Alterar", "Pode alterar Vale Troca?") Then Exit Sub
        End If

        ' wb_ok_cadastrar becomes False only when a service call throws. Errors that the server
        ' reports come back inside the result table instead.
        Dim wb_ok_cadastrar, wb_ok_tabelas As Boolean

        'codigo vale troca
        Dim wn_codigo As Integer

        wb_ok_cadastrar = True
        Dim wtb_cadastrar As New DataTable
        If wc_operacaovaletroca = "N" Then
            If wc_tipoacesso = "D" Then
                '---Cliente Lite---
                Try
                    exibir_aguardando()
                    wtb_cadastrar = WebServiceLocal.frmValeTroca_cadastrar(wn_wregcliente, LookUpEdit2.EditValue, stUsuario.codigo, calValor.Value, dtValidade.DateTime, txtCliente.Text, txtCPF.Text)
                Catch ex As Exception
                    wb_ok_cadastrar = False
                Finally
                    fechar_aguardando()
                End Try
            Else
                '---Cliente Online---
                Try
                    exibir_aguardando()
                    Dim webserviceretaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    ' The client used for the call is the one returned by criar_obj_web(0).
                    webserviceretaguarda = criar_obj_web(0)
                    wtb_cadastrar = webserviceretaguarda.frmValeTroca_cadastrar(wn_wregcliente, LookUpEdit2.EditValue, stUsuario.codigo, calValor.Value, dtValidade.DateTime, txtCliente.Text, txtCPF.Text)
                Catch ex As Exception
                    wb_ok_cadastrar = False
                Finally
                    fechar_aguardando()
                End Try
            End If
        Else
            ' An edit sends an update for the valetroca row whose codigo matches the selected grid
            ' row.
            With frmValeTroca
                wn_codigo = .tbVale.Rows(wn_linhadev(frmValeTroca.GridView2)).Item("codigo")
            End With

            Dim wtb_tabelas As New DataTable("tabelas")
            Dim wtb_campos As New DataTable("campos")

            tabelas_IUD_criar(wtb_tabelas, wtb_campos)

            tabelas_IUD_inserirtabela(wtb_tabelas, "update", "valetroca", "codigo", wn_codigo)

            ' Each field passes its value in the slot that matches its declared type: the date
            ' slot for "Date", the numeric slot for "Decimal" and the text slot for "String". The
            ' other slots get fixed values.
            tabelas_IUD_inserircampo(wtb_campos, "valetroca", "dtvalidade", "Date", 0, dtValidade.DateTime, "", 0, False)
            tabelas_IUD_inserircampo(wtb_campos, "valetroca", "valor", "Decimal", 0, Today, "", calValor.Value, False)
            tabelas_IUD_inserircampo(wtb_campos, "valetroca", "nomecliente", "String", 0, Today, txtCliente.Text, 0, False)
            tabelas_IUD_inserircampo(wtb_campos, "valetroca", "cpfcliente", "String", 0, Today, txtCPF.Text, 0, False)

            If wc_tipoacesso = "D" Then
                Try
                    exibir_aguardando()
                    wtb_cadastrar = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, wtb_tabelas, wtb_campos, "", "", 0)
                Catch ex As Exception
                    wb_ok_cadastrar = False
                Finally
                    fechar_aguardando()
                End Try
            Else
                Try
                    exibir_aguardando()
                    Dim webserviceretaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    webserviceretaguarda = criar_obj_web(0)
                    wtb_cadastrar = webserviceretaguarda.atualizar_tabelas_padrao(wn_wregcliente, wtb_tabelas, wtb_campos, "", "", 0)
                Catch ex As Exception
                    wb_ok_cadastrar = False
                Finally
                    fechar_aguardando()
                End Try
            End If
        End If

        If Not wb_ok_cadastrar Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' Row 0 of the returned table carries the outcome. When vf is False, its mensagem is shown
        ' and the form stays open.
        If wtb_cadastrar.Rows(0).Item("vf") = False Then
            erro_comum(wtb_cadastrar.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        Dim wn_codigo_vale, wn_linha_vale As Integer

        With frmValeTroca
            ' A new record takes the codigo assigned by the server and is appended as the last row
            ' of tbVale. An edit writes over the row it was loaded from.
            If wc_operacaovaletroca = "N" Then
                wn_codigo_vale = wtb_cadastrar.Rows(0).Item("codigo")

                .tbVale.Rows.Add()
                wn_linha_vale = .tbVale.Rows.Count - 1
            Else
                wn_codigo_vale = wn_codigo
                wn_linha_vale = wn_linhadev(frmValeTroca.GridView2)
            End If

            Dim wrowvale As DataRow = .tbVale.Rows(wn_linha_vale)

            wrowvale("codigo") = wn_codigo_vale
            ' numero is derived from the code by codigocompleto_modulo11.
            wrowvale("numero") = codigocompleto_modulo11(wn_codigo_vale)
            wrowvale("cod_loja") = LookUpEdit2.EditValue
            wrowvale("cod_usuario") = stUsuario.codigo
            ' Both modes set the emission date to today and the user to the current one.
            wrowvale("dtemissao") = Today
            wrowvale("valor") = calValor.Value
            wrowvale("dtvalidade") = dtValidade.DateTime
            wrowvale("nomecliente") = txtCliente.Text
            wrowvale("cpfcliente") = txtCPF.Text

            If wc_operacaovaletroca = "N" Then
                ' Only new records get the initial status 1 and the zeroed usage and order fields.
                wrowvale("cod_status") = 1
                wrowvale("liberaimp") = 1
                wrowvale("liberacomp") = 0
                wrowvale("valorusado") = 0
                wrowvale("pedido") = 0
            End If

            ' The server already holds the data, so the row is marked unchanged and tbVale does
            ' not count it as a pending edit.
            wrowvale.AcceptChanges()

            wrowvale = Nothing
        End With

        ' Dispose closes the dialog only after tbVale has been updated.
        Dispose()
    End Sub

    ''' <summary>
    ''' Closes the dialog without saving anything or changing tbVale.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Dispose()
    End Sub
End Class
