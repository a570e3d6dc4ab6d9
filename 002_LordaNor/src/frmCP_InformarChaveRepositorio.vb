''' <summary>
''' Asks for a 44-character electronic invoice access key, checks it, and loads the matching header
''' row and its duplicate rows from the repository into frmNotas.tbRepositorioCabec and
''' frmNotas.tbRepositorioDup. The outcome is reported through stPagarNota.xml, which is cleared on
''' load and on cancel and set to "ok" only after both tables hold rows. Either the Confirm button
''' or the Enter key runs validar_chaveacesso. The form disposes itself only when that call returns
''' True, so a failed check keeps it open for another try.
''' </summary>
Public Class frmCP_InformarChaveRepositorio

    Private Sub frmCP_InformarChaveRepositorio_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        stPagarNota.xml = ""
        txtChaveAcesso.Text = ""
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If validar_chaveacesso() Then
            Me.Dispose()
        End If
    End Sub
    Private Sub txtChaveAcesso_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtChaveAcesso.KeyPress
        ' so_numeros_dev decides whether the keystroke is suppressed, and the Enter check below
        ' still tests the original KeyChar either way.
        e.Handled = so_numeros_dev(e, txtChaveAcesso)
        If e.KeyChar = Convert.ToChar(13) Then
            If validar_chaveacesso() Then
                Me.Dispose()
            End If
        End If
    End Sub
    Function validar_chaveacesso() As Boolean
        ' Spaces are stripped and written back to the box before the length check, so a key
        ' entered with spacing counts only its remaining characters.
        txtChaveAcesso.Text = RotinasNFE.tira_espacos(txtChaveAcesso.Text)
        If Len(txtChaveAcesso.Text) <> 44 Then
            mensagem("Atenção!", "Chave de Acesso deve conter 44 caracteres.")
            Return False
        End If
        If Not RotinasNFE.validachavenfe(txtChaveAcesso.Text) Then
            mensagem("Atenção!", "Chave de Acesso inválida.")
            Return False
        End If
        'abrir tabelas...
        Dim ok As Boolean = True
        ' Both shared tables are emptied first so that a failed or partial lookup does not leave
        ' rows from an earlier key in frmNotas.
        frmNotas.tbRepositorioCabec.Rows.Clear()
        frmNotas.tbRepositorioDup.Rows.Clear()
        Dim wcodigo As Integer = 0
        exibir_aguardando()
        ' When wc_tipoacesso is "D", the queries go through WebServiceLocal. Any other value uses
        ' the client returned by criar_obj_web(0). Both paths run the same two queries.
        If wc_tipoacesso = "D" Then
            Try
                frmNotas.tbRepositorioCabec = WebServiceLocal.carrega_cadastro_padrao_string(wn_wregcliente, "repositorio_nfe", "codigo", "chaveacessonfe", txtChaveAcesso.Text)
                If frmNotas.tbRepositorioCabec.Rows.Count <> 0 Then
                    ' Only the first header row's codigo is used to find duplicates by cod_cabec.
                    ' If no header matches, the duplicate table stays as it was cleared above.
                    wcodigo = CInt(frmNotas.tbRepositorioCabec.Rows(0)("codigo"))
                    frmNotas.tbRepositorioDup = WebServiceLocal.carrega_cadastro_padrao_string(wn_wregcliente, "repositorio_nfe_dup", "codigo", "cod_cabec", CStr(wcodigo))
                End If
            Catch ex As Exception
                ok = False
            End Try
        Else
            Try
                Dim consulta As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                consulta = criar_obj_web(0)
                frmNotas.tbRepositorioCabec = consulta.carrega_cadastro_padrao_string(wn_wregcliente, "repositorio_nfe", "codigo", "chaveacessonfe", txtChaveAcesso.Text)
                If frmNotas.tbRepositorioCabec.Rows.Count <> 0 Then
                    wcodigo = CInt(frmNotas.tbRepositorioCabec.Rows(0)("codigo"))
                    frmNotas.tbRepositorioDup = consulta.carrega_cadastro_padrao_string(wn_wregcliente, "repositorio_nfe_dup", "codigo", "cod_cabec", CStr(wcodigo))
                End If
            Catch ex As Exception
                ok = False
            End Try
        End If
        ' The waiting indicator is closed before any message is shown, on success and on failure
        ' alike.
        fechar_aguardando()
        If ok = False Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If
        ' This check runs before the row counts, so the not-found messages below are reached only
        ' when tb_Vazia accepts both tables.
        If tb_Vazia(frmNotas.tbRepositorioCabec) Or tb_Vazia(frmNotas.tbRepositorioDup) Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If
        If frmNotas.tbRepositorioCabec.Rows.Count = 0 Then
            mensagem("Atenção!", "Chave de Acesso não encontrada no repositório.")
            Return False
        End If
        If frmNotas.tbRepositorioDup.Rows.Count = 0 Then
            mensagem("Atenção!", "Chave de Acesso não possui duplicatas cadastradas.")
            Return False
        End If
        ' Setting stPagarNota.xml to "ok" signals success. Every earlier return leaves it empty,
        ' as it was set on load.
        stPagarNota.xml = "ok"
        Return True
    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Cancel leaves the flag empty so callers see that no key was accepted.
        stPagarNota.xml = ""
        Me.Dispose()
    End Sub
End Class
