' Loads the credit and cb parameter tables from the server when the form opens, binds the credit
' table to the editor, and enables or disables dependent inputs as radio choices change. The
' loader uses either the local service or a web client, depending on the access type. A failed
' load disposes the form inside its Load handler.
Imports LordaNor.webLordaNorRetaguarda
Imports DevExpress.XtraEditors.Controls


Partial Public Class frmCredParametros
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmCredParametros_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Every False path has already shown an error, so the form is discarded before it appears.
        If carregar_dataset() = False Then
            Me.Dispose()
        End If
    End Sub

    Public Function carregar_dataset() As Boolean
        ' Clearing first leaves both tables empty, not stale, if the fetch below throws.
        tbCredParametros.Rows.Clear()
        tbCbParametros.Rows.Clear()
        Try
            Call exibir_aguardando()
            ' Access type D reads through WebServiceLocal, and any other value uses the client
            ' from criar_obj_web(0). Both paths pass wn_wregcliente, the table name and the key
            ' column codigo.
            If wc_tipoacesso = "D" Then
                tbCredParametros = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cred_parametros", "codigo")
                tbCbParametros = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cb_parametros", "codigo")
            Else
                Dim cliDADOS As LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                cliDADOS = New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                cliDADOS = criar_obj_web(0)
                tbCredParametros = cliDADOS.carrega_cadastro_padrao(wn_wregcliente, "cred_parametros", "codigo")
                tbCbParametros = cliDADOS.carrega_cadastro_padrao(wn_wregcliente, "cb_parametros", "codigo")
            End If
            Call fechar_aguardando()
            ' An empty result in either table aborts the load, even though only tbCredParametros
            ' is bound below.
            If tb_Vazia(tbCredParametros) Or tb_Vazia(tbCbParametros) Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            CredparametrosBindingSource.DataSource = tbCredParametros
            Return True
        Catch ex As Exception
            ' The waiting indicator is closed here too, because the exception may come before the
            ' close call above.
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        ' The radio value is converted directly to Enabled, so this group's items must hold values
        ' convertible to Boolean.
        SpinEdit1.Enabled = RadioGroup1.EditValue
    End Sub

    Private Sub RadioGroup2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup2.SelectedIndexChanged
        CalcEdit1.Enabled = RadioGroup2.EditValue
    End Sub

    Private Sub RadioGroup3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup3.SelectedIndexChanged
        SpinEdit2.Enabled = RadioGroup3.EditValue
    End Sub

    Private Sub RadioGroup4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup4.SelectedIndexChanged
        SpinEdit3.Enabled = RadioGroup4.EditValue
    End Sub

    Private Sub RadioGroup5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup5.SelectedIndexChanged
        SpinEdit4.Enabled = RadioGroup5.EditValue
    End Sub

    Private Sub RadioGroup6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup6.SelectedIndexChanged
        ' Only option 3 allows the fixed-limit frames. Any other choice zeroes the four limit
        ' amounts and locks both frames, so no earlier limit values remain.
        If RadioGroup6.EditValue = 3 Then
            fraLimiteFixo1.Enabled = True
            fraLimiteFixo2.Enabled = True
        Else
            CalcEdit2.Value = 0
            CalcEdit3.Value = 0
            CalcEdit6.Value = 0
            CalcEdit7.Value = 0
            fraLimiteFixo1.Enabled = False
            fraLimiteFixo2.Enabled = False
        End If

    End Sub

    Private Sub RadioGroup7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup7.SelectedIndexChanged
        SpinEdit7.Enabled = RadioGroup7.EditValue
    End Sub


End Class
