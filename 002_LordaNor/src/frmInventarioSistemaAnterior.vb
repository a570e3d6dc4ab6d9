' Lets the user change the "sistema_anterior" parameter, starting from the value in the first row
' of frmInventario.tbParametros. Confirming sends an update of that one field to the "parametros"
' table through a web service. Only on success is the new code copied to frmInventario's label,
' its parameter row and wn_sistema_anterior, and the form closed. Cancelling closes it unchanged.
Imports DevExpress.XtraEditors

Public Class frmInventarioSistemaAnterior
    Private Sub frmInventarioSistemaAnterior_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        optSistemaAnterior.EditValue = frmInventario.tbParametros.Rows(0)("sistema_anterior")
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' The server is updated first, so the local copies never run ahead of the stored value. On
        ' failure the form stays open.
        If atualizar_sistema_anterior(CInt(optSistemaAnterior.EditValue)) Then
            frmInventario.lblSistemaAnterior.Text = RotinasDados.retorna_nome_sistema(CInt(optSistemaAnterior.EditValue))
            frmInventario.tbParametros.Rows(0)("sistema_anterior") = optSistemaAnterior.EditValue

            wn_sistema_anterior = CInt(optSistemaAnterior.EditValue)
            Me.Dispose()
        End If
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Public Function atualizar_sistema_anterior(wn_codigo As Integer) As Boolean


        ' Describes the update as rows: one per target table, one per field to write.
        Dim tabelas_IUD As New DataTable("tabelas") : Dim campos_IUD As New DataTable("campos")
        Call Rotinas.tabelas_IUD_criar(tabelas_IUD, campos_IUD)

        '// parâmetros //
        '---------------------------------------------------------------
        Call Rotinas.tabelas_IUD_inserirtabela(tabelas_IUD, "update", "parametros", "", 0)

        Call Rotinas.tabelas_IUD_inserircampo(campos_IUD, "parametros", "sistema_anterior", "Int", wn_codigo, Today, "", 0, False)

        Dim logico_vf As Boolean = True
        Dim dtRetorno As New DataTable

        ' A "D" access type calls WebServiceLocal; any other uses a SOAP client. Any exception
        ' just clears logico_vf.
        If wc_tipoacesso = "D" Then
            Try
                dtRetorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tabelas_IUD, campos_IUD, "", "", 0)
            Catch ex As Exception
                logico_vf = False
            Finally
            End Try
        Else
            Try
                Dim obj_WS As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                obj_WS = CType(Rotinas.criar_obj_web(0), webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient)

                dtRetorno = obj_WS.atualizar_tabelas_padrao(wn_wregcliente, tabelas_IUD, campos_IUD, "", "", 0)
            Catch ex As Exception
                logico_vf = False
            Finally
            End Try
        End If

        If Not logico_vf Then
            erro_comum("Falha ao atualizar tabela.")
            Return False
        End If

        ' The first returned row holds the "vf" success flag and the message to show.
        If dtRetorno.Rows(0)("vf") = False Then
            erro_comum(CStr(dtRetorno.Rows(0)("mensagem")))
            Return False
        Else
        End If

        Return True

    End Function

End Class
