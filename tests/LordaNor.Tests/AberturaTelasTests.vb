' Opening a screen from the main window as its ribbon item does (frmX.ShowDialog() on the default instance).
Imports LordaNor

Public Class AberturaTelasTests

    ' A screen whose Load shows its reason and disposes itself returns to the caller, and the next opening makes a new form.
    <Fact>
    Public Sub Tela_que_recusa_abrir_volta_a_janela_principal()
        VariaveisPublicas.stUsuario.cod_loja = 0
        ' wl_mensagens collects each message box text and any exception message. resultados
        ' collects each ShowDialog result, in opening order.
        Dim wl_mensagens As New List(Of String), resultados As New List(Of System.Windows.Forms.DialogResult)
        Dim telas As New List(Of System.Windows.Forms.Form)
        Dim principal As New System.Windows.Forms.Form
        ' A WinForms timer ticks on the UI thread even while ShowDialog runs its own modal loop.
        ' So every 100 ms it can read the message box the screen raises and close it with Ok.
        Dim tm As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler tm.Tick, Sub()
                                ' OpenForms is copied with ToList because clicking Ok closes a
                                ' form, which would change the collection while it is being
                                ' walked.
                                For Each frm As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form).ToList()
                                    If TypeOf frm Is frmMensagem Then
                                        wl_mensagens.Add(CType(frm, frmMensagem).lblCorpo.Text)
                                        CType(frm, frmMensagem).cmdOk.PerformClick()
                                    End If
                                Next
                            End Sub
        ' BeginInvoke defers the two openings until after Shown returns, so they run inside
        ' Application.Run's message loop with principal already visible.
        AddHandler principal.Shown, Sub() principal.BeginInvoke(Sub()
                                                                     Try
                                                                         For i = 1 To 2
                                                                             ' The default instance is read again on the second
                                                                             ' pass, after the first form was disposed, and
                                                                             ' yields a new form; the NotSame assertion at the
                                                                             ' end checks exactly that.
                                                                             Dim frm = LordaNor.My.MyProject.Forms.frmFolhaImpressaoLoja
                                                                             resultados.Add(frm.ShowDialog())
                                                                             telas.Add(frm)
                                                                         Next
                                                                     Catch ex As Exception
                                                                         wl_mensagens.Add(ex.Message)
                                                                     End Try
                                                                     ' Closing principal ends Application.Run, so the
                                                                     ' assertions below run only after both openings have
                                                                     ' returned.
                                                                     principal.Close()
                                                                 End Sub)
        tm.Start()
        System.Windows.Forms.Application.Run(principal)
        tm.Dispose()

        Assert.Equal({"Opção válida apenas para usuários de loja.", "Opção válida apenas para usuários de loja."}, wl_mensagens)
        Assert.Equal(New System.Windows.Forms.DialogResult() {System.Windows.Forms.DialogResult.Cancel, System.Windows.Forms.DialogResult.Cancel}, resultados.ToArray())
        Assert.True(telas(0).IsDisposed AndAlso telas(1).IsDisposed)
        Assert.NotSame(telas(0), telas(1))
    End Sub

End Class
