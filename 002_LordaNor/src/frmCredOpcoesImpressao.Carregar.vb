' Loads a credit contract and prepares the form that chooses its print options. On load, the form
' fetches the contract dataset from the server, either through a local service or a SOAP web
' service depending on the access type. It then sets print defaults from the credit parameters,
' recalculates each installment's overdue days and corrected value, and shows the store logo and
' address. Every later step reads row 0 of tables returned by carregar_dataset, so that call must
' succeed first.
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Partial Public Class frmCredOpcoesImpressao
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmCredOpcoesImpressao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If loading fails, the form disposes itself and exits, so no later step reads an empty
        ' dataset.
        If carregar_dataset() = False Then
            Dispose()
            Exit Sub
        End If

        optContrato.EditValue = True
        optAutorizacao.EditValue = True
        optCarne.EditValue = True
        optQuitacao.EditValue = False
        fraQuitacao.Visible = False
        optVisualizar.EditValue = False

        ' Each print type starts checked, but a False flag in the parameters disables its frame
        ' and unchecks it, so the user cannot select it.
        With dsTabelas.Tables("cred_parametros").Rows(0)
            If .Item("fimpcontrato") = False Then
                fraImpContrato.Enabled = False
                optContrato.EditValue = False
            End If
            If .Item("fimpautorizacao") = False Then
                fraImpAutorizacao.Enabled = False
                optAutorizacao.EditValue = False
            End If
            If .Item("fimpcarne") = False Then
                fraImpCarne.Enabled = False
                optCarne.EditValue = False
            End If
        End With

        ' recalcula valores parcelas
        atualizar_valores_parcelas()

        ' carrega logomarca
        carregar_logo()

        With dsTabelas.Tables("loja").Rows(0)
            LabelControl1.Text = .Item("razaonfe")
            ' The complement is appended after " - " only when it is non-blank, e.g. "Rua X, 10 -
            ' Sala 2" versus "Rua X, 10".
            If Trim(.Item("complemento")) <> "" Then
                LabelControl2.Text = Trim(Trim(.Item("tipologradouro")) + " " + Trim(.Item("logradouro")) + ", " + Trim(.Item("numero")) + " - " + Trim(.Item("complemento")))
            Else
                LabelControl2.Text = Trim(Trim(.Item("tipologradouro")) + " " + Trim(.Item("logradouro")) + ", " + Trim(.Item("numero")))
            End If
            LabelControl3.Text = Trim(.Item("bairro"))
            LabelControl4.Text = Trim(Trim(.Item("cidade")) + " - " + Trim(.Item("estado")) + " - " + Trim(.Item("cep")))
        End With

        lblCliente.Text = dsTabelas.Tables("clientes").Rows(0).Item("nome")
        lblContrato.Text = dsTabelas.Tables("cred_contrato").Rows(0).Item("ncontrato")

        ' A tipoacordo of 1 marks an agreement contract, which recolors the number, retitles the
        ' frame and sets wl_contratodeacordo.
        If dsTabelas.Tables("cred_contrato").Rows(0).Item("tipoacordo") = 1 Then
            lblContrato.ForeColor = Color.DarkRed
            fraContrato.Text = "Contrato de Acordo"
            wl_contratodeacordo = True
        Else
            lblContrato.ForeColor = Color.Black
            fraContrato.Text = "Contrato"
            wl_contratodeacordo = False
        End If


    End Sub

    Public Function carregar_dataset() As Boolean
        ' carrega tabelas do servidor
        dsTabelas.Tables.Clear()
        Try
            exibir_aguardando()

            ' Access type "D" calls WebServiceLocal directly; any other value goes through the
            ' SOAP client returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.frmCredCarregaContratoCompleto(wn_wregcliente, stCrediario.codigo)
            Else
                Dim svc As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                svc = criar_obj_web(0)
                dsTabelas = svc.frmCredCarregaContratoCompleto(wn_wregcliente, stCrediario.codigo)
            End If

            fechar_aguardando()

            ' A dataset with no tables counts as failure, and the load handler then disposes the
            ' form.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' The binding sources are repointed here because dsTabelas was replaced by the
            ' server's dataset.
            CredparametrosBindingSource.DataSource = dsTabelas.Tables("cred_parametros")
            CredparcelaBindingSource.DataSource = dsTabelas.Tables("cred_parcela")
            CredstatusparcelaBindingSource.DataSource = dsTabelas.Tables("cred_statusparcela")
            Return True

        Catch ex As Exception
            ' The waiting indicator is also closed on error, so an exception does not leave it on
            ' screen.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try


    End Function

    Public Function atualizar_valores_parcelas() As Boolean
        ' atualiza valores das parcelas
        Dim vl_multa As Single = dsTabelas.Tables("cred_parametros").Rows(0).Item("vlmulta")
        Dim vl_dias_multa As Integer = dsTabelas.Tables("cred_parametros").Rows(0).Item("vldiasmulta")
        Dim vl_inicio_contagem As Integer = dsTabelas.Tables("cred_parametros").Rows(0).Item("vliniciocontagem")
        Dim vl_valor_corrigido As Single = 0
        Dim nr_diasatraso As Integer = 0

        ' Overdue days depend on status: 1 counts up to the server's date in datahoje, 2 counts up
        ' to the payment date, and 3 is zero. For example, a due date of the 10th paid on the 15th
        ' gives 5, while one paid on the 8th gives -2, which is clamped to 0.
        For x = 0 To dsTabelas.Tables("cred_parcela").Rows.Count - 1
            With dsTabelas.Tables("cred_parcela").Rows(x)
                Select Case .Item("codstatus")
                    Case 1
                        nr_diasatraso = DateDiff(DateInterval.Day, .Item("dtvencimento"), dsTabelas.Tables("datahoje").Rows(0).Item("hoje"))
                    Case 2
                        nr_diasatraso = DateDiff(DateInterval.Day, .Item("dtvencimento"), .Item("dtpagamento"))
                    Case 3
                        nr_diasatraso = 0
                End Select

                If nr_diasatraso < 0 Then nr_diasatraso = 0

                .Item("diasatraso") = nr_diasatraso
                ' The corrected value comes from calcula_juros_parcela. It takes the stored
                ' overdue days, the fine settings, the row's release flags and the
                ' interest-bracket table.
                vl_valor_corrigido = calcula_juros_parcela(.Item("codstatus"), .Item("diasatraso"), .Item("valor"), vl_multa, vl_dias_multa, vl_inicio_contagem, .Item("liberamulta"), .Item("liberajuros"), dsTabelas.Tables("cred_faixajuros"))
                .Item("valorcorrigido") = vl_valor_corrigido
            End With
        Next

        Return True
    End Function

    Public Function carregar_logo() As Boolean
        Try
            ' carrega foto do servidor para ser exibida na caixa PictureBox
            Dim byt_array() As Byte = dsTabelas.Tables("loja").Rows(0).Item("logo")
            Dim ms As IO.MemoryStream = New IO.MemoryStream(byt_array)
            Dim bm As New Bitmap(ms)
            pctLogo710x355.Image = bm

        Catch ex As Exception
            pctLogo710x355.Image = Nothing
            pctLogo710x355.Refresh()

        End Try

        ' Returns True even when the logo failed to load.
        Return True

    End Function

End Class
