' Runs the DF-e distribution sync with Sefaz in the background and lets the user start it,
' interrupt it or leave. Starting creates a cancellation source and awaits the work off the UI
' thread. Interrupting or closing cancels through that token, and completion marks the process
' finished and closes the form.
Imports System.Threading

Public Class frmNFE_DistribuicaoAuto
    ''' <summary>
    ''' Replaced on each start and Nothing before the first one, hence the null checks before
    ''' Cancel.
    ''' </summary>
    Private cts As CancellationTokenSource
    Private processoFinalizado As Boolean = False
    Private processoIniciado As Boolean = False

    Private Sub frmNFE_DistribuicaoAuto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        fraTopo.Caption = "Aguardando início..."
        fraTopo.Visible = False
        lblInicio.Visible = True
        btnIniciar.Visible = True
        btnParar.Text = "Sair"
        processoIniciado = False
    End Sub

    Private Sub istribuicaoAuto_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Skipped after completion, so the Close issued by btnIniciar_Click neither cancels nor
        ' rewrites the caption.
        If Not processoFinalizado Then
            fraTopo.Caption = "Encerrando processo"
            fraTopo.Description = "Aguarde..."
            If Not cts Is Nothing Then
                cts.Cancel()
            End If
        End If
    End Sub

    Private Sub btnParar_Click(sender As Object, e As EventArgs) Handles btnParar.Click
        ' Before any start there is nothing to cancel, so the form is disposed at once.
        If Not processoIniciado Then
            Me.Dispose()
        Else
            If Not cts Is Nothing Then
                fraTopo.Caption = "Encerrando processo. Pode demorar até 5 minutos."
                fraTopo.Description = "Aguarde..."
                ' This only signals the token. The form closes when the awaited task in
                ' btnIniciar_Click returns.
                cts.Cancel()
            End If

        End If
    End Sub

    Private Async Sub btnIniciar_Click(sender As Object, e As EventArgs) Handles btnIniciar.Click
        cts = New CancellationTokenSource()
        processoFinalizado = False
        processoIniciado = True
        lblInicio.Visible = False
        fraTopo.Visible = True
        fraTopo.Caption = "Distribuição DF-e em Sincronização Automática com Sefaz"
        fraTopo.Description = "Processando..."
        btnIniciar.Visible = False
        btnParar.Text = "Interromper"
        ' Await resumes on the UI thread, so the flag update and Close below run there.
        Await Task.Run(Sub() NFE_DistribuicaoModulo.NFE_DistribuicaoProcessar("ON", cts.Token))
        ' Set before Close so FormClosing sees completion and skips cancellation.
        processoFinalizado = True
        Me.Close()
    End Sub

End Class
