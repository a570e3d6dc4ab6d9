' Lets the user start a full stock update now, schedule one, or cancel a scheduled one, using the
' "mp_parametros" row loaded from the server. Load fetches that row through carrega_dataset,
' closes the form if loading fails or synchronization is paused, and presets the mode and date
' from "programa_atualizacao". The confirm button stays disabled until chkCiente is ticked, and
' the date frame is enabled only in scheduled mode. Each action calls
' automatizacao_estoque.criar_fila_estoque_total and closes the form on success.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars.Docking2010

Public Class frmMP_AutoAtualizarEstoque

    ''' <summary>
    ''' Holds the parameters table; only its first row is read.
    ''' </summary>
    Dim tbParametros As New DataTable

    Private Sub frmMP_AutoAtualizarEstoque_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        chkCiente.Checked = False
        cmdConfirma.Enabled = False

        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' Rows(0) exists here because carrega_dataset returns True only after Rotinas.tb_Vazia has
        ' accepted the table.
        If tbParametros.Rows(0).Item("sincro_estoque_ativo") = False Then
            Rotinas.mensagem("Atenção!", "Sistema de atualização em pausa.")
            Me.Dispose()
            Exit Sub
        End If

        With tbParametros.Rows(0)
            ' With no stored schedule the form defaults to immediate mode and proposes a time six
            ' hours ahead; otherwise it shows the stored schedule.
            If IsDBNull(.Item("programa_atualizacao")) Then
                optImediata.EditValue = 1
                dtData.DateTime = Now.AddHours(6)
            Else
                optImediata.EditValue = 2
                dtData.DateTime = .Item("programa_atualizacao")
            End If
        End With
    End Sub

    Public Function carrega_dataset() As Boolean

        tbParametros.Rows.Clear()

        Try
            Rotinas.exibir_aguardando()

            ' Access type "D" loads through WebServiceLocal; any other type uses the SOAP client
            ' from Rotinas.criar_obj_web.
            If wc_tipoacesso = "D" Then
                tbParametros = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "mp_parametros", "codigo")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = Rotinas.criar_obj_web(0)
                tbParametros = ws.carrega_cadastro_padrao(wn_wregcliente, "mp_parametros", "codigo")
            End If

            Rotinas.fechar_aguardando()

            If Rotinas.tb_Vazia(tbParametros) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            Return True

        Catch ex As Exception
            ' The waiting indicator is closed here too, so an exception does not leave it open.
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        If optImediata.EditValue = 1 Then

            If Rotinas.confirma("Atualizar", "Confirma atualização geral de estoque imediatamente ?") = False Then
                Exit Sub
            End If

            ' A first argument of False requests an immediate run; the fourth argument is 0 in
            ' every call here.
            If automatizacao_estoque.criar_fila_estoque_total(False, Today, False, 0) = False Then
                Rotinas.erro_comum("Não foi possível efetuar atualização geral de estoque.")
            Else
                Me.Dispose()
            End If

        Else
            ' The schedule must fall between one hour and three days from now. At 10:00, a time of
            ' 10:30 is rejected because 09:30 < 10:00, while 11:00 passes because 10:00 is not
            ' earlier than 10:00. Declining the confirmation leaves the form open unchanged.
            If dtData.DateTime.AddHours(-1) < Now Then
                Rotinas.mensagem("Atenção!", "Data de Agendamento inválida. Deve ser a partir de uma hora depois da hora atual.")
            ElseIf Now.AddDays(3) < dtData.DateTime Then
                Rotinas.mensagem("Atenção!", "Data de Agendamento inválida. Não pode ser mais que 3 dias da data atual.")
            ElseIf Rotinas.confirma("Agendar", "Confirma agendamento de atualização geral de estoque para " & dtData.DateTime & " ?") = False Then
            ElseIf automatizacao_estoque.criar_fila_estoque_total(True, dtData.DateTime, False, 0) = False Then
                Rotinas.erro_comum("Não foi possível efetuar agendamento da atualização geral de estoque.")
            Else
                Me.Dispose()
            End If
        End If
    End Sub

    Private Sub fraData_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles fraData.CustomButtonClick
        If Rotinas.confirma("Cancelar", "Deseja cancelar a programação agendada para atualização geral de estoque ?") = False Then
            Exit Sub
        End If

        ' A third argument of True marks this call as the cancel request for the pending schedule.
        If automatizacao_estoque.criar_fila_estoque_total(False, Today, True, 0) = False Then
            Rotinas.erro_comum("Não foi possível cancelar o agendamento da atualização geral de estoque.")
        Else
            Me.Dispose()
        End If
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub optImediata_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optImediata.SelectedIndexChanged
        If optImediata.EditValue = 1 Then
            fraData.Enabled = False
        Else
            fraData.Enabled = True
        End If
    End Sub

    Private Sub chkCiente_CheckedChanged(sender As Object, e As EventArgs) Handles chkCiente.CheckedChanged
        ' The checkbox acts as an acknowledgement gate for confirming.
        cmdConfirma.Enabled = chkCiente.Checked
    End Sub
End Class
