' Edits one range row (start, end, discount) of the tbFaixaAcordo table owned by
' frmCredFaixaAcordoAvista. On load, operation "I" starts the editors at zero with code 0; any
' other operation copies the code and values from the row under that form's GridView1 selection.
' Confirm sends the values to a web service and, on success, writes the returned code and entered
' values back into the table, then sets wl_confirma and disposes the form. The grid selection is
' read again on confirm, so it must not change while this form is open.
Imports DevExpress.Utils

Public Class frmCredFaixaAcordoAvistaManutencao
    Private wn_codigo As Integer
    Private Sub frmCredFaixaAcordoAvistaManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' A code of 0 goes to the service for a new range.
        If wc_operacao = "I" Then
            wn_codigo = 0
        Else
            wn_codigo = frmCredFaixaAcordoAvista.tbFaixaAcordo.Rows(wn_linhadev(frmCredFaixaAcordoAvista.GridView1))("codigo")
        End If

        If wc_operacao = "I" Then
            SpinEdit1.Value = 0
            SpinEdit2.Value = 0
            CalcEdit1.Value = 0

        Else
            With frmCredFaixaAcordoAvista.tbFaixaAcordo.Rows(wn_linhadev(frmCredFaixaAcordoAvista.GridView1))
                SpinEdit1.Value = .Item("inicio")
                SpinEdit2.Value = .Item("final")
                CalcEdit1.Value = .Item("desconto")
            End With
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' rt turns False only when the call throws, so connection failures are kept apart from
        ' rejections reported inside tb_retorno.
        Dim rt As Boolean = True
        Dim tb_retorno As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb_retorno = WebServiceLocal.frmCredFaixaAcordoManutencao_IU(wn_wregcliente, 2, wn_codigo, Convert.ToInt32(SpinEdit1.Value), Convert.ToInt32(SpinEdit2.Value), Convert.ToSingle(CalcEdit1.Value))
            Catch ex As Exception
                rt = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws_retag As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_retag = criar_obj_web(0)
                tb_retorno = ws_retag.frmCredFaixaAcordoManutencao_IU(wn_wregcliente, 2, wn_codigo, Convert.ToInt32(SpinEdit1.Value), Convert.ToInt32(SpinEdit2.Value), Convert.ToSingle(CalcEdit1.Value))
            Catch ex As Exception
                rt = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not rt Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' Only the first reply row is read. If vf is False, its mensagem is shown and the
            ' table stays untouched.
            If tb_retorno.Rows(0)("vf") = False Then
                erro_comum(tb_retorno.Rows(0)("mensagem"))
            Else
                Dim wn_linha As Integer = 0
                If wc_operacao = "I" Then
                    frmCredFaixaAcordoAvista.tbFaixaAcordo.Rows.Add()
                    ' The new row is last. For example, with 5 rows, Add makes Count 6 and the
                    ' index 5.
                    wn_linha = frmCredFaixaAcordoAvista.tbFaixaAcordo.Rows.Count - 1
                Else
                    wn_linha = wn_linhadev(frmCredFaixaAcordoAvista.GridView1)
                End If
                With frmCredFaixaAcordoAvista.tbFaixaAcordo.Rows(wn_linha)
                    .Item("codigo") = tb_retorno.Rows(0)("codigo")
                    .Item("inicio") = SpinEdit1.Value
                    .Item("final") = SpinEdit2.Value
                    .Item("desconto") = CalcEdit1.Value
                    ' The row is marked unchanged because the server already holds these values.
                    .AcceptChanges()
                End With
                wl_confirma = True
                Me.Dispose()

            End If
        End If
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Cancelling leaves wl_confirma as it was.
        Me.Dispose()
    End Sub
End Class
